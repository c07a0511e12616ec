Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim EditorButtonImageOptions21 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem41 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions22 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0023.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0023.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0023.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0023.TabIndex = 141
        Me.SpinEditA0023.Tag = "018200316"
        Me.SpinEditA0023.ToolTip = "Sets the various delays and times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the" & 
            " selected (room) channel."
        Me.SpinEditA0023.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0023.ToolTipTitle = "Defrost"
        Me.CheckEditA0008.Location = New System.Drawing.Point(32, 96)
        Me.CheckEditA0008.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0008.Name = "CheckEditA0008"
        Me.CheckEditA0008.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0008.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0008.Properties.Caption = "Fan/Suc ist Delay"
        Me.CheckEditA0008.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0008.TabIndex = 140
        Me.CheckEditA0008.Tag = "30"
        Me.CheckEditA0008.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defros" &
            "t."
        Me.CheckEditA0008.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0008.ToolTipTitle = "Defrost"
        Me.SpinEditA0022.AllowDrop = True
        Me.SpinEditA0022.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0022.Location = New System.Drawing.Point(40, 64)
        Me.SpinEditA0022.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0022.Name = "SpinEditA0022"
        Me.SpinEditA0022.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0022.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0022.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0022.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0022.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0022.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0022.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0022.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0022.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem41.Text = " UP/DOWN Buttons"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" &
            "e the value."
        ToolTipTitleItem42.LeftIndent = 6
        ToolTipTitleItem42.Text = "Spin Settings"
        SuperToolTip21.Items.Add(ToolTipTitleItem41)
        SuperToolTip21.Items.Add(ToolTipItem41)
        SuperToolTip21.Items.Add(ToolTipSeparatorItem41)
        SuperToolTip21.Items.Add(ToolTipTitleItem42)
        Me.SpinEditA0022.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions21, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip21)})
        Me.SpinEditA0022.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0022.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0022.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0022.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0022.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0022.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0022.Properties.Mask.BeepOnError = True
        Me.SpinEditA0022.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0022.Properties.MaxLength = 3
        Me.SpinEditA0022.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0022.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0022.TabIndex = 70
        Me.SpinEditA0022.Tag = "018000296"
        Me.SpinEditA0022.ToolTip = "Sets the various delays and times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the" & 
            " selected (room) channel."
        Me.SpinEditA0022.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0022.ToolTipTitle = "Defrost"
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Location = New System.Drawing.Point(264, 292)
        Me.LabelControl52.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl52.TabIndex = 69
        Me.LabelControl52.Text = "Start Time 8"
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Location = New System.Drawing.Point(264, 260)
        Me.LabelControl51.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl51.TabIndex = 68
        Me.LabelControl51.Text = "Start Time 7"
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Location = New System.Drawing.Point(264, 228)
        Me.LabelControl50.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl50.TabIndex = 67
        Me.LabelControl50.Text = "Start Time 6"
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Location = New System.Drawing.Point(264, 196)
        Me.LabelControl49.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl49.TabIndex = 66
        Me.LabelControl49.Text = "Start Time 5"
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Location = New System.Drawing.Point(264, 164)
        Me.LabelControl47.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl47.TabIndex = 65
        Me.LabelControl47.Text = "Start Time 4"
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Location = New System.Drawing.Point(264, 132)
        Me.LabelControl46.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl46.TabIndex = 64
        Me.LabelControl46.Text = "Start Time 3"
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Location = New System.Drawing.Point(264, 100)
        Me.LabelControl45.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl45.TabIndex = 63
        Me.LabelControl45.Text = "Start Time 2"
        Me.TimeEditA0012.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0012.Location = New System.Drawing.Point(168, 288)
        Me.TimeEditA0012.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0012.Name = "TimeEditA0012"
        Me.TimeEditA0012.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0012.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0012.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0012.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions22)})
        Me.TimeEditA0012.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0012.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0012.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0012.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0012.TabIndex = 62
        Me.TimeEditA0012.Tag = "019710428"
        Me.TimeEditA0012.ToolTip = resources.GetString("TimeEditA0012.ToolTip")
        Me.TimeEditA0012.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0012.ToolTipTitle = "Defrost"
        Me.TimeEditA0011.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0011.Location = New System.Drawing.Point(168, 256)
        Me.TimeEditA0011.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0011.Name = "TimeEditA0011"
        Me.TimeEditA0011.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0011.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0011.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0011.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions1)})
        Me.TimeEditA0011.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0011.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0011.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0011.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0011.TabIndex = 61
        Me.TimeEditA0011.Tag = "019610418"
        Me.TimeEditA0011.ToolTip = resources.GetString("TimeEditA0011.ToolTip")
        Me.TimeEditA0011.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0011.ToolTipTitle = "Defrost"
        Me.TimeEditA0010.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0010.Location = New System.Drawing.Point(168, 224)
        Me.TimeEditA0010.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0010.Name = "TimeEditA0010"
        Me.TimeEditA0010.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0010.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0010.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0010.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions2)})
        Me.TimeEditA0010.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0010.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0010.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0010.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0010.TabIndex = 60
        Me.TimeEditA0010.Tag = "019510408"
        Me.TimeEditA0010.ToolTip = resources.GetString("TimeEditA0010.ToolTip")
        Me.TimeEditA0010.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0010.ToolTipTitle = "Defrost"
        Me.TimeEditA0009.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0009.Location = New System.Drawing.Point(168, 192)
        Me.TimeEditA0009.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0009.Name = "TimeEditA0009"
        Me.TimeEditA0009.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0009.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0009.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0009.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions3)})
        Me.TimeEditA0009.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0009.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0009.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0009.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0009.TabIndex = 59
        Me.TimeEditA0009.Tag = "019410398"
        Me.TimeEditA0009.ToolTip = resources.GetString("TimeEditA0009.ToolTip")
        Me.TimeEditA0009.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0009.ToolTipTitle = "Defrost"
        Me.TimeEditA0008.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0008.Location = New System.Drawing.Point(168, 160)
        Me.TimeEditA0008.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0008.Name = "TimeEditA0008"
        Me.TimeEditA0008.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0008.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0008.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0008.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions4)})
        Me.TimeEditA0008.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0008.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0008.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0008.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0008.TabIndex = 58
        Me.TimeEditA0008.Tag = "019310388"
        Me.TimeEditA0008.ToolTip = resources.GetString("TimeEditA0008.ToolTip")
        Me.TimeEditA0008.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0008.ToolTipTitle = "Defrost"
        Me.TimeEditA0007.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0007.Location = New System.Drawing.Point(168, 128)
        Me.TimeEditA0007.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0007.Name = "TimeEditA0007"
        Me.TimeEditA0007.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0007.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0007.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0007.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions5)})
        Me.TimeEditA0007.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0007.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0007.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0007.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0007.TabIndex = 57
        Me.TimeEditA0007.Tag = "019210378"
        Me.TimeEditA0007.ToolTip = resources.GetString("TimeEditA0007.ToolTip")
        Me.TimeEditA0007.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0007.ToolTipTitle = "Defrost"
        Me.TimeEditA0006.EditValue = New Date(2016, 7, 25, 10, 0, 0, 0)
        Me.TimeEditA0006.Location = New System.Drawing.Point(168, 96)
        Me.TimeEditA0006.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0006.Name = "TimeEditA0006"
        Me.TimeEditA0006.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0006.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0006.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0006.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions6)})
        Me.TimeEditA0006.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0006.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0006.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0006.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0006.TabIndex = 56
        Me.TimeEditA0006.Tag = "019110368"
        Me.TimeEditA0006.ToolTip = resources.GetString("TimeEditA0006.ToolTip")
        Me.TimeEditA0006.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0006.ToolTipTitle = "Defrost"
        Me.TimeEditA0005.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0005.Location = New System.Drawing.Point(168, 64)
        Me.TimeEditA0005.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0005.Name = "TimeEditA0005"
        Me.TimeEditA0005.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0005.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0005.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0005.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions7)})
        Me.TimeEditA0005.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0005.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0005.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0005.Size = New System.Drawing.Size(78, 24)
        Me.TimeEditA0005.TabIndex = 55
        Me.TimeEditA0005.Tag = "019010358"
        Me.TimeEditA0005.ToolTip = resources.GetString("TimeEditA0005.ToolTip")
        Me.TimeEditA0005.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TimeEditA0005.ToolTipTitle = "Defrost"
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Location = New System.Drawing.Point(264, 68)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl48.TabIndex = 44
        Me.LabelControl48.Text = "Start Time 1"
        Me.TextInA.Location = New System.Drawing.Point(416, 568)
        Me.TextInA.Margin = New System.Windows.Forms.Padding(4)
        Me.TextInA.Name = "TextInA"
        Me.TextInA.Size = New System.Drawing.Size(224, 20)
        Me.TextInA.TabIndex = 1
        Me.TextInA.Visible = False
        Me.PanelA003.Controls.Add(Me.SimpleButton1)
        Me.PanelA003.Controls.Add(Me.LabelControl106)
        Me.PanelA003.Controls.Add(Me.ComboBoxEditA0010)
        Me.PanelA003.Controls.Add(Me.LabelControl105)
        Me.PanelA003.Controls.Add(Me.LabelControl104)
        Me.PanelA003.Controls.Add(Me.SpinEditA0134)
        Me.PanelA003.Controls.Add(Me.SpinEditA0135)
        Me.PanelA003.Controls.Add(Me.XtraTabControl5)
        Me.PanelA003.Location = New System.Drawing.Point(1368, 24)
        Me.PanelA003.Name = "PanelA003"
        Me.PanelA003.Size = New System.Drawing.Size(240, 520)
        Me.PanelA003.TabIndex = 149
        Me.SimpleButton1.Location = New System.Drawing.Point(24, 479)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(192, 24)
        Me.SimpleButton1.TabIndex = 162
        Me.SimpleButton1.Text = "Update Order to TempScan"
        Me.SimpleButton1.ToolTip = "Press this button to update the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor turn" &
    " on order to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Tempsacn."
        Me.SimpleButton1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton1.ToolTipTitle = "Update to TempScan."
        Me.LabelControl106.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl106.Appearance.Options.UseFont = True
        Me.LabelControl106.Location = New System.Drawing.Point(272, 483)
        Me.LabelControl106.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(135, 17)
        Me.LabelControl106.TabIndex = 161
        Me.LabelControl106.Text = "Type of Compressor"
        Me.ComboBoxEditA0010.Location = New System.Drawing.Point(416, 480)
        Me.ComboBoxEditA0010.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0010.Name = "ComboBoxEditA0010"
        Me.ComboBoxEditA0010.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0010.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0010.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0010.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0010.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0010.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0010.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0010.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0010.Properties.Items.AddRange(New Object() {"1 Stage", "2 Stage", "3 Stage", "4 Stage", "5 Stage", "6 Stage", "7 Stage", "8 Stage", "Screw SA", "Variable", "Screw CS"})
        Me.ComboBoxEditA0010.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0010.Size = New System.Drawing.Size(120, 22)
        Me.ComboBoxEditA0010.TabIndex = 160
        Me.ComboBoxEditA0010.Tag = "023001651"
        Me.ComboBoxEditA0010.ToolTip = "Select the type of compressor for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor number" &
    " selected."
        Me.ComboBoxEditA0010.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0010.ToolTipTitle = "Compressor Type."
        Me.LabelControl105.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl105.Appearance.Options.UseFont = True
        Me.LabelControl105.Location = New System.Drawing.Point(560, 483)
        Me.LabelControl105.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(119, 17)
        Me.LabelControl105.TabIndex = 155
        Me.LabelControl105.Text = "Start to Start Time"
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Location = New System.Drawing.Point(768, 483)
        Me.LabelControl104.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(121, 17)
        Me.LabelControl104.TabIndex = 154
        Me.LabelControl104.Text = "Equalizer Solenoid"
        Me.SpinEditA0134.AllowDrop = True
        Me.SpinEditA0134.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0134.Location = New System.Drawing.Point(688, 479)
        Me.SpinEditA0134.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0134.Name = "SpinEditA0134"
        Me.SpinEditA0134.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0134.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0134.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0134.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0134.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0134.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0134.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0134.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0134.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0134.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" &
    "e the value."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.SpinEditA0134.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        Me.SpinEditA0134.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0134.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0134.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0134.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0134.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0134.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0134.Properties.Mask.BeepOnError = True
        Me.SpinEditA0134.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0134.Properties.MaxLength = 4
        Me.SpinEditA0134.Properties.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.SpinEditA0134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0134.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0134.TabIndex = 153
        Me.SpinEditA0134.Tag = "056011661"
        Me.SpinEditA0134.ToolTip = "Select the start to start time for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the compress" &
    "or number selected."
        Me.SpinEditA0134.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0134.ToolTipTitle = "Start to Start Time."
        Me.SpinEditA0135.AllowDrop = True
        Me.SpinEditA0135.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0135.Location = New System.Drawing.Point(904, 479)
        Me.SpinEditA0135.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0135.Name = "SpinEditA0135"
        Me.SpinEditA0135.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0135.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0135.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0135.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0135.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0135.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0135.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0135.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0135.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0135.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem3.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" &
    "e the value."
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.SpinEditA0135.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0135.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0135.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0135.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0135.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0135.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0135.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0135.Properties.Mask.BeepOnError = True
        Me.SpinEditA0135.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0135.Properties.MaxLength = 4
        Me.SpinEditA0135.Properties.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.SpinEditA0135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0135.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0135.TabIndex = 152
        Me.SpinEditA0135.Tag = "070001671"
        Me.SpinEditA0135.ToolTip = "Select the time for the equalizer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "solenoid to tu" &
    "rn on (if required) for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the compressor num" &
    "ber selected."
        Me.SpinEditA0135.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0135.ToolTipTitle = "Equalizer Solenoid."
        Me.XtraTabControl5.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl5.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl5.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl5.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl5.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl5.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl5.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl5.Name = "XtraTabControl5"
        Me.XtraTabControl5.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl5.Size = New System.Drawing.Size(1032, 464)
        Me.XtraTabControl5.TabIndex = 0
        Me.XtraTabControl5.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0050)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl139)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl138)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl137)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl136)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl135)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl134)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl133)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl132)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl131)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl130)
        Me.XtraTabPage1.Controls.Add(Me.ComboBoxEditA0016)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl129)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0055)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0065)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0080)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0060)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0070)
        Me.XtraTabPage1.Controls.Add(Me.SpinEditA0075)
        Me.XtraTabPage1.Controls.Add(Me.ComboBoxEditA0011)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl14)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
    End Sub

End Class
