Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions31 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem27 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions32 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem28 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions33 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem29 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions34 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem30 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions35 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem31 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions36 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem32 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions37 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem33 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions38 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem34 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Location = New System.Drawing.Point(104, 116)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl42.TabIndex = 52
        Me.LabelControl42.Text = "Set Point 3"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Location = New System.Drawing.Point(104, 84)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl43.TabIndex = 51
        Me.LabelControl43.Text = "Set Point 2"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Location = New System.Drawing.Point(104, 52)
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl44.TabIndex = 50
        Me.LabelControl44.Text = "Set Point 1"
        '
        'SpinEditA0020
        '
        Me.SpinEditA0020.AllowDrop = True
        Me.SpinEditA0020.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0020.Location = New System.Drawing.Point(24, 144)
        Me.SpinEditA0020.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0020.Name = "SpinEditA0020"
        Me.SpinEditA0020.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0020.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0020.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0020.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0020.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0020.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0020.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0020.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0020.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem27.Text = " UP/DOWN Buttons"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem28.LeftIndent = 6
        ToolTipTitleItem28.Text = "Spin Settings"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.Items.Add(ToolTipSeparatorItem27)
        SuperToolTip27.Items.Add(ToolTipTitleItem28)
        Me.SpinEditA0020.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions31, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject23, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip27)})
        Me.SpinEditA0020.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0020.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0020.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0020.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0020.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0020.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0020.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0020.Properties.Mask.BeepOnError = True
        Me.SpinEditA0020.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0020.Properties.MaxLength = 5
        Me.SpinEditA0020.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0020.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0020.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0020.TabIndex = 10
        Me.SpinEditA0020.Tag = "010310224"
        Me.SpinEditA0020.ToolTip = "Low Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0020.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0020.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0019
        '
        Me.SpinEditA0019.AllowDrop = True
        Me.SpinEditA0019.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0019.Location = New System.Drawing.Point(24, 112)
        Me.SpinEditA0019.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0019.Name = "SpinEditA0019"
        Me.SpinEditA0019.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0019.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0019.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0019.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0019.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0019.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0019.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0019.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0019.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem29.Text = " UP/DOWN Buttons"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem30.LeftIndent = 6
        ToolTipTitleItem30.Text = "Spin Settings"
        SuperToolTip28.Items.Add(ToolTipTitleItem29)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.Items.Add(ToolTipSeparatorItem28)
        SuperToolTip28.Items.Add(ToolTipTitleItem30)
        Me.SpinEditA0019.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions32, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject24, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip28)})
        Me.SpinEditA0019.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0019.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0019.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0019.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0019.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0019.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0019.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0019.Properties.Mask.BeepOnError = True
        Me.SpinEditA0019.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0019.Properties.MaxLength = 5
        Me.SpinEditA0019.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0019.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0019.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0019.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0019.TabIndex = 9
        Me.SpinEditA0019.Tag = "010210214"
        Me.SpinEditA0019.ToolTip = "Low Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0019.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0019.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0018
        '
        Me.SpinEditA0018.AllowDrop = True
        Me.SpinEditA0018.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0018.Location = New System.Drawing.Point(24, 80)
        Me.SpinEditA0018.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0018.Name = "SpinEditA0018"
        Me.SpinEditA0018.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0018.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0018.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0018.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0018.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0018.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0018.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0018.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0018.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem31.Text = " UP/DOWN Buttons"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem32.LeftIndent = 6
        ToolTipTitleItem32.Text = "Spin Settings"
        SuperToolTip29.Items.Add(ToolTipTitleItem31)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.Items.Add(ToolTipSeparatorItem29)
        SuperToolTip29.Items.Add(ToolTipTitleItem32)
        Me.SpinEditA0018.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions33, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip29)})
        Me.SpinEditA0018.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0018.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0018.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0018.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0018.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0018.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0018.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0018.Properties.Mask.BeepOnError = True
        Me.SpinEditA0018.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0018.Properties.MaxLength = 5
        Me.SpinEditA0018.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0018.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0018.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0018.TabIndex = 8
        Me.SpinEditA0018.Tag = "010110204"
        Me.SpinEditA0018.ToolTip = "Low Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0018.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0018.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0017
        '
        Me.SpinEditA0017.AllowDrop = True
        Me.SpinEditA0017.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0017.Location = New System.Drawing.Point(24, 48)
        Me.SpinEditA0017.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0017.Name = "SpinEditA0017"
        Me.SpinEditA0017.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0017.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0017.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0017.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0017.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0017.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0017.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0017.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0017.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem33.Text = " UP/DOWN Buttons"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem34.LeftIndent = 6
        ToolTipTitleItem34.Text = "Spin Settings"
        SuperToolTip30.Items.Add(ToolTipTitleItem33)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.Items.Add(ToolTipSeparatorItem30)
        SuperToolTip30.Items.Add(ToolTipTitleItem34)
        Me.SpinEditA0017.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions34, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject26, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip30)})
        Me.SpinEditA0017.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0017.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0017.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0017.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0017.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0017.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0017.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0017.Properties.Mask.BeepOnError = True
        Me.SpinEditA0017.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0017.Properties.MaxLength = 5
        Me.SpinEditA0017.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0017.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0017.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0017.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0017.TabIndex = 7
        Me.SpinEditA0017.Tag = "010010194"
        Me.SpinEditA0017.ToolTip = "Low Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0017.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0017.ToolTipTitle = "Temperature Set Point 1"
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.Appearance.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.Controls.Add(Me.SpinEditA0016)
        Me.GroupControl5.Controls.Add(Me.LabelControl39)
        Me.GroupControl5.Controls.Add(Me.LabelControl38)
        Me.GroupControl5.Controls.Add(Me.LabelControl37)
        Me.GroupControl5.Controls.Add(Me.LabelControl36)
        Me.GroupControl5.Controls.Add(Me.LabelControl35)
        Me.GroupControl5.Controls.Add(Me.SpinEditA0015)
        Me.GroupControl5.Controls.Add(Me.SpinEditA0014)
        Me.GroupControl5.Controls.Add(Me.SpinEditA0013)
        Me.GroupControl5.Controls.Add(Me.SpinEditA0012)
        Me.GroupControl5.Location = New System.Drawing.Point(600, 0)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(200, 224)
        Me.GroupControl5.TabIndex = 153
        Me.GroupControl5.Text = "High Temperature Alarms"
        '
        'SpinEditA0016
        '
        Me.SpinEditA0016.AllowDrop = True
        Me.SpinEditA0016.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0016.Location = New System.Drawing.Point(24, 184)
        Me.SpinEditA0016.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0016.Name = "SpinEditA0016"
        Me.SpinEditA0016.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0016.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0016.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0016.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0016.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0016.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0016.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0016.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0016.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem35.Text = " UP/DOWN Buttons"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem36.LeftIndent = 6
        ToolTipTitleItem36.Text = "Spin Settings"
        SuperToolTip31.Items.Add(ToolTipTitleItem35)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.Items.Add(ToolTipSeparatorItem31)
        SuperToolTip31.Items.Add(ToolTipTitleItem36)
        Me.SpinEditA0016.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions35, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject27, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip31)})
        Me.SpinEditA0016.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0016.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0016.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0016.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0016.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0016.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0016.Properties.Mask.BeepOnError = True
        Me.SpinEditA0016.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0016.Properties.MaxLength = 3
        Me.SpinEditA0016.Properties.MaxValue = New Decimal(New Integer() {600, 0, 0, 0})
        Me.SpinEditA0016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0016.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0016.TabIndex = 50
        Me.SpinEditA0016.Tag = "011000181"
        Me.SpinEditA0016.ToolTip = "High Alarm delay for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "High Alarm Temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0016.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0016.ToolTipTitle = "Temperature Set Point 1"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Location = New System.Drawing.Point(104, 188)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl39.TabIndex = 49
        Me.LabelControl39.Text = "Delay"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(104, 148)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl38.TabIndex = 48
        Me.LabelControl38.Text = "Set Point 4"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(104, 116)
        Me.LabelControl37.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl37.TabIndex = 47
        Me.LabelControl37.Text = "Set Point 3"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(104, 84)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl36.TabIndex = 46
        Me.LabelControl36.Text = "Set Point 2"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(104, 52)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl35.TabIndex = 45
        Me.LabelControl35.Text = "Set Point 1"
        '
        'SpinEditA0015
        '
        Me.SpinEditA0015.AllowDrop = True
        Me.SpinEditA0015.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0015.Location = New System.Drawing.Point(24, 144)
        Me.SpinEditA0015.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0015.Name = "SpinEditA0015"
        Me.SpinEditA0015.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0015.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0015.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0015.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0015.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0015.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0015.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0015.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0015.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem37.Text = " UP/DOWN Buttons"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem38.LeftIndent = 6
        ToolTipTitleItem38.Text = "Spin Settings"
        SuperToolTip32.Items.Add(ToolTipTitleItem37)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.Items.Add(ToolTipSeparatorItem32)
        SuperToolTip32.Items.Add(ToolTipTitleItem38)
        Me.SpinEditA0015.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions36, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject28, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip32)})
        Me.SpinEditA0015.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0015.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0015.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0015.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0015.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0015.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0015.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0015.Properties.Mask.BeepOnError = True
        Me.SpinEditA0015.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0015.Properties.MaxLength = 5
        Me.SpinEditA0015.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0015.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0015.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0015.TabIndex = 10
        Me.SpinEditA0015.Tag = "009310174"
        Me.SpinEditA0015.ToolTip = "High Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0015.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0015.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0014
        '
        Me.SpinEditA0014.AllowDrop = True
        Me.SpinEditA0014.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0014.Location = New System.Drawing.Point(24, 112)
        Me.SpinEditA0014.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0014.Name = "SpinEditA0014"
        Me.SpinEditA0014.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0014.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0014.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0014.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0014.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0014.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0014.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0014.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0014.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem39.Text = " UP/DOWN Buttons"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem40.LeftIndent = 6
        ToolTipTitleItem40.Text = "Spin Settings"
        SuperToolTip33.Items.Add(ToolTipTitleItem39)
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.Items.Add(ToolTipSeparatorItem33)
        SuperToolTip33.Items.Add(ToolTipTitleItem40)
        Me.SpinEditA0014.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions37, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip33)})
        Me.SpinEditA0014.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0014.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0014.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0014.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0014.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0014.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0014.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0014.Properties.Mask.BeepOnError = True
        Me.SpinEditA0014.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0014.Properties.MaxLength = 5
        Me.SpinEditA0014.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0014.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0014.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0014.TabIndex = 9
        Me.SpinEditA0014.Tag = "009210164"
        Me.SpinEditA0014.ToolTip = "High Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0014.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0014.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0013
        '
        Me.SpinEditA0013.AllowDrop = True
        Me.SpinEditA0013.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0013.Location = New System.Drawing.Point(24, 80)
        Me.SpinEditA0013.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0013.Name = "SpinEditA0013"
        Me.SpinEditA0013.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0013.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0013.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0013.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0013.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0013.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0013.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0013.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0013.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem41.Text = " UP/DOWN Buttons"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem42.LeftIndent = 6
        ToolTipTitleItem42.Text = "Spin Settings"
        SuperToolTip34.Items.Add(ToolTipTitleItem41)
        SuperToolTip34.Items.Add(ToolTipItem34)
        SuperToolTip34.Items.Add(ToolTipSeparatorItem34)
        SuperToolTip34.Items.Add(ToolTipTitleItem42)
        Me.SpinEditA0013.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions38, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject30, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip34)})
        Me.SpinEditA0013.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0013.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0013.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0013.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0013.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0013.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0013.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0013.Properties.Mask.BeepOnError = True
        Me.SpinEditA0013.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0013.Properties.MaxLength = 5
        Me.SpinEditA0013.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0013.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0013.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0013.TabIndex = 8
        Me.SpinEditA0013.Tag = "009110154"
        Me.SpinEditA0013.ToolTip = "High Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0013.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0013.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0012
        '
        Me.SpinEditA0012.AllowDrop = True
        Me.SpinEditA0012.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0012.Location = New System.Drawing.Point(24, 48)
        Me.SpinEditA0012.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0012.Name = "SpinEditA0012"
        Me.SpinEditA0012.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0012.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0012.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0012.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0012.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0012.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0012.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0012.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0012.Properties.AppearanceFocused.Options.UseFont = True
    End Sub

End Class
