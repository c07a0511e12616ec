Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem5 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem6 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        PanelControl49.Appearance.Options.UseBackColor = True
        PanelControl49.Appearance.Options.UseBorderColor = True
        PanelControl49.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl49.Location = New System.Drawing.Point(376, 28)
        PanelControl49.Name = "PanelControl49"
        PanelControl49.Size = New System.Drawing.Size(5, 208)
        PanelControl49.TabIndex = 204
        '
        'SpinEditA0107
        '
        SpinEditA0107.AllowDrop = True
        SpinEditA0107.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        SpinEditA0107.Location = New System.Drawing.Point(440, 124)
        SpinEditA0107.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0107.Name = "SpinEditA0107"
        SpinEditA0107.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0107.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0107.Properties.Appearance.Options.UseFont = True
        SpinEditA0107.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0107.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0107.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0107.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0107.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0107.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        SpinEditA0107.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        SpinEditA0107.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0107.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0107.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0107.Properties.EditFormat.FormatString = "##0"
        SpinEditA0107.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0107.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0107.Properties.Mask.BeepOnError = True
        SpinEditA0107.Properties.Mask.EditMask = "###0"
        SpinEditA0107.Properties.MaxLength = 4
        SpinEditA0107.Properties.MaxValue = New Decimal(New Integer() {400, 0, 0, 0})
        SpinEditA0107.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        SpinEditA0107.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0107.Size = New System.Drawing.Size(83, 24)
        SpinEditA0107.TabIndex = 211
        SpinEditA0107.Tag = "067211425"
        SpinEditA0107.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and " & _
    "unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        SpinEditA0107.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0107.ToolTipTitle = "Condenser."
        '
        'PanelControl50
        '
        PanelControl50.Appearance.BackColor = System.Drawing.Color.Lime
        PanelControl50.Appearance.BorderColor = System.Drawing.Color.Lime
        PanelControl50.Appearance.Options.UseBackColor = True
        PanelControl50.Appearance.Options.UseBorderColor = True
        PanelControl50.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl50.Location = New System.Drawing.Point(272, 134)
        PanelControl50.Name = "PanelControl50"
        PanelControl50.Size = New System.Drawing.Size(104, 5)
        PanelControl50.TabIndex = 205
        '
        'SpinEditA0102
        '
        SpinEditA0102.AllowDrop = True
        SpinEditA0102.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0102.Location = New System.Drawing.Point(188, 124)
        SpinEditA0102.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0102.Name = "SpinEditA0102"
        SpinEditA0102.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0102.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0102.Properties.Appearance.Options.UseFont = True
        SpinEditA0102.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0102.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0102.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0102.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0102.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0102.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem3.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        SpinEditA0102.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        SpinEditA0102.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0102.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0102.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0102.Properties.EditFormat.FormatString = "##0"
        SpinEditA0102.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0102.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0102.Properties.Mask.BeepOnError = True
        SpinEditA0102.Properties.Mask.EditMask = "###0"
        SpinEditA0102.Properties.MaxLength = 4
        SpinEditA0102.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        SpinEditA0102.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0102.Size = New System.Drawing.Size(83, 24)
        SpinEditA0102.TabIndex = 208
        SpinEditA0102.Tag = "066211375"
        SpinEditA0102.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and " & _
    "unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        SpinEditA0102.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0102.ToolTipTitle = "Condenser."
        '
        'SpinEditA0117
        '
        SpinEditA0117.AllowDrop = True
        SpinEditA0117.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0117.Location = New System.Drawing.Point(544, 164)
        SpinEditA0117.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0117.Name = "SpinEditA0117"
        SpinEditA0117.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0117.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0117.Properties.Appearance.Options.UseFont = True
        SpinEditA0117.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0117.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0117.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0117.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0117.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0117.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0117.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem5.Text = " UP/DOWN Buttons"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        SpinEditA0117.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        SpinEditA0117.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0117.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0117.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0117.Properties.EditFormat.FormatString = "##0"
        SpinEditA0117.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0117.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0117.Properties.Mask.BeepOnError = True
        SpinEditA0117.Properties.Mask.EditMask = "###0"
        SpinEditA0117.Properties.MaxLength = 4
        SpinEditA0117.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        SpinEditA0117.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0117.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0117.Size = New System.Drawing.Size(83, 24)
        SpinEditA0117.TabIndex = 210
        SpinEditA0117.Tag = "089211525"
        SpinEditA0117.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and " & _
    "unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        SpinEditA0117.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0117.ToolTipTitle = "Condenser."
        '
        'SpinEditA0112
        '
        SpinEditA0112.AllowDrop = True
        SpinEditA0112.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0112.Location = New System.Drawing.Point(544, 84)
        SpinEditA0112.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0112.Name = "SpinEditA0112"
        SpinEditA0112.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0112.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0112.Properties.Appearance.Options.UseFont = True
        SpinEditA0112.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0112.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0112.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0112.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0112.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0112.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem7.Text = " UP/DOWN Buttons"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        SpinEditA0112.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        SpinEditA0112.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0112.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0112.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0112.Properties.EditFormat.FormatString = "##0"
        SpinEditA0112.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0112.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0112.Properties.Mask.BeepOnError = True
        SpinEditA0112.Properties.Mask.EditMask = "###0"
        SpinEditA0112.Properties.MaxLength = 4
        SpinEditA0112.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        SpinEditA0112.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0112.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0112.Size = New System.Drawing.Size(83, 24)
        SpinEditA0112.TabIndex = 209
        SpinEditA0112.Tag = "088211475"
        SpinEditA0112.ToolTip = "Sets the set points and timeings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the loading and " & _
    "unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the condensers in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bank."
        SpinEditA0112.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0112.ToolTipTitle = "Condenser."
        '
        'XtraTabPage29
        '
        XtraTabPage29.Controls.Add(GroupControl42)
        XtraTabPage29.Controls.Add(LabelControl230)
        XtraTabPage29.Controls.Add(LabelControl231)
        XtraTabPage29.Controls.Add(PanelControl52)
        XtraTabPage29.Controls.Add(LabelControl232)
        XtraTabPage29.Controls.Add(LabelControl233)
        XtraTabPage29.Controls.Add(LabelControl234)
        XtraTabPage29.Controls.Add(GroupControl43)
        XtraTabPage29.Controls.Add(LabelControl236)
        XtraTabPage29.Controls.Add(GroupControl44)
        XtraTabPage29.Controls.Add(PanelControl53)
        XtraTabPage29.Controls.Add(PanelControl54)
        XtraTabPage29.Controls.Add(SpinEditA0108)
        XtraTabPage29.Controls.Add(PanelControl55)
        XtraTabPage29.Controls.Add(SpinEditA0103)
        XtraTabPage29.Controls.Add(SpinEditA0118)
        XtraTabPage29.Controls.Add(SpinEditA0113)
        XtraTabPage29.Name = "XtraTabPage29"
        XtraTabPage29.Size = New System.Drawing.Size(1002, 345)
        XtraTabPage29.Text = "Bank 4 Condensers"
        '
        'GroupControl42
        '
        GroupControl42.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl42.AppearanceCaption.Options.UseFont = True
        GroupControl42.AppearanceCaption.Options.UseTextOptions = True
        GroupControl42.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GroupControl42.Controls.Add(TextEdit10)
        GroupControl42.Controls.Add(SimpleButton11)
        GroupControl42.Location = New System.Drawing.Point(7, 264)
        GroupControl42.Name = "GroupControl42"
        GroupControl42.Size = New System.Drawing.Size(984, 72)
        GroupControl42.TabIndex = 201
        GroupControl42.Text = "Condenser Turn ON Order (Bank 4)"
        '
        'TextEdit10
        '
        TextEdit10.Location = New System.Drawing.Point(120, 36)
        TextEdit10.Name = "TextEdit10"
        TextEdit10.Properties.ReadOnly = True
        TextEdit10.Properties.UseReadOnlyAppearance = False
        TextEdit10.Size = New System.Drawing.Size(832, 20)
        TextEdit10.TabIndex = 164
        TextEdit10.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You" & _
    " cannot edit this text box."
        TextEdit10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        TextEdit10.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton11
        '
        SimpleButton11.Location = New System.Drawing.Point(16, 34)
        SimpleButton11.Name = "SimpleButton11"
        SimpleButton11.Size = New System.Drawing.Size(88, 24)
        SimpleButton11.TabIndex = 163
        SimpleButton11.Text = "Set Order"
        SimpleButton11.ToolTip = resources.GetString("SimpleButton11.ToolTip")
        SimpleButton11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SimpleButton11.ToolTipTitle = "Compressor Turn on Order."
        '
        'LabelControl230
        '
        LabelControl230.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl230.Appearance.Options.UseFont = True
        LabelControl230.Location = New System.Drawing.Point(440, 188)
        LabelControl230.Margin = New System.Windows.Forms.Padding(4)
        LabelControl230.Name = "LabelControl230"
        LabelControl230.Size = New System.Drawing.Size(58, 17)
        LabelControl230.TabIndex = 216
        LabelControl230.Text = "100 KPA"
        '
        'LabelControl231
        '
        LabelControl231.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl231.Appearance.Options.UseFont = True
        LabelControl231.Location = New System.Drawing.Point(640, 168)
        LabelControl231.Margin = New System.Windows.Forms.Padding(4)
        LabelControl231.Name = "LabelControl231"
        LabelControl231.Size = New System.Drawing.Size(90, 17)
        LabelControl231.TabIndex = 215
        LabelControl231.Text = "Unload (SEC)"
        '
        'PanelControl52
        '
        PanelControl52.Appearance.BackColor = System.Drawing.Color.Lime
        PanelControl52.Appearance.BorderColor = System.Drawing.Color.Lime
        PanelControl52.Appearance.Options.UseBackColor = True
        PanelControl52.Appearance.Options.UseBorderColor = True
        PanelControl52.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl52.Location = New System.Drawing.Point(384, 174)
        PanelControl52.Name = "PanelControl52"
        PanelControl52.Size = New System.Drawing.Size(160, 5)
        PanelControl52.TabIndex = 207
        '
        'LabelControl232
        '
        LabelControl232.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl232.Appearance.Options.UseFont = True
        LabelControl232.Location = New System.Drawing.Point(536, 128)
        LabelControl232.Margin = New System.Windows.Forms.Padding(4)
        LabelControl232.Name = "LabelControl232"
        LabelControl232.Size = New System.Drawing.Size(112, 17)
        LabelControl232.TabIndex = 214
        LabelControl232.Text = "Differential (KPA)"
        '
        'LabelControl233
        '
        LabelControl233.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl233.Appearance.Options.UseFont = True
        LabelControl233.Location = New System.Drawing.Point(440, 68)
        LabelControl233.Margin = New System.Windows.Forms.Padding(4)
        LabelControl233.Name = "LabelControl233"
        LabelControl233.Size = New System.Drawing.Size(58, 17)
        LabelControl233.TabIndex = 217
        LabelControl233.Text = "100 KPA"
        '
        'LabelControl234
        '
        LabelControl234.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl234.Appearance.Options.UseFont = True
        LabelControl234.Location = New System.Drawing.Point(640, 88)
        LabelControl234.Margin = New System.Windows.Forms.Padding(4)
        LabelControl234.Name = "LabelControl234"
        LabelControl234.Size = New System.Drawing.Size(77, 17)
        LabelControl234.TabIndex = 213
        LabelControl234.Text = "Load (SEC)"
        '
        'GroupControl43
        '
        GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl43.AppearanceCaption.Options.UseFont = True
        GroupControl43.AppearanceCaption.Options.UseTextOptions = True
        GroupControl43.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GroupControl43.Controls.Add(LabelControlA14)
        GroupControl43.Controls.Add(SpinEditA0123)
        GroupControl43.Location = New System.Drawing.Point(744, 24)
        GroupControl43.Name = "GroupControl43"
        GroupControl43.Size = New System.Drawing.Size(248, 88)
        GroupControl43.TabIndex = 202
        GroupControl43.Text = "Condensers in Bank 4"
        '
        'LabelControlA14
        '
        LabelControlA14.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControlA14.Appearance.Options.UseFont = True
        LabelControlA14.Location = New System.Drawing.Point(120, 44)
        LabelControlA14.Margin = New System.Windows.Forms.Padding(4)
        LabelControlA14.Name = "LabelControlA14"
        LabelControlA14.Size = New System.Drawing.Size(36, 17)
        LabelControlA14.TabIndex = 164
        LabelControlA14.Text = "1 to 2"
        '
        'SpinEditA0123
        '
        SpinEditA0123.AllowDrop = True
        SpinEditA0123.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0123.Location = New System.Drawing.Point(16, 40)
        SpinEditA0123.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0123.Name = "SpinEditA0123"
        SpinEditA0123.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0123.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0123.Properties.Appearance.Options.UseFont = True
        SpinEditA0123.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0123.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0123.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0123.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0123.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0123.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0123.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem9.Text = " UP/DOWN Buttons"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "Spin Settings"
        SuperToolTip5.Items.Add(ToolTipTitleItem9)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem10)
        SpinEditA0123.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip5)})
        SpinEditA0123.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0123.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0123.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0123.Properties.EditFormat.FormatString = "##0"
        SpinEditA0123.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0123.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0123.Properties.Mask.BeepOnError = True
        SpinEditA0123.Properties.Mask.EditMask = "###0"
        SpinEditA0123.Properties.MaxLength = 4
        SpinEditA0123.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        SpinEditA0123.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0123.Size = New System.Drawing.Size(72, 24)
        SpinEditA0123.TabIndex = 153
        SpinEditA0123.Tag = "025301635"
        SpinEditA0123.ToolTip = "Sets the number of condensers in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will ind" & _
    "icate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser numbers that will be in this bank."
        SpinEditA0123.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0123.ToolTipTitle = "Condenser."
        '
        'LabelControl236
        '
        LabelControl236.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl236.Appearance.Options.UseFont = True
        LabelControl236.Location = New System.Drawing.Point(40, 128)
        LabelControl236.Margin = New System.Windows.Forms.Padding(4)
        LabelControl236.Name = "LabelControl236"
        LabelControl236.Size = New System.Drawing.Size(135, 17)
        LabelControl236.TabIndex = 212
        LabelControl236.Text = "Condenser Set Point"
        '
        'GroupControl44
        '
        GroupControl44.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl44.AppearanceCaption.Options.UseFont = True
        GroupControl44.AppearanceCaption.Options.UseTextOptions = True
        GroupControl44.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GroupControl44.Controls.Add(LabelControl237)
        GroupControl44.Controls.Add(ComboBoxEditA0034)
        GroupControl44.Controls.Add(LabelControl238)
        GroupControl44.Controls.Add(SpinEditA0128)
        GroupControl44.Location = New System.Drawing.Point(744, 128)
        GroupControl44.Name = "GroupControl44"
        GroupControl44.Size = New System.Drawing.Size(248, 120)
        GroupControl44.TabIndex = 203
        GroupControl44.Text = "Automatic Reset High Level Alarm"
        '
        'LabelControl237
        '
        LabelControl237.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl237.Appearance.Options.UseFont = True
        LabelControl237.Location = New System.Drawing.Point(112, 43)
        LabelControl237.Margin = New System.Windows.Forms.Padding(4)
        LabelControl237.Name = "LabelControl237"
        LabelControl237.Size = New System.Drawing.Size(123, 17)
        LabelControl237.TabIndex = 166
        LabelControl237.Text = "Automatic / Manual"
        '
        'ComboBoxEditA0034
        '
        ComboBoxEditA0034.Location = New System.Drawing.Point(16, 40)
        ComboBoxEditA0034.Margin = New System.Windows.Forms.Padding(4)
        ComboBoxEditA0034.Name = "ComboBoxEditA0034"
        ComboBoxEditA0034.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxEditA0034.Properties.Appearance.Options.UseFont = True
        ComboBoxEditA0034.Properties.Appearance.Options.UseTextOptions = True
        ComboBoxEditA0034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        ComboBoxEditA0034.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxEditA0034.Properties.AppearanceDropDown.Options.UseFont = True
        ComboBoxEditA0034.Properties.AppearanceDropDown.Options.UseTextOptions = True
        ComboBoxEditA0034.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        ComboBoxEditA0034.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        ComboBoxEditA0034.Properties.Items.AddRange(New Object() {"Manual", "Automatic"})
        ComboBoxEditA0034.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        ComboBoxEditA0034.Size = New System.Drawing.Size(88, 22)
        ComboBoxEditA0034.TabIndex = 165
        ComboBoxEditA0034.Tag = "107301995"
        ComboBoxEditA0034.ToolTip = "Sets wether the high level alrm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be automaticly res" & _
    "et or not."
        ComboBoxEditA0034.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        ComboBoxEditA0034.ToolTipTitle = "Condenser."
        '
        'LabelControl238
        '
        LabelControl238.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl238.Appearance.Options.UseFont = True
        LabelControl238.Location = New System.Drawing.Point(112, 84)
        LabelControl238.Margin = New System.Windows.Forms.Padding(4)
        LabelControl238.Name = "LabelControl238"
        LabelControl238.Size = New System.Drawing.Size(108, 17)
        LabelControl238.TabIndex = 164
        LabelControl238.Text = "Auto Reset (Min)"
        '
        'SpinEditA0128
        '
        SpinEditA0128.AllowDrop = True
        SpinEditA0128.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditA0128.Location = New System.Drawing.Point(16, 80)
        SpinEditA0128.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0128.Name = "SpinEditA0128"
        SpinEditA0128.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0128.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0128.Properties.Appearance.Options.UseFont = True
        SpinEditA0128.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0128.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0128.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0128.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0128.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0128.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0128.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem11.Text = " UP/DOWN Buttons"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease " & _
    "the value."
        ToolTipTitleItem12.LeftIndent = 6
        ToolTipTitleItem12.Text = "Spin Settings"
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem12)
        SpinEditA0128.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Spin, "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip6)})
        SpinEditA0128.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SpinEditA0128.Properties.DisplayFormat.FormatString = "##0"
        SpinEditA0128.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0128.Properties.EditFormat.FormatString = "##0"
        SpinEditA0128.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        SpinEditA0128.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        SpinEditA0128.Properties.Mask.BeepOnError = True
        SpinEditA0128.Properties.Mask.EditMask = "###0"
        SpinEditA0128.Properties.MaxLength = 4
        SpinEditA0128.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        SpinEditA0128.RightToLeft = System.Windows.Forms.RightToLeft.No
        SpinEditA0128.Size = New System.Drawing.Size(88, 24)
        SpinEditA0128.TabIndex = 153
        SpinEditA0128.Tag = "108301945"
        SpinEditA0128.ToolTip = "Sets the automatic reset time in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minutes if the auto reset" & _
    " is active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the high alrm cannot be reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after thi" & _
    "s time, the whole plant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including rooms will shut down."
        SpinEditA0128.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        SpinEditA0128.ToolTipTitle = "Condenser."
        '
        'PanelControl53
        '
        PanelControl53.Appearance.BackColor = System.Drawing.Color.Lime
        PanelControl53.Appearance.BorderColor = System.Drawing.Color.Lime
        PanelControl53.Appearance.Options.UseBackColor = True
        PanelControl53.Appearance.Options.UseBorderColor = True
        PanelControl53.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl53.Location = New System.Drawing.Point(384, 94)
        PanelControl53.Name = "PanelControl53"
        PanelControl53.Size = New System.Drawing.Size(160, 5)
        PanelControl53.TabIndex = 206
        '
        'PanelControl54
        '
        PanelControl54.Appearance.BackColor = System.Drawing.Color.Lime
        PanelControl54.Appearance.BorderColor = System.Drawing.Color.Lime
        PanelControl54.Appearance.Options.UseBackColor = True
        PanelControl54.Appearance.Options.UseBorderColor = True
        PanelControl54.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl54.Location = New System.Drawing.Point(376, 28)
        PanelControl54.Name = "PanelControl54"
        PanelControl54.Size = New System.Drawing.Size(5, 208)
        PanelControl54.TabIndex = 204
        '
        'SpinEditA0108
        '
        SpinEditA0108.AllowDrop = True
        SpinEditA0108.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        SpinEditA0108.Location = New System.Drawing.Point(440, 124)
        SpinEditA0108.Margin = New System.Windows.Forms.Padding(4)
        SpinEditA0108.Name = "SpinEditA0108"
        SpinEditA0108.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        SpinEditA0108.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SpinEditA0108.Properties.Appearance.Options.UseFont = True
        SpinEditA0108.Properties.Appearance.Options.UseTextOptions = True
        SpinEditA0108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SpinEditA0108.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        SpinEditA0108.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        SpinEditA0108.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SpinEditA0108.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
