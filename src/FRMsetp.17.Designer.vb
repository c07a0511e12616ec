Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim EditorButtonImageOptions141 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject141 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip141 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem281 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem281 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem141 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem282 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions142 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject142 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip142 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem283 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem282 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem142 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem284 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions143 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject143 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip143 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem285 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem283 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem143 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem286 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions144 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject144 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip144 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem287 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem284 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem144 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem288 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions145 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject145 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip145 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem289 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem285 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem145 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem290 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions146 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject146 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip146 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem291 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem286 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem146 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem292 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions147 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject147 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip147 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem293 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem287 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem147 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem294 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions148 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject148 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip148 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem295 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem288 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem148 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem296 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions149 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject149 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip149 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem297 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem289 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem149 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem298 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'ToolTipTitleItem281
        '
        ToolTipTitleItem281.Text = " UP/DOWN Buttons"
        ToolTipItem281.LeftIndent = 6
        ToolTipItem281.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem282.LeftIndent = 6
        ToolTipTitleItem282.Text = "Spin Settings"
        SuperToolTip141.Items.Add(ToolTipTitleItem281)
        SuperToolTip141.Items.Add(ToolTipItem281)
        SuperToolTip141.Items.Add(ToolTipSeparatorItem141)
        SuperToolTip141.Items.Add(ToolTipTitleItem282)
        Me.SpinEditA0056.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions141, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject141, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip141)})
        Me.SpinEditA0056.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0056.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0056.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0056.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0056.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0056.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0056.Properties.Mask.BeepOnError = True
        Me.SpinEditA0056.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0056.Properties.MaxLength = 4
        Me.SpinEditA0056.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.SpinEditA0056.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpinEditA0056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0056.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0056.TabIndex = 203
        Me.SpinEditA0056.Tag = "062111065"
        Me.SpinEditA0056.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0056.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0056.ToolTipTitle = "Compressor"
        '
        'SpinEditA0066
        '
        Me.SpinEditA0066.AllowDrop = True
        Me.SpinEditA0066.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0066.Location = New System.Drawing.Point(544, 72)
        Me.SpinEditA0066.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0066.Name = "SpinEditA0066"
        Me.SpinEditA0066.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0066.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0066.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0066.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0066.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0066.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0066.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0066.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0066.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0066.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem283.Text = " UP/DOWN Buttons"
        ToolTipItem282.LeftIndent = 6
        ToolTipItem282.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem284.LeftIndent = 6
        ToolTipTitleItem284.Text = "Spin Settings"
        SuperToolTip142.Items.Add(ToolTipTitleItem283)
        SuperToolTip142.Items.Add(ToolTipItem282)
        SuperToolTip142.Items.Add(ToolTipSeparatorItem142)
        SuperToolTip142.Items.Add(ToolTipTitleItem284)
        Me.SpinEditA0066.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions142, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject142, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip142)})
        Me.SpinEditA0066.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0066.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0066.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0066.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0066.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0066.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0066.Properties.Mask.BeepOnError = True
        Me.SpinEditA0066.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0066.Properties.MaxLength = 4
        Me.SpinEditA0066.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0066.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0066.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0066.TabIndex = 202
        Me.SpinEditA0066.Tag = "058111165"
        Me.SpinEditA0066.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0066.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0066.ToolTipTitle = "Compressor"
        '
        'SpinEditA0081
        '
        Me.SpinEditA0081.AllowDrop = True
        Me.SpinEditA0081.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0081.Location = New System.Drawing.Point(544, 208)
        Me.SpinEditA0081.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0081.Name = "SpinEditA0081"
        Me.SpinEditA0081.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0081.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0081.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0081.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0081.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0081.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0081.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0081.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0081.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0081.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem285.Text = " UP/DOWN Buttons"
        ToolTipItem283.LeftIndent = 6
        ToolTipItem283.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem286.LeftIndent = 6
        ToolTipTitleItem286.Text = "Spin Settings"
        SuperToolTip143.Items.Add(ToolTipTitleItem285)
        SuperToolTip143.Items.Add(ToolTipItem283)
        SuperToolTip143.Items.Add(ToolTipSeparatorItem143)
        SuperToolTip143.Items.Add(ToolTipTitleItem286)
        Me.SpinEditA0081.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions143, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject143, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip143)})
        Me.SpinEditA0081.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0081.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0081.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0081.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0081.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0081.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0081.Properties.Mask.BeepOnError = True
        Me.SpinEditA0081.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0081.Properties.MaxLength = 4
        Me.SpinEditA0081.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0081.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0081.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0081.TabIndex = 201
        Me.SpinEditA0081.Tag = "085111315"
        Me.SpinEditA0081.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0081.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0081.ToolTipTitle = "Compressor"
        '
        'SpinEditA0061
        '
        Me.SpinEditA0061.AllowDrop = True
        Me.SpinEditA0061.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0061.Location = New System.Drawing.Point(544, 128)
        Me.SpinEditA0061.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0061.Name = "SpinEditA0061"
        Me.SpinEditA0061.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0061.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0061.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0061.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0061.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0061.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0061.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0061.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0061.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0061.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem287.Text = " UP/DOWN Buttons"
        ToolTipItem284.LeftIndent = 6
        ToolTipItem284.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem288.LeftIndent = 6
        ToolTipTitleItem288.Text = "Spin Settings"
        SuperToolTip144.Items.Add(ToolTipTitleItem287)
        SuperToolTip144.Items.Add(ToolTipItem284)
        SuperToolTip144.Items.Add(ToolTipSeparatorItem144)
        SuperToolTip144.Items.Add(ToolTipTitleItem288)
        Me.SpinEditA0061.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions144, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject144, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip144)})
        Me.SpinEditA0061.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0061.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0061.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0061.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0061.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0061.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0061.Properties.Mask.BeepOnError = True
        Me.SpinEditA0061.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0061.Properties.MaxLength = 4
        Me.SpinEditA0061.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0061.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0061.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0061.TabIndex = 200
        Me.SpinEditA0061.Tag = "057111115"
        Me.SpinEditA0061.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0061.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0061.ToolTipTitle = "Compressor"
        '
        'SpinEditA0071
        '
        Me.SpinEditA0071.AllowDrop = True
        Me.SpinEditA0071.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0071.Location = New System.Drawing.Point(496, 32)
        Me.SpinEditA0071.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0071.Name = "SpinEditA0071"
        Me.SpinEditA0071.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0071.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0071.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0071.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0071.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0071.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0071.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0071.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0071.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0071.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem289.Text = " UP/DOWN Buttons"
        ToolTipItem285.LeftIndent = 6
        ToolTipItem285.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem290.LeftIndent = 6
        ToolTipTitleItem290.Text = "Spin Settings"
        SuperToolTip145.Items.Add(ToolTipTitleItem289)
        SuperToolTip145.Items.Add(ToolTipItem285)
        SuperToolTip145.Items.Add(ToolTipSeparatorItem145)
        SuperToolTip145.Items.Add(ToolTipTitleItem290)
        Me.SpinEditA0071.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions145, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject145, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip145)})
        Me.SpinEditA0071.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0071.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0071.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0071.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0071.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0071.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0071.Properties.Mask.BeepOnError = True
        Me.SpinEditA0071.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0071.Properties.MaxLength = 4
        Me.SpinEditA0071.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0071.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0071.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0071.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0071.TabIndex = 199
        Me.SpinEditA0071.Tag = "059111215"
        Me.SpinEditA0071.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0071.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0071.ToolTipTitle = "Compressor"
        '
        'SpinEditA0076
        '
        Me.SpinEditA0076.AllowDrop = True
        Me.SpinEditA0076.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0076.Location = New System.Drawing.Point(496, 296)
        Me.SpinEditA0076.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0076.Name = "SpinEditA0076"
        Me.SpinEditA0076.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0076.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0076.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0076.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0076.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0076.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0076.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0076.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0076.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0076.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem291.Text = " UP/DOWN Buttons"
        ToolTipItem286.LeftIndent = 6
        ToolTipItem286.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem292.LeftIndent = 6
        ToolTipTitleItem292.Text = "Spin Settings"
        SuperToolTip146.Items.Add(ToolTipTitleItem291)
        SuperToolTip146.Items.Add(ToolTipItem286)
        SuperToolTip146.Items.Add(ToolTipSeparatorItem146)
        SuperToolTip146.Items.Add(ToolTipTitleItem292)
        Me.SpinEditA0076.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions146, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject146, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip146)})
        Me.SpinEditA0076.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0076.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0076.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0076.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0076.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0076.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0076.Properties.Mask.BeepOnError = True
        Me.SpinEditA0076.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0076.Properties.MaxLength = 4
        Me.SpinEditA0076.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0076.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0076.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0076.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0076.TabIndex = 198
        Me.SpinEditA0076.Tag = "060111265"
        Me.SpinEditA0076.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0076.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0076.ToolTipTitle = "Compressor"
        '
        'SpinEditA0051
        '
        Me.SpinEditA0051.AllowDrop = True
        Me.SpinEditA0051.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0051.Location = New System.Drawing.Point(192, 168)
        Me.SpinEditA0051.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0051.Name = "SpinEditA0051"
        Me.SpinEditA0051.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0051.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0051.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0051.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0051.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0051.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0051.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0051.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0051.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0051.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem293.Text = " UP/DOWN Buttons"
        ToolTipItem287.LeftIndent = 6
        ToolTipItem287.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem294.LeftIndent = 6
        ToolTipTitleItem294.Text = "Spin Settings"
        SuperToolTip147.Items.Add(ToolTipTitleItem293)
        SuperToolTip147.Items.Add(ToolTipItem287)
        SuperToolTip147.Items.Add(ToolTipSeparatorItem147)
        SuperToolTip147.Items.Add(ToolTipTitleItem294)
        Me.SpinEditA0051.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions147, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject147, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip147)})
        Me.SpinEditA0051.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0051.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0051.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0051.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0051.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0051.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0051.Properties.Mask.BeepOnError = True
        Me.SpinEditA0051.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0051.Properties.MaxLength = 4
        Me.SpinEditA0051.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.SpinEditA0051.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0051.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0051.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0051.TabIndex = 197
        Me.SpinEditA0051.Tag = "061111015"
        Me.SpinEditA0051.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0051.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0051.ToolTipTitle = "Compressor"
        '
        'ComboBoxEditA0012
        '
        Me.ComboBoxEditA0012.Location = New System.Drawing.Point(56, 80)
        Me.ComboBoxEditA0012.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0012.Name = "ComboBoxEditA0012"
        Me.ComboBoxEditA0012.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0012.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0012.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0012.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0012.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0012.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0012.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0012.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.ComboBoxEditA0012.Properties.Items.AddRange(New Object() {"Pressure", "Temperature"})
        Me.ComboBoxEditA0012.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0012.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0012.TabIndex = 196
        Me.ComboBoxEditA0012.Tag = "082102195"
        Me.ComboBoxEditA0012.ToolTip = "Select either pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "starting, loading, running," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " uloading and stopping."
        Me.ComboBoxEditA0012.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0012.ToolTipTitle = "Compressor Control"
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl16.Controls.Add(Me.LabelControl151)
        Me.GroupControl16.Controls.Add(Me.SpinEditA0096)
        Me.GroupControl16.Controls.Add(Me.LabelControl152)
        Me.GroupControl16.Controls.Add(Me.SpinEditA0091)
        Me.GroupControl16.Location = New System.Drawing.Point(792, 224)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(200, 120)
        Me.GroupControl16.TabIndex = 195
        Me.GroupControl16.Text = "Liquid Pump"
        '
        'LabelControl151
        '
        Me.LabelControl151.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl151.Appearance.Options.UseFont = True
        Me.LabelControl151.Location = New System.Drawing.Point(88, 84)
        Me.LabelControl151.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(94, 17)
        Me.LabelControl151.TabIndex = 166
        Me.LabelControl151.Text = "Reprime (sec)"
        '
        'SpinEditA0096
        '
        Me.SpinEditA0096.AllowDrop = True
        Me.SpinEditA0096.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0096.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0096.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0096.Name = "SpinEditA0096"
        Me.SpinEditA0096.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0096.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0096.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0096.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0096.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0096.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0096.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0096.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0096.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0096.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem295.Text = " UP/DOWN Buttons"
        ToolTipItem288.LeftIndent = 6
        ToolTipItem288.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem296.LeftIndent = 6
        ToolTipTitleItem296.Text = "Spin Settings"
        SuperToolTip148.Items.Add(ToolTipTitleItem295)
        SuperToolTip148.Items.Add(ToolTipItem288)
        SuperToolTip148.Items.Add(ToolTipSeparatorItem148)
        SuperToolTip148.Items.Add(ToolTipTitleItem296)
        Me.SpinEditA0096.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions148, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject148, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip148)})
        Me.SpinEditA0096.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0096.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0096.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0096.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0096.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0096.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0096.Properties.Mask.BeepOnError = True
        Me.SpinEditA0096.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0096.Properties.MaxLength = 4
        Me.SpinEditA0096.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0096.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0096.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0096.TabIndex = 165
        Me.SpinEditA0096.Tag = "069111875"
        Me.SpinEditA0096.ToolTip = "Set the time in seconds for the liquid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pump to turn on and off because of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loss of pressure meaning that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump is cavitating."
        Me.SpinEditA0096.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0096.ToolTipTitle = "Liquid Pump Reprime Time."
        '
        'LabelControl152
        '
        Me.LabelControl152.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.Appearance.Options.UseFont = True
        Me.LabelControl152.Location = New System.Drawing.Point(88, 44)
        Me.LabelControl152.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl152.TabIndex = 164
        Me.LabelControl152.Text = "Set Point (KPA)"
        '
        'SpinEditA0091
        '
        Me.SpinEditA0091.AllowDrop = True
        Me.SpinEditA0091.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0091.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0091.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0091.Name = "SpinEditA0091"
        Me.SpinEditA0091.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0091.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0091.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0091.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0091.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0091.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0091.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0091.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0091.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0091.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem297.Text = " UP/DOWN Buttons"
        ToolTipItem289.LeftIndent = 6
        ToolTipItem289.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem298.LeftIndent = 6
        ToolTipTitleItem298.Text = "Spin Settings"
        SuperToolTip149.Items.Add(ToolTipTitleItem297)
        SuperToolTip149.Items.Add(ToolTipItem289)
        SuperToolTip149.Items.Add(ToolTipSeparatorItem149)
        SuperToolTip149.Items.Add(ToolTipTitleItem298)
        Me.SpinEditA0091.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions149, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject149, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip149)})
        Me.SpinEditA0091.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0091.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0091.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0091.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0091.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0091.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0091.Properties.Mask.BeepOnError = True
        Me.SpinEditA0091.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0091.Properties.MaxLength = 4
        Me.SpinEditA0091.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0091.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0091.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0091.TabIndex = 153
        Me.SpinEditA0091.Tag = "068111825"
        Me.SpinEditA0091.ToolTip = "Set the pressure set point at which the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump must be at." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not reached, the liquid pump will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop and start (reprime time) until" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the correct pressure is reached."
        Me.SpinEditA0091.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0091.ToolTipTitle = "Liquid Pump Set Point."
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl17.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl17.Controls.Add(Me.LabelControl153)
        Me.GroupControl17.Controls.Add(Me.LabelControl154)
        Me.GroupControl17.Controls.Add(Me.ComboBoxEditA0024)
        Me.GroupControl17.Controls.Add(Me.ComboBoxEditA0023)
        Me.GroupControl17.Location = New System.Drawing.Point(792, 104)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(200, 112)
        Me.GroupControl17.TabIndex = 194
        Me.GroupControl17.Text = "Compressor Rotation"
        '
        'LabelControl153
        '
        Me.LabelControl153.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.Appearance.Options.UseFont = True
        Me.LabelControl153.Location = New System.Drawing.Point(96, 76)
    End Sub
End Class
