Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions96 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject96 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip96 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem96 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem96 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions97 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject97 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip97 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem97 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions98 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject98 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip98 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem100 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem98 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem101 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions99 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject99 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip99 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem102 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem99 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem103 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions100 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject100 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip100 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem104 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem100 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem100 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem105 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions101 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject101 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip101 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem106 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem101 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem101 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem107 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0126.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0126.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0126.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0126.Properties.Mask.BeepOnError = True
        Me.SpinEditA0126.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0126.Properties.MaxLength = 4
        Me.SpinEditA0126.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0126.Size = New System.Drawing.Size(88, 24)
        Me.SpinEditA0126.TabIndex = 153
        Me.SpinEditA0126.Tag = "108101925"
        Me.SpinEditA0126.ToolTip = "Sets the automatic reset time in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minutes if the auto reset is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the high alrm can" & _
        "not be reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after this time, the whole plant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including rooms will shut down."
        Me.SpinEditA0126.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0126.ToolTipTitle = "Condenser."
        '
        'PanelControl43
        '
        Me.PanelControl43.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl43.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl43.Appearance.Options.UseBackColor = True
        Me.PanelControl43.Appearance.Options.UseBorderColor = True
        Me.PanelControl43.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl43.Location = New System.Drawing.Point(384, 94)
        Me.PanelControl43.Name = "PanelControl43"
        Me.PanelControl43.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl43.TabIndex = 206
        '
        'PanelControl44
        '
        Me.PanelControl44.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl44.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl44.Appearance.Options.UseBackColor = True
        Me.PanelControl44.Appearance.Options.UseBorderColor = True
        Me.PanelControl44.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl44.Location = New System.Drawing.Point(376, 28)
        Me.PanelControl44.Name = "PanelControl44"
        Me.PanelControl44.Size = New System.Drawing.Size(5, 208)
        Me.PanelControl44.TabIndex = 204
        '
        'SpinEditA0106
        '
        Me.SpinEditA0106.AllowDrop = True
        Me.SpinEditA0106.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0106.Location = New System.Drawing.Point(440, 124)
        Me.SpinEditA0106.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0106.Name = "SpinEditA0106"
        Me.SpinEditA0106.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0106.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0106.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0106.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0106.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0106.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0106.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0106.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0106.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0106.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem96.Text = " UP/DOWN Buttons"
        ToolTipItem96.LeftIndent = 6
        ToolTipItem96.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem97.LeftIndent = 6
        ToolTipTitleItem97.Text = "Spin Settings"
        SuperToolTip96.Items.Add(ToolTipTitleItem96)
        SuperToolTip96.Items.Add(ToolTipItem96)
        SuperToolTip96.Items.Add(ToolTipSeparatorItem96)
        SuperToolTip96.Items.Add(ToolTipTitleItem97)
        Me.SpinEditA0106.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions96, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject96, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip96)})
        Me.SpinEditA0106.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0106.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0106.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0106.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0106.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0106.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0106.Properties.Mask.BeepOnError = True
        Me.SpinEditA0106.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0106.Properties.MaxLength = 4
        Me.SpinEditA0106.Properties.MaxValue = New Decimal(New Integer() {400, 0, 0, 0})
        Me.SpinEditA0106.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0106.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0106.TabIndex = 211
        Me.SpinEditA0106.Tag = "067111415"
        Me.SpinEditA0106.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank." & _
        ""
        Me.SpinEditA0106.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0106.ToolTipTitle = "Condenser."
        '
        'PanelControl45
        '
        Me.PanelControl45.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl45.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl45.Appearance.Options.UseBackColor = True
        Me.PanelControl45.Appearance.Options.UseBorderColor = True
        Me.PanelControl45.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl45.Location = New System.Drawing.Point(272, 134)
        Me.PanelControl45.Name = "PanelControl45"
        Me.PanelControl45.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl45.TabIndex = 205
        '
        'SpinEditA0101
        '
        Me.SpinEditA0101.AllowDrop = True
        Me.SpinEditA0101.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0101.Location = New System.Drawing.Point(188, 124)
        Me.SpinEditA0101.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0101.Name = "SpinEditA0101"
        Me.SpinEditA0101.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0101.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0101.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0101.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0101.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0101.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0101.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0101.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0101.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem98.Text = " UP/DOWN Buttons"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem99.LeftIndent = 6
        ToolTipTitleItem99.Text = "Spin Settings"
        SuperToolTip97.Items.Add(ToolTipTitleItem98)
        SuperToolTip97.Items.Add(ToolTipItem97)
        SuperToolTip97.Items.Add(ToolTipSeparatorItem97)
        SuperToolTip97.Items.Add(ToolTipTitleItem99)
        Me.SpinEditA0101.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions97, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject97, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip97)})
        Me.SpinEditA0101.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0101.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0101.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0101.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0101.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0101.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0101.Properties.Mask.BeepOnError = True
        Me.SpinEditA0101.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0101.Properties.MaxLength = 4
        Me.SpinEditA0101.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0101.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0101.TabIndex = 208
        Me.SpinEditA0101.Tag = "066111365"
        Me.SpinEditA0101.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank." & _
        ""
        Me.SpinEditA0101.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0101.ToolTipTitle = "Condenser."
        '
        'SpinEditA0116
        '
        Me.SpinEditA0116.AllowDrop = True
        Me.SpinEditA0116.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0116.Location = New System.Drawing.Point(544, 164)
        Me.SpinEditA0116.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0116.Name = "SpinEditA0116"
        Me.SpinEditA0116.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0116.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0116.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0116.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0116.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0116.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0116.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0116.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0116.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0116.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem100.Text = " UP/DOWN Buttons"
        ToolTipItem98.LeftIndent = 6
        ToolTipItem98.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem101.LeftIndent = 6
        ToolTipTitleItem101.Text = "Spin Settings"
        SuperToolTip98.Items.Add(ToolTipTitleItem100)
        SuperToolTip98.Items.Add(ToolTipItem98)
        SuperToolTip98.Items.Add(ToolTipSeparatorItem98)
        SuperToolTip98.Items.Add(ToolTipTitleItem101)
        Me.SpinEditA0116.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions98, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject98, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip98)})
        Me.SpinEditA0116.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0116.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0116.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0116.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0116.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0116.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0116.Properties.Mask.BeepOnError = True
        Me.SpinEditA0116.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0116.Properties.MaxLength = 4
        Me.SpinEditA0116.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0116.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0116.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0116.TabIndex = 210
        Me.SpinEditA0116.Tag = "089111515"
        Me.SpinEditA0116.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank." & _
        ""
        Me.SpinEditA0116.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0116.ToolTipTitle = "Condenser."
        '
        'SpinEditA0111
        '
        Me.SpinEditA0111.AllowDrop = True
        Me.SpinEditA0111.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0111.Location = New System.Drawing.Point(544, 84)
        Me.SpinEditA0111.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0111.Name = "SpinEditA0111"
        Me.SpinEditA0111.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0111.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0111.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0111.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0111.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0111.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0111.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0111.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0111.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem102.Text = " UP/DOWN Buttons"
        ToolTipItem99.LeftIndent = 6
        ToolTipItem99.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem103.LeftIndent = 6
        ToolTipTitleItem103.Text = "Spin Settings"
        SuperToolTip99.Items.Add(ToolTipTitleItem102)
        SuperToolTip99.Items.Add(ToolTipItem99)
        SuperToolTip99.Items.Add(ToolTipSeparatorItem99)
        SuperToolTip99.Items.Add(ToolTipTitleItem103)
        Me.SpinEditA0111.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions99, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject99, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip99)})
        Me.SpinEditA0111.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0111.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0111.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0111.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0111.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0111.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0111.Properties.Mask.BeepOnError = True
        Me.SpinEditA0111.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0111.Properties.MaxLength = 4
        Me.SpinEditA0111.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0111.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0111.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0111.TabIndex = 209
        Me.SpinEditA0111.Tag = "088111465"
        Me.SpinEditA0111.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank." & _
        ""
        Me.SpinEditA0111.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0111.ToolTipTitle = "Condenser."
        '
        'XtraTabPage28
        '
        Me.XtraTabPage28.Controls.Add(Me.GroupControl39)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl221)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl222)
        Me.XtraTabPage28.Controls.Add(Me.PanelControl47)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl223)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl224)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl225)
        Me.XtraTabPage28.Controls.Add(Me.GroupControl40)
        Me.XtraTabPage28.Controls.Add(Me.LabelControl227)
        Me.XtraTabPage28.Controls.Add(Me.GroupControl41)
        Me.XtraTabPage28.Controls.Add(Me.PanelControl48)
        Me.XtraTabPage28.Controls.Add(Me.PanelControl49)
        Me.XtraTabPage28.Controls.Add(Me.SpinEditA0107)
        Me.XtraTabPage28.Controls.Add(Me.PanelControl50)
        Me.XtraTabPage28.Controls.Add(Me.SpinEditA0102)
        Me.XtraTabPage28.Controls.Add(Me.SpinEditA0117)
        Me.XtraTabPage28.Controls.Add(Me.SpinEditA0112)
        Me.XtraTabPage28.Name = "XtraTabPage28"
        Me.XtraTabPage28.Size = New System.Drawing.Size(1002, 345)
        Me.XtraTabPage28.Text = "Bank 3 Condensers"
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl39.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl39.Controls.Add(Me.TextEdit9)
        Me.GroupControl39.Controls.Add(Me.SimpleButton10)
        Me.GroupControl39.Location = New System.Drawing.Point(7, 264)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl39.TabIndex = 201
        Me.GroupControl39.Text = "Condenser Turn ON Order (Bank 3)"
        '
        'TextEdit9
        '
        Me.TextEdit9.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.ReadOnly = True
        Me.TextEdit9.Properties.UseReadOnlyAppearance = False
        Me.TextEdit9.Size = New System.Drawing.Size(832, 20)
        Me.TextEdit9.TabIndex = 164
        Me.TextEdit9.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box." & _
        ""
        Me.TextEdit9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TextEdit9.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton10.TabIndex = 163
        Me.SimpleButton10.Text = "Set Order"
        Me.SimpleButton10.ToolTip = resources.GetString("SimpleButton10.ToolTip")
        Me.SimpleButton10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton10.ToolTipTitle = "Compressor Turn on Order."
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl221.Appearance.Options.UseFont = True
        Me.LabelControl221.Location = New System.Drawing.Point(440, 188)
        Me.LabelControl221.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl221.TabIndex = 216
        Me.LabelControl221.Text = "100 KPA"
        '
        'LabelControl222
        '
        Me.LabelControl222.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl222.Appearance.Options.UseFont = True
        Me.LabelControl222.Location = New System.Drawing.Point(640, 168)
        Me.LabelControl222.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl222.Name = "LabelControl222"
        Me.LabelControl222.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl222.TabIndex = 215
        Me.LabelControl222.Text = "Unload (SEC)"
        '
        'PanelControl47
        '
        Me.PanelControl47.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl47.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl47.Appearance.Options.UseBackColor = True
        Me.PanelControl47.Appearance.Options.UseBorderColor = True
        Me.PanelControl47.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl47.Location = New System.Drawing.Point(384, 174)
        Me.PanelControl47.Name = "PanelControl47"
        Me.PanelControl47.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl47.TabIndex = 207
        '
        'LabelControl223
        '
        Me.LabelControl223.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl223.Appearance.Options.UseFont = True
        Me.LabelControl223.Location = New System.Drawing.Point(536, 128)
        Me.LabelControl223.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl223.Name = "LabelControl223"
        Me.LabelControl223.Size = New System.Drawing.Size(112, 17)
        Me.LabelControl223.TabIndex = 214
        Me.LabelControl223.Text = "Differential (KPA)"
        '
        'LabelControl224
        '
        Me.LabelControl224.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl224.Appearance.Options.UseFont = True
        Me.LabelControl224.Location = New System.Drawing.Point(440, 68)
        Me.LabelControl224.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl224.Name = "LabelControl224"
        Me.LabelControl224.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl224.TabIndex = 217
        Me.LabelControl224.Text = "100 KPA"
        '
        'LabelControl225
        '
        Me.LabelControl225.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl225.Appearance.Options.UseFont = True
        Me.LabelControl225.Location = New System.Drawing.Point(640, 88)
        Me.LabelControl225.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl225.Name = "LabelControl225"
        Me.LabelControl225.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl225.TabIndex = 213
        Me.LabelControl225.Text = "Load (SEC)"
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl40.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl40.Controls.Add(Me.LabelControlA13)
        Me.GroupControl40.Controls.Add(Me.SpinEditA0122)
        Me.GroupControl40.Location = New System.Drawing.Point(744, 24)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(248, 88)
        Me.GroupControl40.TabIndex = 202
        Me.GroupControl40.Text = "Condensers in Bank 3"
        '
        'LabelControlA13
        '
        Me.LabelControlA13.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA13.Appearance.Options.UseFont = True
        Me.LabelControlA13.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA13.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA13.Name = "LabelControlA13"
        Me.LabelControlA13.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA13.TabIndex = 164
        Me.LabelControlA13.Text = "1 to 2"
        '
        'SpinEditA0122
        '
        Me.SpinEditA0122.AllowDrop = True
        Me.SpinEditA0122.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0122.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0122.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0122.Name = "SpinEditA0122"
        Me.SpinEditA0122.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0122.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0122.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0122.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0122.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0122.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0122.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0122.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0122.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0122.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem104.Text = " UP/DOWN Buttons"
        ToolTipItem100.LeftIndent = 6
        ToolTipItem100.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem105.LeftIndent = 6
        ToolTipTitleItem105.Text = "Spin Settings"
        SuperToolTip100.Items.Add(ToolTipTitleItem104)
        SuperToolTip100.Items.Add(ToolTipItem100)
        SuperToolTip100.Items.Add(ToolTipSeparatorItem100)
        SuperToolTip100.Items.Add(ToolTipTitleItem105)
        Me.SpinEditA0122.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions100, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject100, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip100)})
        Me.SpinEditA0122.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0122.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0122.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0122.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0122.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0122.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0122.Properties.Mask.BeepOnError = True
        Me.SpinEditA0122.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0122.Properties.MaxLength = 4
        Me.SpinEditA0122.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.SpinEditA0122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0122.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0122.TabIndex = 153
        Me.SpinEditA0122.Tag = "025201625"
        Me.SpinEditA0122.ToolTip = "Sets the number of condensers in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conden" & _
        "ser numbers that will be in this bank."
        Me.SpinEditA0122.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0122.ToolTipTitle = "Condenser."
        '
        'LabelControl227
        '
        Me.LabelControl227.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl227.Appearance.Options.UseFont = True
        Me.LabelControl227.Location = New System.Drawing.Point(40, 128)
        Me.LabelControl227.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl227.Name = "LabelControl227"
        Me.LabelControl227.Size = New System.Drawing.Size(135, 17)
        Me.LabelControl227.TabIndex = 212
        Me.LabelControl227.Text = "Condenser Set Point"
        '
        'GroupControl41
        '
        Me.GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl41.AppearanceCaption.Options.UseFont = True
        Me.GroupControl41.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl41.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl41.Controls.Add(Me.LabelControl228)
        Me.GroupControl41.Controls.Add(Me.ComboBoxEditA0033)
        Me.GroupControl41.Controls.Add(Me.LabelControl229)
        Me.GroupControl41.Controls.Add(Me.SpinEditA0127)
        Me.GroupControl41.Location = New System.Drawing.Point(744, 128)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(248, 120)
        Me.GroupControl41.TabIndex = 203
        Me.GroupControl41.Text = "Automatic Reset High Level Alarm"
        '
        'LabelControl228
        '
        Me.LabelControl228.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl228.Appearance.Options.UseFont = True
        Me.LabelControl228.Location = New System.Drawing.Point(112, 43)
        Me.LabelControl228.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl228.Name = "LabelControl228"
        Me.LabelControl228.Size = New System.Drawing.Size(123, 17)
        Me.LabelControl228.TabIndex = 166
        Me.LabelControl228.Text = "Automatic / Manual"
        '
        'ComboBoxEditA0033
        '
        Me.ComboBoxEditA0033.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0033.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0033.Name = "ComboBoxEditA0033"
        Me.ComboBoxEditA0033.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0033.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0033.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0033.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0033.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0033.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0033.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0033.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0033.Properties.Items.AddRange(New Object() {"Manual", "Automatic"})
        Me.ComboBoxEditA0033.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0033.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0033.TabIndex = 165
        Me.ComboBoxEditA0033.Tag = "107201985"
        Me.ComboBoxEditA0033.ToolTip = "Sets wether the high level alrm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be automaticly reset or not."
        Me.ComboBoxEditA0033.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0033.ToolTipTitle = "Condenser."
        '
        'LabelControl229
        '
        Me.LabelControl229.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl229.Appearance.Options.UseFont = True
        Me.LabelControl229.Location = New System.Drawing.Point(112, 84)
        Me.LabelControl229.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl229.Name = "LabelControl229"
        Me.LabelControl229.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl229.TabIndex = 164
        Me.LabelControl229.Text = "Auto Reset (Min)"
        '
        'SpinEditA0127
        '
        Me.SpinEditA0127.AllowDrop = True
        Me.SpinEditA0127.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0127.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0127.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0127.Name = "SpinEditA0127"
        Me.SpinEditA0127.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0127.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0127.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0127.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0127.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0127.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0127.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0127.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0127.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0127.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem106.Text = " UP/DOWN Buttons"
        ToolTipItem101.LeftIndent = 6
        ToolTipItem101.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem107.LeftIndent = 6
        ToolTipTitleItem107.Text = "Spin Settings"
        SuperToolTip101.Items.Add(ToolTipTitleItem106)
        SuperToolTip101.Items.Add(ToolTipItem101)
        SuperToolTip101.Items.Add(ToolTipSeparatorItem101)
        SuperToolTip101.Items.Add(ToolTipTitleItem107)
        Me.SpinEditA0127.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions101, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject101, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip101)})
        Me.SpinEditA0127.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0127.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0127.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0127.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0127.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0127.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0127.Properties.Mask.BeepOnError = True
        Me.SpinEditA0127.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0127.Properties.MaxLength = 4
        Me.SpinEditA0127.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0127.Size = New System.Drawing.Size(88, 24)
        Me.SpinEditA0127.TabIndex = 153
        Me.SpinEditA0127.Tag = "108201934"
        Me.SpinEditA0127.ToolTip = "Sets the automatic reset time in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minutes if the auto reset is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the high alrm can" & _
        "not be reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after this time, the whole plant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including rooms will shut down."
        Me.SpinEditA0127.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0127.ToolTipTitle = "Condenser."
        '
        'PanelControl48
        '
        Me.PanelControl48.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl48.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl48.Appearance.Options.UseBackColor = True
        Me.PanelControl48.Appearance.Options.UseBorderColor = True
        Me.PanelControl48.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl48.Location = New System.Drawing.Point(384, 94)
        Me.PanelControl48.Name = "PanelControl48"
        Me.PanelControl48.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl48.TabIndex = 206
        '
        'PanelControl49
        '
        Me.PanelControl49.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl49.Appearance.BorderColor = System.Drawing.Color.Lime
    End Sub

End Class
