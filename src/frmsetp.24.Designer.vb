Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem21 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions19 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem22 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions20 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem23 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions21 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem24 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions22 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem25 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions23 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem26 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions24 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem27 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0125.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0125.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem21.Text = " UP/DOWN Buttons"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem22.LeftIndent = 6
        ToolTipTitleItem22.Text = "Spin Settings"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.Items.Add(ToolTipSeparatorItem21)
        SuperToolTip21.Items.Add(ToolTipTitleItem22)
        Me.SpinEditA0125.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject18, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip21)})
        Me.SpinEditA0125.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0125.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0125.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0125.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0125.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0125.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0125.Properties.Mask.BeepOnError = True
        Me.SpinEditA0125.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0125.Properties.MaxLength = 4
        Me.SpinEditA0125.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0125.Size = New System.Drawing.Size(88, 24)
        Me.SpinEditA0125.TabIndex = 153
        Me.SpinEditA0125.Tag = "108001915"
        Me.SpinEditA0125.ToolTip = "Sets the automatic reset time in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minutes if the auto reset is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the high alrm cannot be reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after this time, the whole plant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including rooms will shut down."
        Me.SpinEditA0125.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0125.ToolTipTitle = "Condenser."
        '
        'PanelControl37
        '
        Me.PanelControl37.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl37.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl37.Appearance.Options.UseBackColor = True
        Me.PanelControl37.Appearance.Options.UseBorderColor = True
        Me.PanelControl37.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl37.Location = New System.Drawing.Point(384, 94)
        Me.PanelControl37.Name = "PanelControl37"
        Me.PanelControl37.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl37.TabIndex = 188
        '
        'PanelControl40
        '
        Me.PanelControl40.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl40.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl40.Appearance.Options.UseBackColor = True
        Me.PanelControl40.Appearance.Options.UseBorderColor = True
        Me.PanelControl40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl40.Location = New System.Drawing.Point(376, 28)
        Me.PanelControl40.Name = "PanelControl40"
        Me.PanelControl40.Size = New System.Drawing.Size(5, 208)
        Me.PanelControl40.TabIndex = 186
        '
        'SpinEditA0105
        '
        Me.SpinEditA0105.AllowDrop = True
        Me.SpinEditA0105.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0105.Location = New System.Drawing.Point(440, 124)
        Me.SpinEditA0105.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0105.Name = "SpinEditA0105"
        Me.SpinEditA0105.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0105.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0105.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0105.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0105.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0105.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0105.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0105.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0105.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0105.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem23.Text = " UP/DOWN Buttons"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem24.LeftIndent = 6
        ToolTipTitleItem24.Text = "Spin Settings"
        SuperToolTip22.Items.Add(ToolTipTitleItem23)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.Items.Add(ToolTipSeparatorItem22)
        SuperToolTip22.Items.Add(ToolTipTitleItem24)
        Me.SpinEditA0105.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions19, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject19, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip22)})
        Me.SpinEditA0105.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0105.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0105.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0105.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0105.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0105.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0105.Properties.Mask.BeepOnError = True
        Me.SpinEditA0105.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0105.Properties.MaxLength = 4
        Me.SpinEditA0105.Properties.MaxValue = New Decimal(New Integer() {400, 0, 0, 0})
        Me.SpinEditA0105.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0105.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0105.TabIndex = 193
        Me.SpinEditA0105.Tag = "067011405"
        Me.SpinEditA0105.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0105.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0105.ToolTipTitle = "Condenser."
        '
        'PanelControl39
        '
        Me.PanelControl39.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl39.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl39.Appearance.Options.UseBackColor = True
        Me.PanelControl39.Appearance.Options.UseBorderColor = True
        Me.PanelControl39.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl39.Location = New System.Drawing.Point(272, 134)
        Me.PanelControl39.Name = "PanelControl39"
        Me.PanelControl39.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl39.TabIndex = 187
        '
        'SpinEditA0100
        '
        Me.SpinEditA0100.AllowDrop = True
        Me.SpinEditA0100.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0100.Location = New System.Drawing.Point(188, 124)
        Me.SpinEditA0100.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0100.Name = "SpinEditA0100"
        Me.SpinEditA0100.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0100.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0100.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0100.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0100.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0100.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0100.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0100.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0100.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0100.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem25.Text = " UP/DOWN Buttons"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem26.LeftIndent = 6
        ToolTipTitleItem26.Text = "Spin Settings"
        SuperToolTip23.Items.Add(ToolTipTitleItem25)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.Items.Add(ToolTipSeparatorItem23)
        SuperToolTip23.Items.Add(ToolTipTitleItem26)
        Me.SpinEditA0100.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions20, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject20, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip23)})
        Me.SpinEditA0100.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0100.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0100.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0100.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0100.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0100.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0100.Properties.Mask.BeepOnError = True
        Me.SpinEditA0100.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0100.Properties.MaxLength = 4
        Me.SpinEditA0100.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0100.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0100.TabIndex = 190
        Me.SpinEditA0100.Tag = "066011355"
        Me.SpinEditA0100.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0100.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0100.ToolTipTitle = "Condenser."
        '
        'SpinEditA0115
        '
        Me.SpinEditA0115.AllowDrop = True
        Me.SpinEditA0115.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0115.Location = New System.Drawing.Point(544, 164)
        Me.SpinEditA0115.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0115.Name = "SpinEditA0115"
        Me.SpinEditA0115.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0115.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0115.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0115.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0115.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0115.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0115.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0115.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0115.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0115.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem27.Text = " UP/DOWN Buttons"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem28.LeftIndent = 6
        ToolTipTitleItem28.Text = "Spin Settings"
        SuperToolTip24.Items.Add(ToolTipTitleItem27)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.Items.Add(ToolTipSeparatorItem24)
        SuperToolTip24.Items.Add(ToolTipTitleItem28)
        Me.SpinEditA0115.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions21, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip24)})
        Me.SpinEditA0115.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0115.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0115.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0115.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0115.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0115.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0115.Properties.Mask.BeepOnError = True
        Me.SpinEditA0115.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0115.Properties.MaxLength = 4
        Me.SpinEditA0115.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0115.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0115.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0115.TabIndex = 192
        Me.SpinEditA0115.Tag = "089011505"
        Me.SpinEditA0115.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0115.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0115.ToolTipTitle = "Condenser."
        '
        'SpinEditA0110
        '
        Me.SpinEditA0110.AllowDrop = True
        Me.SpinEditA0110.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0110.Location = New System.Drawing.Point(544, 84)
        Me.SpinEditA0110.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0110.Name = "SpinEditA0110"
        Me.SpinEditA0110.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0110.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0110.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0110.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0110.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0110.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0110.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0110.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0110.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0110.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem29.Text = " UP/DOWN Buttons"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem30.LeftIndent = 6
        ToolTipTitleItem30.Text = "Spin Settings"
        SuperToolTip25.Items.Add(ToolTipTitleItem29)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.Items.Add(ToolTipSeparatorItem25)
        SuperToolTip25.Items.Add(ToolTipTitleItem30)
        Me.SpinEditA0110.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions22, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject22, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip25)})
        Me.SpinEditA0110.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0110.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0110.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0110.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0110.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0110.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0110.Properties.Mask.BeepOnError = True
        Me.SpinEditA0110.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0110.Properties.MaxLength = 4
        Me.SpinEditA0110.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0110.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0110.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0110.TabIndex = 191
        Me.SpinEditA0110.Tag = "088011455"
        Me.SpinEditA0110.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0110.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0110.ToolTipTitle = "Condenser."
        '
        'XtraTabPage27
        '
        Me.XtraTabPage27.Controls.Add(Me.GroupControl36)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl126)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl155)
        Me.XtraTabPage27.Controls.Add(Me.PanelControl42)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl171)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl187)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl203)
        Me.XtraTabPage27.Controls.Add(Me.GroupControl37)
        Me.XtraTabPage27.Controls.Add(Me.LabelControl218)
        Me.XtraTabPage27.Controls.Add(Me.GroupControl38)
        Me.XtraTabPage27.Controls.Add(Me.PanelControl43)
        Me.XtraTabPage27.Controls.Add(Me.PanelControl44)
        Me.XtraTabPage27.Controls.Add(Me.SpinEditA0106)
        Me.XtraTabPage27.Controls.Add(Me.PanelControl45)
        Me.XtraTabPage27.Controls.Add(Me.SpinEditA0101)
        Me.XtraTabPage27.Controls.Add(Me.SpinEditA0116)
        Me.XtraTabPage27.Controls.Add(Me.SpinEditA0111)
        Me.XtraTabPage27.Name = "XtraTabPage27"
        Me.XtraTabPage27.Size = New System.Drawing.Size(1002, 345)
        Me.XtraTabPage27.Text = "Bank 2 Condensers"
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl36.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl36.Controls.Add(Me.TextEdit8)
        Me.GroupControl36.Controls.Add(Me.SimpleButton9)
        Me.GroupControl36.Location = New System.Drawing.Point(7, 264)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl36.TabIndex = 201
        Me.GroupControl36.Text = "Condenser Turn ON Order (Bank 2)"
        '
        'TextEdit8
        '
        Me.TextEdit8.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Properties.UseReadOnlyAppearance = False
        Me.TextEdit8.Size = New System.Drawing.Size(832, 20)
        Me.TextEdit8.TabIndex = 164
        Me.TextEdit8.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box."
        Me.TextEdit8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit8.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton9.TabIndex = 163
        Me.SimpleButton9.Text = "Set Order"
        Me.SimpleButton9.ToolTip = resources.GetString("SimpleButton9.ToolTip")
        Me.SimpleButton9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton9.ToolTipTitle = "Compressor Turn on Order."
        '
        'LabelControl126
        '
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Location = New System.Drawing.Point(440, 188)
        Me.LabelControl126.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl126.TabIndex = 216
        Me.LabelControl126.Text = "100 KPA"
        '
        'LabelControl155
        '
        Me.LabelControl155.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.Appearance.Options.UseFont = True
        Me.LabelControl155.Location = New System.Drawing.Point(640, 168)
        Me.LabelControl155.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl155.Name = "LabelControl155"
        Me.LabelControl155.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl155.TabIndex = 215
        Me.LabelControl155.Text = "Unload (SEC)"
        '
        'PanelControl42
        '
        Me.PanelControl42.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl42.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl42.Appearance.Options.UseBackColor = True
        Me.PanelControl42.Appearance.Options.UseBorderColor = True
        Me.PanelControl42.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl42.Location = New System.Drawing.Point(384, 174)
        Me.PanelControl42.Name = "PanelControl42"
        Me.PanelControl42.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl42.TabIndex = 207
        '
        'LabelControl171
        '
        Me.LabelControl171.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl171.Appearance.Options.UseFont = True
        Me.LabelControl171.Location = New System.Drawing.Point(536, 128)
        Me.LabelControl171.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl171.Name = "LabelControl171"
        Me.LabelControl171.Size = New System.Drawing.Size(112, 17)
        Me.LabelControl171.TabIndex = 214
        Me.LabelControl171.Text = "Differential (KPA)"
        '
        'LabelControl187
        '
        Me.LabelControl187.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl187.Appearance.Options.UseFont = True
        Me.LabelControl187.Location = New System.Drawing.Point(440, 68)
        Me.LabelControl187.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl187.Name = "LabelControl187"
        Me.LabelControl187.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl187.TabIndex = 217
        Me.LabelControl187.Text = "100 KPA"
        '
        'LabelControl203
        '
        Me.LabelControl203.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.Appearance.Options.UseFont = True
        Me.LabelControl203.Location = New System.Drawing.Point(640, 88)
        Me.LabelControl203.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl203.Name = "LabelControl203"
        Me.LabelControl203.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl203.TabIndex = 213
        Me.LabelControl203.Text = "Load (SEC)"
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl37.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl37.Controls.Add(Me.LabelControlA12)
        Me.GroupControl37.Controls.Add(Me.SpinEditA0121)
        Me.GroupControl37.Location = New System.Drawing.Point(744, 24)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(248, 88)
        Me.GroupControl37.TabIndex = 202
        Me.GroupControl37.Text = "Condensers in Bank 2"
        '
        'LabelControlA12
        '
        Me.LabelControlA12.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA12.Appearance.Options.UseFont = True
        Me.LabelControlA12.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA12.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA12.Name = "LabelControlA12"
        Me.LabelControlA12.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA12.TabIndex = 164
        Me.LabelControlA12.Text = "1 to 2"
        '
        'SpinEditA0121
        '
        Me.SpinEditA0121.AllowDrop = True
        Me.SpinEditA0121.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0121.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0121.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0121.Name = "SpinEditA0121"
        Me.SpinEditA0121.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0121.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0121.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0121.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0121.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0121.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0121.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0121.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0121.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0121.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem31.Text = " UP/DOWN Buttons"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem32.LeftIndent = 6
        ToolTipTitleItem32.Text = "Spin Settings"
        SuperToolTip26.Items.Add(ToolTipTitleItem31)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.Items.Add(ToolTipSeparatorItem26)
        SuperToolTip26.Items.Add(ToolTipTitleItem32)
        Me.SpinEditA0121.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions23, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject23, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip26)})
        Me.SpinEditA0121.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0121.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0121.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0121.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0121.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0121.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0121.Properties.Mask.BeepOnError = True
        Me.SpinEditA0121.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0121.Properties.MaxLength = 4
        Me.SpinEditA0121.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.SpinEditA0121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0121.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0121.TabIndex = 153
        Me.SpinEditA0121.Tag = "025101615"
        Me.SpinEditA0121.ToolTip = "Sets the number of condensers in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser numbers that will be in this bank."
        Me.SpinEditA0121.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0121.ToolTipTitle = "Condenser."
        '
        'LabelControl218
        '
        Me.LabelControl218.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl218.Appearance.Options.UseFont = True
        Me.LabelControl218.Location = New System.Drawing.Point(40, 128)
        Me.LabelControl218.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl218.Name = "LabelControl218"
        Me.LabelControl218.Size = New System.Drawing.Size(135, 17)
        Me.LabelControl218.TabIndex = 212
        Me.LabelControl218.Text = "Condenser Set Point"
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl38.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl38.Controls.Add(Me.LabelControl219)
        Me.GroupControl38.Controls.Add(Me.ComboBoxEditA0032)
        Me.GroupControl38.Controls.Add(Me.LabelControl220)
        Me.GroupControl38.Controls.Add(Me.SpinEditA0126)
        Me.GroupControl38.Location = New System.Drawing.Point(744, 128)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(248, 120)
        Me.GroupControl38.TabIndex = 203
        Me.GroupControl38.Text = "Automatic Reset High Level Alarm"
        '
        'LabelControl219
        '
        Me.LabelControl219.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl219.Appearance.Options.UseFont = True
        Me.LabelControl219.Location = New System.Drawing.Point(112, 43)
        Me.LabelControl219.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl219.Name = "LabelControl219"
        Me.LabelControl219.Size = New System.Drawing.Size(123, 17)
        Me.LabelControl219.TabIndex = 166
        Me.LabelControl219.Text = "Automatic / Manual"
        '
        'ComboBoxEditA0032
        '
        Me.ComboBoxEditA0032.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0032.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0032.Name = "ComboBoxEditA0032"
        Me.ComboBoxEditA0032.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0032.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0032.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0032.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0032.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0032.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0032.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0032.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0032.Properties.Items.AddRange(New Object() {"Manual", "Automatic"})
        Me.ComboBoxEditA0032.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0032.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0032.TabIndex = 165
        Me.ComboBoxEditA0032.Tag = "107101975"
        Me.ComboBoxEditA0032.ToolTip = "Sets wether the high level alrm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be automaticly reset or not."
        Me.ComboBoxEditA0032.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0032.ToolTipTitle = "Condenser."
        '
        'LabelControl220
        '
        Me.LabelControl220.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl220.Appearance.Options.UseFont = True
        Me.LabelControl220.Location = New System.Drawing.Point(112, 84)
        Me.LabelControl220.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl220.Name = "LabelControl220"
        Me.LabelControl220.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl220.TabIndex = 164
        Me.LabelControl220.Text = "Auto Reset (Min)"
        '
        'SpinEditA0126
        '
        Me.SpinEditA0126.AllowDrop = True
        Me.SpinEditA0126.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0126.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0126.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0126.Name = "SpinEditA0126"
        Me.SpinEditA0126.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0126.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0126.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0126.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0126.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0126.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0126.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0126.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0126.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0126.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem33.Text = " UP/DOWN Buttons"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem34.LeftIndent = 6
        ToolTipTitleItem34.Text = "Spin Settings"
        SuperToolTip27.Items.Add(ToolTipTitleItem33)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.Items.Add(ToolTipSeparatorItem27)
        SuperToolTip27.Items.Add(ToolTipTitleItem34)
        Me.SpinEditA0126.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject24, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip27)})
        Me.SpinEditA0126.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0126.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0126.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub

End Class
