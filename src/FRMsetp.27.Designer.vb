Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim EditorButtonImageOptions59 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject59 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem117 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem116 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem116 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem118 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions60 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject60 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem119 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem117 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem117 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem120 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions61 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject61 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem121 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem118 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem118 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem122 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions62 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject62 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem123 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem119 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem119 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem124 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions63 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject63 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem125 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem120 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem120 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem126 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions64 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject64 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem127 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem121 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem121 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem128 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions65 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject65 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem129 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem122 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem122 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem130 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0109.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0109.Properties.Mask.BeepOnError = True
        Me.SpinEditA0109.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0109.Properties.MaxLength = 4
        Me.SpinEditA0109.Properties.MaxValue = New Decimal(New Integer() {400, 0, 0, 0})
        Me.SpinEditA0109.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0109.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0109.TabIndex = 211
        Me.SpinEditA0109.Tag = "067411445"
        Me.SpinEditA0109.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0109.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0109.ToolTipTitle = "Condenser."
        '
        'PanelControl60
        '
        Me.PanelControl60.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl60.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl60.Appearance.Options.UseBackColor = True
        Me.PanelControl60.Appearance.Options.UseBorderColor = True
        Me.PanelControl60.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PanelControl60.Location = New System.Drawing.Point(272, 134)
        Me.PanelControl60.Name = "PanelControl60"
        Me.PanelControl60.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl60.TabIndex = 205
        '
        'SpinEditA0104
        '
        Me.SpinEditA0104.AllowDrop = True
        Me.SpinEditA0104.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0104.Location = New System.Drawing.Point(188, 124)
        Me.SpinEditA0104.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0104.Name = "SpinEditA0104"
        Me.SpinEditA0104.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0104.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0104.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0104.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0104.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0104.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0104.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0104.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0104.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0104.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem117.Text = " UP/DOWN Buttons"
        ToolTipItem116.LeftIndent = 6
        ToolTipItem116.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem118.LeftIndent = 6
        ToolTipTitleItem118.Text = "Spin Settings"
        SuperToolTip59.Items.Add(ToolTipTitleItem117)
        SuperToolTip59.Items.Add(ToolTipItem116)
        SuperToolTip59.Items.Add(ToolTipSeparatorItem116)
        SuperToolTip59.Items.Add(ToolTipTitleItem118)
        Me.SpinEditA0104.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions59, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject59, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip59)})
        Me.SpinEditA0104.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0104.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0104.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0104.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0104.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0104.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0104.Properties.Mask.BeepOnError = True
        Me.SpinEditA0104.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0104.Properties.MaxLength = 4
        Me.SpinEditA0104.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0104.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0104.TabIndex = 208
        Me.SpinEditA0104.Tag = "066411395"
        Me.SpinEditA0104.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0104.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0104.ToolTipTitle = "Condenser."
        '
        'SpinEditA0119
        '
        Me.SpinEditA0119.AllowDrop = True
        Me.SpinEditA0119.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0119.Location = New System.Drawing.Point(544, 164)
        Me.SpinEditA0119.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0119.Name = "SpinEditA0119"
        Me.SpinEditA0119.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0119.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0119.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0119.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0119.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0119.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0119.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0119.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0119.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0119.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem119.Text = " UP/DOWN Buttons"
        ToolTipItem117.LeftIndent = 6
        ToolTipItem117.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem120.LeftIndent = 6
        ToolTipTitleItem120.Text = "Spin Settings"
        SuperToolTip60.Items.Add(ToolTipTitleItem119)
        SuperToolTip60.Items.Add(ToolTipItem117)
        SuperToolTip60.Items.Add(ToolTipSeparatorItem117)
        SuperToolTip60.Items.Add(ToolTipTitleItem120)
        Me.SpinEditA0119.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions60, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject60, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip60)})
        Me.SpinEditA0119.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0119.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0119.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0119.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0119.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0119.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0119.Properties.Mask.BeepOnError = True
        Me.SpinEditA0119.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0119.Properties.MaxLength = 4
        Me.SpinEditA0119.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0119.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0119.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0119.TabIndex = 210
        Me.SpinEditA0119.Tag = "089411545"
        Me.SpinEditA0119.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0119.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0119.ToolTipTitle = "Condenser."
        '
        'SpinEditA0114
        '
        Me.SpinEditA0114.AllowDrop = True
        Me.SpinEditA0114.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0114.Location = New System.Drawing.Point(544, 84)
        Me.SpinEditA0114.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0114.Name = "SpinEditA0114"
        Me.SpinEditA0114.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0114.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0114.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0114.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0114.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0114.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0114.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0114.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0114.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0114.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem121.Text = " UP/DOWN Buttons"
        ToolTipItem118.LeftIndent = 6
        ToolTipItem118.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem122.LeftIndent = 6
        ToolTipTitleItem122.Text = "Spin Settings"
        SuperToolTip61.Items.Add(ToolTipTitleItem121)
        SuperToolTip61.Items.Add(ToolTipItem118)
        SuperToolTip61.Items.Add(ToolTipSeparatorItem118)
        SuperToolTip61.Items.Add(ToolTipTitleItem122)
        Me.SpinEditA0114.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions61, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject61, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip61)})
        Me.SpinEditA0114.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0114.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0114.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0114.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0114.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0114.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0114.Properties.Mask.BeepOnError = True
        Me.SpinEditA0114.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0114.Properties.MaxLength = 4
        Me.SpinEditA0114.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0114.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0114.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0114.TabIndex = 209
        Me.SpinEditA0114.Tag = "088411495"
        Me.SpinEditA0114.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0114.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0114.ToolTipTitle = "Condenser."
        '
        'GroupControl35
        '
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl35.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl35.Controls.Add(Me.LabelControl217)
        Me.GroupControl35.Controls.Add(Me.SpinEditA0133)
        Me.GroupControl35.Controls.Add(Me.LabelControl216)
        Me.GroupControl35.Controls.Add(Me.SpinEditA0131)
        Me.GroupControl35.Controls.Add(Me.LabelControl215)
        Me.GroupControl35.Controls.Add(Me.SpinEditA0132)
        Me.GroupControl35.Controls.Add(Me.LabelControl214)
        Me.GroupControl35.Controls.Add(Me.SpinEditA0130)
        Me.GroupControl35.Location = New System.Drawing.Point(632, 384)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(361, 136)
        Me.GroupControl35.TabIndex = 199
        Me.GroupControl35.Text = "Pressure Alarms"
        '
        'LabelControl217
        '
        Me.LabelControl217.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl217.Appearance.Options.UseFont = True
        Me.LabelControl217.Location = New System.Drawing.Point(272, 92)
        Me.LabelControl217.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl217.Name = "LabelControl217"
        Me.LabelControl217.Size = New System.Drawing.Size(68, 17)
        Me.LabelControl217.TabIndex = 170
        Me.LabelControl217.Text = "Low Delay"
        '
        'SpinEditA0133
        '
        Me.SpinEditA0133.AllowDrop = True
        Me.SpinEditA0133.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0133.Location = New System.Drawing.Point(192, 88)
        Me.SpinEditA0133.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0133.Name = "SpinEditA0133"
        Me.SpinEditA0133.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0133.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0133.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0133.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0133.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0133.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0133.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0133.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0133.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem123.Text = " UP/DOWN Buttons"
        ToolTipItem119.LeftIndent = 6
        ToolTipItem119.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem124.LeftIndent = 6
        ToolTipTitleItem124.Text = "Spin Settings"
        SuperToolTip62.Items.Add(ToolTipTitleItem123)
        SuperToolTip62.Items.Add(ToolTipItem119)
        SuperToolTip62.Items.Add(ToolTipSeparatorItem119)
        SuperToolTip62.Items.Add(ToolTipTitleItem124)
        Me.SpinEditA0133.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions62, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject62, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip62)})
        Me.SpinEditA0133.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0133.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0133.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0133.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0133.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0133.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0133.Properties.Mask.BeepOnError = True
        Me.SpinEditA0133.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0133.Properties.MaxLength = 4
        Me.SpinEditA0133.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0133.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0133.TabIndex = 169
        Me.SpinEditA0133.Tag = "016002051"
        Me.SpinEditA0133.ToolTip = "Sets the high/low pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alarms and the delays."
        Me.SpinEditA0133.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0133.ToolTipTitle = "Pressures"
        '
        'LabelControl216
        '
        Me.LabelControl216.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl216.Appearance.Options.UseFont = True
        Me.LabelControl216.Location = New System.Drawing.Point(272, 44)
        Me.LabelControl216.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl216.Name = "LabelControl216"
        Me.LabelControl216.Size = New System.Drawing.Size(61, 17)
        Me.LabelControl216.TabIndex = 168
        Me.LabelControl216.Text = "Low KPA"
        '
        'SpinEditA0131
        '
        Me.SpinEditA0131.AllowDrop = True
        Me.SpinEditA0131.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0131.Location = New System.Drawing.Point(192, 40)
        Me.SpinEditA0131.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0131.Name = "SpinEditA0131"
        Me.SpinEditA0131.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0131.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0131.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0131.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0131.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0131.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0131.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0131.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0131.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0131.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem125.Text = " UP/DOWN Buttons"
        ToolTipItem120.LeftIndent = 6
        ToolTipItem120.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem126.LeftIndent = 6
        ToolTipTitleItem126.Text = "Spin Settings"
        SuperToolTip63.Items.Add(ToolTipTitleItem125)
        SuperToolTip63.Items.Add(ToolTipItem120)
        SuperToolTip63.Items.Add(ToolTipSeparatorItem120)
        SuperToolTip63.Items.Add(ToolTipTitleItem126)
        Me.SpinEditA0131.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions63, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject63, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip63)})
        Me.SpinEditA0131.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0131.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0131.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0131.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0131.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0131.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0131.Properties.Mask.BeepOnError = True
        Me.SpinEditA0131.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0131.Properties.MaxLength = 4
        Me.SpinEditA0131.Properties.MaxValue = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.SpinEditA0131.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0131.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0131.TabIndex = 167
        Me.SpinEditA0131.Tag = "014012031"
        Me.SpinEditA0131.ToolTip = "Sets the high/low pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alarms and the delays."
        Me.SpinEditA0131.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0131.ToolTipTitle = "Pressures"
        '
        'LabelControl215
        '
        Me.LabelControl215.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl215.Appearance.Options.UseFont = True
        Me.LabelControl215.Location = New System.Drawing.Point(96, 92)
        Me.LabelControl215.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl215.Name = "LabelControl215"
        Me.LabelControl215.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl215.TabIndex = 166
        Me.LabelControl215.Text = "High Delay"
        '
        'SpinEditA0132
        '
        Me.SpinEditA0132.AllowDrop = True
        Me.SpinEditA0132.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0132.Location = New System.Drawing.Point(16, 88)
        Me.SpinEditA0132.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0132.Name = "SpinEditA0132"
        Me.SpinEditA0132.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0132.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0132.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0132.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0132.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0132.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0132.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0132.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0132.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem127.Text = " UP/DOWN Buttons"
        ToolTipItem121.LeftIndent = 6
        ToolTipItem121.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem128.LeftIndent = 6
        ToolTipTitleItem128.Text = "Spin Settings"
        SuperToolTip64.Items.Add(ToolTipTitleItem127)
        SuperToolTip64.Items.Add(ToolTipItem121)
        SuperToolTip64.Items.Add(ToolTipSeparatorItem121)
        SuperToolTip64.Items.Add(ToolTipTitleItem128)
        Me.SpinEditA0132.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions64, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject64, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip64)})
        Me.SpinEditA0132.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0132.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0132.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0132.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0132.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0132.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0132.Properties.Mask.BeepOnError = True
        Me.SpinEditA0132.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0132.Properties.MaxLength = 4
        Me.SpinEditA0132.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0132.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0132.TabIndex = 165
        Me.SpinEditA0132.Tag = "015002041"
        Me.SpinEditA0132.ToolTip = "Sets the high/low pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alarms and the delays."
        Me.SpinEditA0132.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0132.ToolTipTitle = "Pressures"
        '
        'LabelControl214
        '
        Me.LabelControl214.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl214.Appearance.Options.UseFont = True
        Me.LabelControl214.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl214.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl214.Name = "LabelControl214"
        Me.LabelControl214.Size = New System.Drawing.Size(63, 17)
        Me.LabelControl214.TabIndex = 164
        Me.LabelControl214.Text = "High KPA"
        '
        'SpinEditA0130
        '
        Me.SpinEditA0130.AllowDrop = True
        Me.SpinEditA0130.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0130.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0130.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0130.Name = "SpinEditA0130"
        Me.SpinEditA0130.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0130.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0130.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0130.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0130.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0130.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0130.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0130.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0130.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0130.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem129.Text = " UP/DOWN Buttons"
        ToolTipItem122.LeftIndent = 6
        ToolTipItem122.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem130.LeftIndent = 6
        ToolTipTitleItem130.Text = "Spin Settings"
        SuperToolTip65.Items.Add(ToolTipTitleItem129)
        SuperToolTip65.Items.Add(ToolTipItem122)
        SuperToolTip65.Items.Add(ToolTipSeparatorItem122)
        SuperToolTip65.Items.Add(ToolTipTitleItem130)
        Me.SpinEditA0130.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions65, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject65, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip65)})
        Me.SpinEditA0130.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0130.Properties.DisplayFormat.FormatString = "###0"
        Me.SpinEditA0130.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0130.Properties.EditFormat.FormatString = "###0"
        Me.SpinEditA0130.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0130.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0130.Properties.Mask.BeepOnError = True
        Me.SpinEditA0130.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0130.Properties.MaxLength = 4
        Me.SpinEditA0130.Properties.MaxValue = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.SpinEditA0130.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0130.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0130.TabIndex = 153
        Me.SpinEditA0130.Tag = "013012021"
        Me.SpinEditA0130.ToolTip = "Sets the high/low pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alarms and the delays."
        Me.SpinEditA0130.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0130.ToolTipTitle = "Pressures"
        '
        'LabelControl213
        '
        Me.LabelControl213.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl213.Appearance.Options.UseFont = True
        Me.LabelControl213.Location = New System.Drawing.Point(480, 443)
        Me.LabelControl213.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl213.Name = "LabelControl213"
        Me.LabelControl213.Size = New System.Drawing.Size(125, 17)
        Me.LabelControl213.TabIndex = 198
        Me.LabelControl213.Text = "Type of Condenser"
        '
        'ComboBoxEditA0036
        '
        Me.ComboBoxEditA0036.Location = New System.Drawing.Point(352, 440)
        Me.ComboBoxEditA0036.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0036.Name = "ComboBoxEditA0036"
        Me.ComboBoxEditA0036.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0036.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0036.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0036.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0036.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0036.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0036.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0036.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0036.Properties.Items.AddRange(New Object() {"1 Stage", "2 Stage", "3 Stage", "4 Stage", "Variable"})
        Me.ComboBoxEditA0036.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0036.Size = New System.Drawing.Size(120, 22)
        Me.ComboBoxEditA0036.TabIndex = 164
        Me.ComboBoxEditA0036.Tag = "091001691"
        Me.ComboBoxEditA0036.ToolTip = "Select the type of condenser for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser number selected."
        Me.ComboBoxEditA0036.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0036.ToolTipTitle = "Condenser."
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(24, 392)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(192, 24)
        Me.SimpleButton7.TabIndex = 163
        Me.SimpleButton7.Text = "Update Order to TempScan"
        Me.SimpleButton7.ToolTip = "Press this button to update the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser turn on order to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Tempsacn."
        Me.SimpleButton7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton7.ToolTipTitle = "Update to TempScan."
        '
        'CheckEditA0040
        '
        Me.CheckEditA0040.Location = New System.Drawing.Point(24, 441)
        Me.CheckEditA0040.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0040.Name = "CheckEditA0040"
        Me.CheckEditA0040.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0040.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0040.Properties.Caption = "High / Low Level Alarms ON (digital inputs only)"
        Me.CheckEditA0040.Size = New System.Drawing.Size(308, 20)
        Me.CheckEditA0040.TabIndex = 154
        Me.CheckEditA0040.Tag = "201"
        Me.CheckEditA0040.ToolTip = "Left click to allow editing the channel name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and select channels to be connected or not.."
        Me.CheckEditA0040.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0040.ToolTipTitle = "Search"
        '
        'PanelSetpA32
        '
        Me.PanelSetpA32.Controls.Add(Me.PanelA003)
        Me.PanelSetpA32.Controls.Add(Me.PanelA002)
        Me.PanelSetpA32.Controls.Add(Me.PanelA001)
        Me.PanelSetpA32.Controls.Add(Me.PanelA004)
        Me.PanelSetpA32.Controls.Add(Me.Text1)
        Me.PanelSetpA32.Controls.Add(Me.TextInA)
        Me.PanelSetpA32.Controls.Add(Me.PanelA005)
        Me.PanelSetpA32.Controls.Add(Me.GroupControl2)
        Me.PanelSetpA32.Location = New System.Drawing.Point(0, 0)
        Me.PanelSetpA32.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelSetpA32.Name = "PanelSetpA32"
        Me.PanelSetpA32.Size = New System.Drawing.Size(4012, 1168)
        Me.PanelSetpA32.TabIndex = 0
        '
        'FRMsetp
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2564, 1444)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelSetpA32)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRMsetp"
        Me.Text = "FRMsetp"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.SetpChanSelTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckAllowA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckSetpSearchA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSelectA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelA001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelA001.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.PopupContainerControl1.PerformLayout()
        CType(Me.PanelControlA0003, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlA0003.ResumeLayout(False)
        Me.PanelControlA0003.PerformLayout()
        CType(Me.Text2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControlA0002, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlA0002.ResumeLayout(False)
        Me.PanelControlA0002.PerformLayout()
        CType(Me.PanelControlA0001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlA0001.ResumeLayout(False)
        Me.PanelControlA0001.PerformLayout()
        CType(Me.SpinEditA0011.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
