Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions42 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem156 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem136 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem28 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem157 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions43 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem158 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem137 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem29 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem159 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions44 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem160 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem138 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem30 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem161 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions45 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem162 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem139 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem31 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem163 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions46 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem164 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem140 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem32 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem165 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions47 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem166 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem141 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem33 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem167 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'SpinEditA0108
        '
        Me.SpinEditA0108.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem26.LeftIndent = 6
        ToolTipTitleItem26.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem26)
        Me.SpinEditA0108.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        Me.SpinEditA0108.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0108.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0108.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0108.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0108.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0108.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0108.Properties.Mask.BeepOnError = True
        Me.SpinEditA0108.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0108.Properties.MaxLength = 4
        Me.SpinEditA0108.Properties.MaxValue = New Decimal(New Integer() {400, 0, 0, 0})
        Me.SpinEditA0108.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0108.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0108.TabIndex = 211
        Me.SpinEditA0108.Tag = "067311435"
        Me.SpinEditA0108.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0108.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0108.ToolTipTitle = "Condenser."
        '
        'PanelControl55
        '
        Me.PanelControl55.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl55.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl55.Appearance.Options.UseBackColor = True
        Me.PanelControl55.Appearance.Options.UseBorderColor = True
        Me.PanelControl55.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl55.Location = New System.Drawing.Point(272, 134)
        Me.PanelControl55.Name = "PanelControl55"
        Me.PanelControl55.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl55.TabIndex = 205
        '
        'SpinEditA0103
        '
        Me.SpinEditA0103.AllowDrop = True
        Me.SpinEditA0103.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0103.Location = New System.Drawing.Point(188, 124)
        Me.SpinEditA0103.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0103.Name = "SpinEditA0103"
        Me.SpinEditA0103.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0103.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0103.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0103.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0103.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0103.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0103.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0103.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0103.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0103.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem156.Text = " UP/DOWN Buttons"
        ToolTipItem136.LeftIndent = 6
        ToolTipItem136.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem157.LeftIndent = 6
        ToolTipTitleItem157.Text = "Spin Settings"
        SuperToolTip42.Items.Add(ToolTipTitleItem156)
        SuperToolTip42.Items.Add(ToolTipItem136)
        SuperToolTip42.Items.Add(ToolTipSeparatorItem28)
        SuperToolTip42.Items.Add(ToolTipTitleItem157)
        Me.SpinEditA0103.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions42, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject42, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip42)})
        Me.SpinEditA0103.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0103.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0103.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0103.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0103.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0103.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0103.Properties.Mask.BeepOnError = True
        Me.SpinEditA0103.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0103.Properties.MaxLength = 4
        Me.SpinEditA0103.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0103.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0103.TabIndex = 208
        Me.SpinEditA0103.Tag = "066311385"
        Me.SpinEditA0103.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0103.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0103.ToolTipTitle = "Condenser."
        '
        'SpinEditA0118
        '
        Me.SpinEditA0118.AllowDrop = True
        Me.SpinEditA0118.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0118.Location = New System.Drawing.Point(544, 164)
        Me.SpinEditA0118.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0118.Name = "SpinEditA0118"
        Me.SpinEditA0118.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0118.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0118.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0118.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0118.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0118.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0118.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0118.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0118.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0118.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem158.Text = " UP/DOWN Buttons"
        ToolTipItem137.LeftIndent = 6
        ToolTipItem137.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem159.LeftIndent = 6
        ToolTipTitleItem159.Text = "Spin Settings"
        SuperToolTip43.Items.Add(ToolTipTitleItem158)
        SuperToolTip43.Items.Add(ToolTipItem137)
        SuperToolTip43.Items.Add(ToolTipSeparatorItem29)
        SuperToolTip43.Items.Add(ToolTipTitleItem159)
        Me.SpinEditA0118.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions43, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject43, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip43)})
        Me.SpinEditA0118.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0118.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0118.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0118.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0118.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0118.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0118.Properties.Mask.BeepOnError = True
        Me.SpinEditA0118.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0118.Properties.MaxLength = 4
        Me.SpinEditA0118.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0118.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0118.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0118.TabIndex = 210
        Me.SpinEditA0118.Tag = "089311535"
        Me.SpinEditA0118.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0118.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0118.ToolTipTitle = "Condenser."
        '
        'SpinEditA0113
        '
        Me.SpinEditA0113.AllowDrop = True
        Me.SpinEditA0113.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0113.Location = New System.Drawing.Point(544, 84)
        Me.SpinEditA0113.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0113.Name = "SpinEditA0113"
        Me.SpinEditA0113.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0113.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0113.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0113.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0113.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0113.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0113.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0113.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0113.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0113.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem160.Text = " UP/DOWN Buttons"
        ToolTipItem138.LeftIndent = 6
        ToolTipItem138.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem161.LeftIndent = 6
        ToolTipTitleItem161.Text = "Spin Settings"
        SuperToolTip44.Items.Add(ToolTipTitleItem160)
        SuperToolTip44.Items.Add(ToolTipItem138)
        SuperToolTip44.Items.Add(ToolTipSeparatorItem30)
        SuperToolTip44.Items.Add(ToolTipTitleItem161)
        Me.SpinEditA0113.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions44, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject44, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip44)})
        Me.SpinEditA0113.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0113.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0113.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0113.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0113.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0113.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0113.Properties.Mask.BeepOnError = True
        Me.SpinEditA0113.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0113.Properties.MaxLength = 4
        Me.SpinEditA0113.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0113.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0113.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0113.TabIndex = 209
        Me.SpinEditA0113.Tag = "088311485"
        Me.SpinEditA0113.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        Me.SpinEditA0113.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0113.ToolTipTitle = "Condenser."
        '
        'XtraTabPage26
        '
        Me.XtraTabPage26.Controls.Add(Me.GroupControl45)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl239)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl240)
        Me.XtraTabPage26.Controls.Add(Me.PanelControl57)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl241)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl242)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl243)
        Me.XtraTabPage26.Controls.Add(Me.GroupControl46)
        Me.XtraTabPage26.Controls.Add(Me.LabelControl245)
        Me.XtraTabPage26.Controls.Add(Me.GroupControl47)
        Me.XtraTabPage26.Controls.Add(Me.PanelControl58)
        Me.XtraTabPage26.Controls.Add(Me.PanelControl59)
        Me.XtraTabPage26.Controls.Add(Me.SpinEditA0109)
        Me.XtraTabPage26.Controls.Add(Me.PanelControl60)
        Me.XtraTabPage26.Controls.Add(Me.SpinEditA0104)
        Me.XtraTabPage26.Controls.Add(Me.SpinEditA0119)
        Me.XtraTabPage26.Controls.Add(Me.SpinEditA0114)
        Me.XtraTabPage26.Name = "XtraTabPage26"
        Me.XtraTabPage26.Size = New System.Drawing.Size(1002, 345)
        Me.XtraTabPage26.Text = "Bank 5 Condensers"
        '
        'GroupControl45
        '
        Me.GroupControl45.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl45.AppearanceCaption.Options.UseFont = True
        Me.GroupControl45.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl45.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl45.Controls.Add(Me.TextEdit11)
        Me.GroupControl45.Controls.Add(Me.SimpleButton12)
        Me.GroupControl45.Location = New System.Drawing.Point(7, 264)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl45.TabIndex = 201
        Me.GroupControl45.Text = "Condenser Turn ON Order (Bank 5)"
        '
        'TextEdit11
        '
        Me.TextEdit11.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Properties.UseReadOnlyAppearance = False
        Me.TextEdit11.Size = New System.Drawing.Size(832, 20)
        Me.TextEdit11.TabIndex = 164
        Me.TextEdit11.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this" & _
            " text box."
        Me.TextEdit11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit11.ToolTipTitle = "Condenser."
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton12.TabIndex = 163
        Me.SimpleButton12.Text = "Set Order"
        Me.SimpleButton12.ToolTip = resources.GetString("SimpleButton12.ToolTip")
        Me.SimpleButton12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton12.ToolTipTitle = "Compressor Turn on Order."
        '
        'LabelControl239
        '
        Me.LabelControl239.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl239.Appearance.Options.UseFont = True
        Me.LabelControl239.Location = New System.Drawing.Point(440, 188)
        Me.LabelControl239.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl239.Name = "LabelControl239"
        Me.LabelControl239.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl239.TabIndex = 216
        Me.LabelControl239.Text = "100 KPA"
        '
        'LabelControl240
        '
        Me.LabelControl240.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl240.Appearance.Options.UseFont = True
        Me.LabelControl240.Location = New System.Drawing.Point(640, 168)
        Me.LabelControl240.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl240.Name = "LabelControl240"
        Me.LabelControl240.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl240.TabIndex = 215
        Me.LabelControl240.Text = "Unload (SEC)"
        '
        'PanelControl57
        '
        Me.PanelControl57.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl57.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl57.Appearance.Options.UseBackColor = True
        Me.PanelControl57.Appearance.Options.UseBorderColor = True
        Me.PanelControl57.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl57.Location = New System.Drawing.Point(384, 174)
        Me.PanelControl57.Name = "PanelControl57"
        Me.PanelControl57.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl57.TabIndex = 207
        '
        'LabelControl241
        '
        Me.LabelControl241.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl241.Appearance.Options.UseFont = True
        Me.LabelControl241.Location = New System.Drawing.Point(536, 128)
        Me.LabelControl241.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl241.Name = "LabelControl241"
        Me.LabelControl241.Size = New System.Drawing.Size(112, 17)
        Me.LabelControl241.TabIndex = 214
        Me.LabelControl241.Text = "Differential (KPA)"
        '
        'LabelControl242
        '
        Me.LabelControl242.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl242.Appearance.Options.UseFont = True
        Me.LabelControl242.Location = New System.Drawing.Point(440, 68)
        Me.LabelControl242.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl242.Name = "LabelControl242"
        Me.LabelControl242.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl242.TabIndex = 217
        Me.LabelControl242.Text = "100 KPA"
        '
        'LabelControl243
        '
        Me.LabelControl243.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl243.Appearance.Options.UseFont = True
        Me.LabelControl243.Location = New System.Drawing.Point(640, 88)
        Me.LabelControl243.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl243.Name = "LabelControl243"
        Me.LabelControl243.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl243.TabIndex = 213
        Me.LabelControl243.Text = "Load (SEC)"
        '
        'GroupControl46
        '
        Me.GroupControl46.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl46.AppearanceCaption.Options.UseFont = True
        Me.GroupControl46.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl46.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl46.Controls.Add(Me.LabelControlA15)
        Me.GroupControl46.Controls.Add(Me.SpinEditA0124)
        Me.GroupControl46.Location = New System.Drawing.Point(744, 24)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(248, 88)
        Me.GroupControl46.TabIndex = 202
        Me.GroupControl46.Text = "Condensers in Bank 5"
        '
        'LabelControlA15
        '
        Me.LabelControlA15.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA15.Appearance.Options.UseFont = True
        Me.LabelControlA15.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA15.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA15.Name = "LabelControlA15"
        Me.LabelControlA15.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA15.TabIndex = 164
        Me.LabelControlA15.Text = "1 to 2"
        '
        'SpinEditA0124
        '
        Me.SpinEditA0124.AllowDrop = True
        Me.SpinEditA0124.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0124.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0124.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0124.Name = "SpinEditA0124"
        Me.SpinEditA0124.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0124.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0124.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0124.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0124.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0124.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0124.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0124.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0124.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0124.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem162.Text = " UP/DOWN Buttons"
        ToolTipItem139.LeftIndent = 6
        ToolTipItem139.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem163.LeftIndent = 6
        ToolTipTitleItem163.Text = "Spin Settings"
        SuperToolTip45.Items.Add(ToolTipTitleItem162)
        SuperToolTip45.Items.Add(ToolTipItem139)
        SuperToolTip45.Items.Add(ToolTipSeparatorItem31)
        SuperToolTip45.Items.Add(ToolTipTitleItem163)
        Me.SpinEditA0124.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions45, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip45)})
        Me.SpinEditA0124.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0124.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0124.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0124.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0124.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0124.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0124.Properties.Mask.BeepOnError = True
        Me.SpinEditA0124.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0124.Properties.MaxLength = 4
        Me.SpinEditA0124.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.SpinEditA0124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0124.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0124.TabIndex = 153
        Me.SpinEditA0124.Tag = "025401645"
        Me.SpinEditA0124.ToolTip = "Sets the number of condensers in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser numbers that will be i" & _
            "n this bank."
        Me.SpinEditA0124.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0124.ToolTipTitle = "Condenser."
        '
        'LabelControl245
        '
        Me.LabelControl245.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl245.Appearance.Options.UseFont = True
        Me.LabelControl245.Location = New System.Drawing.Point(40, 128)
        Me.LabelControl245.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl245.Name = "LabelControl245"
        Me.LabelControl245.Size = New System.Drawing.Size(135, 17)
        Me.LabelControl245.TabIndex = 212
        Me.LabelControl245.Text = "Condenser Set Point"
        '
        'GroupControl47
        '
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl47.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl47.Controls.Add(Me.LabelControl246)
        Me.GroupControl47.Controls.Add(Me.ComboBoxEditA0035)
        Me.GroupControl47.Controls.Add(Me.LabelControl247)
        Me.GroupControl47.Controls.Add(Me.SpinEditA0129)
        Me.GroupControl47.Location = New System.Drawing.Point(744, 128)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(248, 120)
        Me.GroupControl47.TabIndex = 203
        Me.GroupControl47.Text = "Automatic Reset High Level Alarm"
        '
        'LabelControl246
        '
        Me.LabelControl246.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl246.Appearance.Options.UseFont = True
        Me.LabelControl246.Location = New System.Drawing.Point(112, 43)
        Me.LabelControl246.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl246.Name = "LabelControl246"
        Me.LabelControl246.Size = New System.Drawing.Size(123, 17)
        Me.LabelControl246.TabIndex = 166
        Me.LabelControl246.Text = "Automatic / Manual"
        '
        'ComboBoxEditA0035
        '
        Me.ComboBoxEditA0035.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0035.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0035.Name = "ComboBoxEditA0035"
        Me.ComboBoxEditA0035.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0035.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0035.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0035.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0035.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0035.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0035.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0035.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0035.Properties.Items.AddRange(New Object() {"Manual", "Automatic"})
        Me.ComboBoxEditA0035.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0035.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0035.TabIndex = 165
        Me.ComboBoxEditA0035.Tag = "107402005"
        Me.ComboBoxEditA0035.ToolTip = "Sets wether the high level alrm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be automaticly reset or not."
        Me.ComboBoxEditA0035.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0035.ToolTipTitle = "Condenser."
        '
        'LabelControl247
        '
        Me.LabelControl247.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl247.Appearance.Options.UseFont = True
        Me.LabelControl247.Location = New System.Drawing.Point(112, 84)
        Me.LabelControl247.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl247.Name = "LabelControl247"
        Me.LabelControl247.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl247.TabIndex = 164
        Me.LabelControl247.Text = "Auto Reset (Min)"
        '
        'SpinEditA0129
        '
        Me.SpinEditA0129.AllowDrop = True
        Me.SpinEditA0129.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0129.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0129.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0129.Name = "SpinEditA0129"
        Me.SpinEditA0129.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0129.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0129.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0129.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0129.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0129.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0129.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0129.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0129.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0129.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem164.Text = " UP/DOWN Buttons"
        ToolTipItem140.LeftIndent = 6
        ToolTipItem140.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem165.LeftIndent = 6
        ToolTipTitleItem165.Text = "Spin Settings"
        SuperToolTip46.Items.Add(ToolTipTitleItem164)
        SuperToolTip46.Items.Add(ToolTipItem140)
        SuperToolTip46.Items.Add(ToolTipSeparatorItem32)
        SuperToolTip46.Items.Add(ToolTipTitleItem165)
        Me.SpinEditA0129.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions46, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject46, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip46)})
        Me.SpinEditA0129.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0129.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0129.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0129.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0129.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0129.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0129.Properties.Mask.BeepOnError = True
        Me.SpinEditA0129.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0129.Properties.MaxLength = 4
        Me.SpinEditA0129.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0129.Size = New System.Drawing.Size(88, 24)
        Me.SpinEditA0129.TabIndex = 153
        Me.SpinEditA0129.Tag = "108401955"
        Me.SpinEditA0129.ToolTip = "Sets the automatic reset time in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minutes if the auto reset is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the high alrm cannot be reset" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after this time, the whole plant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including rooms will shu" & _
            "t down."
        Me.SpinEditA0129.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0129.ToolTipTitle = "Condenser."
        '
        'PanelControl58
        '
        Me.PanelControl58.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl58.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl58.Appearance.Options.UseBackColor = True
        Me.PanelControl58.Appearance.Options.UseBorderColor = True
        Me.PanelControl58.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl58.Location = New System.Drawing.Point(384, 94)
        Me.PanelControl58.Name = "PanelControl58"
        Me.PanelControl58.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl58.TabIndex = 206
        '
        'PanelControl59
        '
        Me.PanelControl59.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl59.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl59.Appearance.Options.UseBackColor = True
        Me.PanelControl59.Appearance.Options.UseBorderColor = True
        Me.PanelControl59.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl59.Location = New System.Drawing.Point(376, 28)
        Me.PanelControl59.Name = "PanelControl59"
        Me.PanelControl59.Size = New System.Drawing.Size(5, 208)
        Me.PanelControl59.TabIndex = 204
        '
        'SpinEditA0109
        '
        Me.SpinEditA0109.AllowDrop = True
        Me.SpinEditA0109.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0109.Location = New System.Drawing.Point(440, 124)
        Me.SpinEditA0109.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0109.Name = "SpinEditA0109"
        Me.SpinEditA0109.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0109.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0109.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0109.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0109.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0109.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0109.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0109.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0109.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0109.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem166.Text = " UP/DOWN Buttons"
        ToolTipItem141.LeftIndent = 6
        ToolTipItem141.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem167.LeftIndent = 6
        ToolTipTitleItem167.Text = "Spin Settings"
        SuperToolTip47.Items.Add(ToolTipTitleItem166)
        SuperToolTip47.Items.Add(ToolTipItem141)
        SuperToolTip47.Items.Add(ToolTipSeparatorItem33)
        SuperToolTip47.Items.Add(ToolTipTitleItem167)
        Me.SpinEditA0109.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinLeft, "", 14, True, True, False, EditorButtonImageOptions47, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject47, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip47)})
        Me.SpinEditA0109.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0109.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0109.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0109.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0109.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub

End Class
