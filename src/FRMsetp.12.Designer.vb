Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim EditorButtonImageOptions122 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject122 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip122 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem122 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem122 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem122 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem123 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions123 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions124 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions125 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions126 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions127 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions128 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions129 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions130 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions131 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject123 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip123 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem124 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem123 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem123 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem125 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LabelControl121.Location = New System.Drawing.Point(100, 108)
        Me.LabelControl121.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl121.TabIndex = 158
        Me.LabelControl121.Text = "Channel Turn ON Delay"
        Me.LabelControl122.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl122.Appearance.Options.UseFont = True
        Me.LabelControl122.Location = New System.Drawing.Point(100, 36)
        Me.LabelControl122.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl122.TabIndex = 157
        Me.LabelControl122.Text = "Maximum Channels ON"
        Me.LabelControl123.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl123.Appearance.Options.UseFont = True
        Me.LabelControl123.Location = New System.Drawing.Point(100, 72)
        Me.LabelControl123.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl123.Name = "LabelControl123"
        Me.LabelControl123.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl123.TabIndex = 156
        Me.LabelControl123.Text = "Minimum Channels ON"
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl115.Appearance.Options.UseFont = True
        Me.LabelControl115.Location = New System.Drawing.Point(120, 8)
        Me.LabelControl115.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl115.TabIndex = 155
        Me.LabelControl115.Text = "BANK 5"
        Me.ComboBoxEditA0007.Location = New System.Drawing.Point(8, 184)
        Me.ComboBoxEditA0007.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0007.Name = "ComboBoxEditA0007"
        Me.ComboBoxEditA0007.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0007.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0007.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0007.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0007.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0007.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0007.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0007.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0007.Properties.Items.AddRange(New Object() {"Any Channel ON/OFF", "Minimum Channels ON", "Maximum Channels ON", "Channel Turn ON Delay"})
        Me.ComboBoxEditA0007.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0007.Size = New System.Drawing.Size(200, 22)
        Me.ComboBoxEditA0007.TabIndex = 156
        Me.ComboBoxEditA0007.Tag = "042000511"
        Me.ComboBoxEditA0007.ToolTip = "Sets the type of control the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected channel (room) is."
        Me.SpinEditA0027.AllowDrop = True
        Me.SpinEditA0027.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0027.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0027.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0027.Name = "SpinEditA0027"
        Me.SpinEditA0027.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0027.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0027.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0027.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0027.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0027.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0027.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0027.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0027.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem122.Text = " UP/DOWN Buttons"
        ToolTipItem122.LeftIndent = 6
        ToolTipItem122.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the " & _
    "value."
        ToolTipTitleItem123.LeftIndent = 6
        ToolTipTitleItem123.Text = "Spin Settings"
        SuperToolTip122.Items.Add(ToolTipTitleItem122)
        SuperToolTip122.Items.Add(ToolTipItem122)
        SuperToolTip122.Items.Add(ToolTipSeparatorItem122)
        SuperToolTip122.Items.Add(ToolTipTitleItem123)
        Me.SpinEditA0027.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions122, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject122, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip122)})
        Me.SpinEditA0027.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0027.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0027.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0027.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0027.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0027.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0027.Properties.Mask.BeepOnError = True
        Me.SpinEditA0027.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0027.Properties.MaxLength = 3
        Me.SpinEditA0027.Properties.MaxValue = New Decimal(New Integer() {240, 0, 0, 0})
        Me.SpinEditA0027.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0027.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0027.TabIndex = 154
        Me.SpinEditA0027.Tag = "047000531"
        Me.SpinEditA0027.ToolTip = "Sets the pump down time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the room turns off."
        Me.CheckEditA0039.Location = New System.Drawing.Point(184, 80)
        Me.CheckEditA0039.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0039.Name = "CheckEditA0039"
        Me.CheckEditA0039.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0039.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0039.Properties.Caption = "Load Shed Only"
        Me.CheckEditA0039.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0039.TabIndex = 153
        Me.CheckEditA0039.Tag = "98"
        Me.CheckEditA0039.ToolTip = "Sets wether the selected channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is for cooling/heating or load sh" & _
    "ed."
        Me.CheckEditA0039.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0039.ToolTipTitle = "Load Shed"
        Me.CheckEditA0007.Location = New System.Drawing.Point(184, 56)
        Me.CheckEditA0007.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0007.Name = "CheckEditA0007"
        Me.CheckEditA0007.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0007.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0007.Properties.Caption = "Long Term ON"
        Me.CheckEditA0007.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0007.TabIndex = 152
        Me.CheckEditA0007.Tag = "52"
        Me.CheckEditA0007.ToolTip = "Wether long term store is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on or not."
        Me.CheckEditA0007.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0007.ToolTipTitle = "Long Term Store"
        Me.CheckEditA0002.Location = New System.Drawing.Point(16, 56)
        Me.CheckEditA0002.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0002.Name = "CheckEditA0002"
        Me.CheckEditA0002.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0002.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0002.Properties.Caption = "Control Cooling"
        Me.CheckEditA0002.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0002.TabIndex = 151
        Me.CheckEditA0002.Tag = "48"
        Me.CheckEditA0002.ToolTip = "Sets weth the selected channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is used for cooling or heating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con" & _
    "trol."
        Me.CheckEditA0002.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0002.ToolTipTitle = "Cool Heat."
        Me.CheckEditA0003.Location = New System.Drawing.Point(184, 32)
        Me.CheckEditA0003.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0003.Name = "CheckEditA0003"
        Me.CheckEditA0003.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0003.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0003.Properties.Caption = "Fans Automatic"
        Me.CheckEditA0003.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0003.TabIndex = 149
        Me.CheckEditA0003.Tag = "49"
        Me.CheckEditA0003.ToolTip = "Wether the fans in the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channal are on continuosly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or automati" & _
    "c (only on when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "required)."
        Me.CheckEditA0003.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0003.ToolTipTitle = "Fans"
        Me.CheckEditA0004.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditA0004.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0004.Name = "CheckEditA0004"
        Me.CheckEditA0004.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0004.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0004.Properties.Caption = "Control ON (Auto)"
        Me.CheckEditA0004.Size = New System.Drawing.Size(136, 20)
        Me.CheckEditA0004.TabIndex = 148
        Me.CheckEditA0004.Tag = "50"
        Me.CheckEditA0004.ToolTip = "Sets wether the channel (room) is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on or off."
        Me.CheckEditA0004.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEditA0004.ToolTipTitle = "Control"
        Me.XtraTabControl3.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl3.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl3.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl3.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl3.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl3.Location = New System.Drawing.Point(696, 240)
        Me.XtraTabControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl3.MultiLine = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage18
        Me.XtraTabControl3.Size = New System.Drawing.Size(312, 160)
        Me.XtraTabControl3.TabIndex = 157
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage18, Me.XtraTabPage19})
        Me.XtraTabPage18.Controls.Add(Me.LabelControl87)
        Me.XtraTabPage18.Controls.Add(Me.LabelControl86)
        Me.XtraTabPage18.Controls.Add(Me.LabelControl85)
        Me.XtraTabPage18.Controls.Add(Me.LabelControl84)
        Me.XtraTabPage18.Controls.Add(Me.TimeEditA0016)
        Me.XtraTabPage18.Controls.Add(Me.TimeEditA0014)
        Me.XtraTabPage18.Controls.Add(Me.TimeEditA0015)
        Me.XtraTabPage18.Controls.Add(Me.TimeEditA0013)
        Me.XtraTabPage18.Controls.Add(Me.ComboBoxEditA0008)
        Me.XtraTabPage18.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage18.Name = "XtraTabPage18"
        Me.XtraTabPage18.Size = New System.Drawing.Size(306, 127)
        Me.XtraTabPage18.Text = "Printing"
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Location = New System.Drawing.Point(228, 92)
        Me.LabelControl87.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl87.TabIndex = 150
        Me.LabelControl87.Text = "Time 4"
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Location = New System.Drawing.Point(228, 52)
        Me.LabelControl86.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl86.TabIndex = 149
        Me.LabelControl86.Text = "Time 3"
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl85.Appearance.Options.UseFont = True
        Me.LabelControl85.Location = New System.Drawing.Point(92, 92)
        Me.LabelControl85.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl85.TabIndex = 148
        Me.LabelControl85.Text = "Time 2"
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Location = New System.Drawing.Point(92, 52)
        Me.LabelControl84.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl84.TabIndex = 147
        Me.LabelControl84.Text = "Time 1"
        Me.TimeEditA0016.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0016.Location = New System.Drawing.Point(152, 88)
        Me.TimeEditA0016.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0016.Name = "TimeEditA0016"
        Me.TimeEditA0016.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0016.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0016.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0016.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions123)})
        Me.TimeEditA0016.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0016.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0016.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0016.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0016.TabIndex = 66
        Me.TimeEditA0016.Tag = "053310894"
        Me.TimeEditA0016.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a d" & _
    "ay is selected."
        Me.TimeEditA0014.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0014.Location = New System.Drawing.Point(16, 88)
        Me.TimeEditA0014.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0014.Name = "TimeEditA0014"
        Me.TimeEditA0014.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0014.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0014.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0014.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions124)})
        Me.TimeEditA0014.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0014.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0014.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0014.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0014.TabIndex = 65
        Me.TimeEditA0014.Tag = "053110874"
        Me.TimeEditA0014.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a d" & _
    "ay is selected."
        Me.TimeEditA0015.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0015.Location = New System.Drawing.Point(152, 48)
        Me.TimeEditA0015.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0015.Name = "TimeEditA0015"
        Me.TimeEditA0015.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0015.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0015.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0015.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions125)})
        Me.TimeEditA0015.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0015.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0015.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0015.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0015.TabIndex = 64
        Me.TimeEditA0015.Tag = "053210884"
        Me.TimeEditA0015.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a d" & _
    "ay is selected."
        Me.TimeEditA0013.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0013.Location = New System.Drawing.Point(16, 48)
        Me.TimeEditA0013.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0013.Name = "TimeEditA0013"
        Me.TimeEditA0013.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0013.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0013.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0013.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions126)})
        Me.TimeEditA0013.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0013.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0013.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0013.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0013.TabIndex = 63
        Me.TimeEditA0013.Tag = "053010864"
        Me.TimeEditA0013.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a d" & _
    "ay is selected."
        Me.ComboBoxEditA0008.Location = New System.Drawing.Point(16, 16)
        Me.ComboBoxEditA0008.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0008.Name = "ComboBoxEditA0008"
        Me.ComboBoxEditA0008.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0008.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0008.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0008.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0008.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0008.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0008.Properties.Items.AddRange(New Object() {"None (don't do)", "Every 15 Minutes", "Every 30 Minutes", "Every 60 Minutes", "Every 120 Minutes", "1 to 4 Times a Day"})
        Me.ComboBoxEditA0008.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0008.Size = New System.Drawing.Size(208, 22)
        Me.ComboBoxEditA0008.TabIndex = 67
        Me.ComboBoxEditA0008.Tag = "052000851"
        Me.ComboBoxEditA0008.ToolTip = "Sets the time for direct" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing if a printer is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "co" & _
    "nected to the tempscan."
        Me.XtraTabPage19.Controls.Add(Me.LabelControl88)
        Me.XtraTabPage19.Controls.Add(Me.LabelControl89)
        Me.XtraTabPage19.Controls.Add(Me.LabelControl90)
        Me.XtraTabPage19.Controls.Add(Me.LabelControl91)
        Me.XtraTabPage19.Controls.Add(Me.ComboBoxEditA0009)
        Me.XtraTabPage19.Controls.Add(Me.TimeEditA0020)
        Me.XtraTabPage19.Controls.Add(Me.TimeEditA0018)
        Me.XtraTabPage19.Controls.Add(Me.TimeEditA0019)
        Me.XtraTabPage19.Controls.Add(Me.TimeEditA0017)
        Me.XtraTabPage19.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage19.Name = "XtraTabPage19"
        Me.XtraTabPage19.Size = New System.Drawing.Size(306, 127)
        Me.XtraTabPage19.Text = "Data Logging"
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Location = New System.Drawing.Point(228, 92)
        Me.LabelControl88.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl88.TabIndex = 154
        Me.LabelControl88.Text = "Time 4"
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Location = New System.Drawing.Point(228, 52)
        Me.LabelControl89.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl89.TabIndex = 153
        Me.LabelControl89.Text = "Time 3"
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Location = New System.Drawing.Point(92, 92)
        Me.LabelControl90.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl90.TabIndex = 152
        Me.LabelControl90.Text = "Time 2"
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Location = New System.Drawing.Point(92, 52)
        Me.LabelControl91.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl91.TabIndex = 151
        Me.LabelControl91.Text = "Time 1"
        Me.ComboBoxEditA0009.Location = New System.Drawing.Point(16, 16)
        Me.ComboBoxEditA0009.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0009.Name = "ComboBoxEditA0009"
        Me.ComboBoxEditA0009.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0009.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0009.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0009.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0009.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0009.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0009.Properties.Items.AddRange(New Object() {"None (don't do)", "Every 15 Minutes", "Every 30 Minutes", "Every 60 Minutes", "Every 120 Minutes", "1 to 4 Times a Day"})
        Me.ComboBoxEditA0009.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0009.Size = New System.Drawing.Size(208, 22)
        Me.ComboBoxEditA0009.TabIndex = 71
        Me.ComboBoxEditA0009.Tag = "029000901"
        Me.ComboBoxEditA0009.ToolTip = "Sets the time for data logging."
        Me.TimeEditA0020.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0020.Location = New System.Drawing.Point(152, 88)
        Me.TimeEditA0020.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0020.Name = "TimeEditA0020"
        Me.TimeEditA0020.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0020.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0020.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0020.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions127)})
        Me.TimeEditA0020.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0020.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0020.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0020.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0020.TabIndex = 70
        Me.TimeEditA0020.Tag = "030310944"
        Me.TimeEditA0020.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data logging if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a da" & _
    "y is selected."
        Me.TimeEditA0018.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0018.Location = New System.Drawing.Point(16, 88)
        Me.TimeEditA0018.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0018.Name = "TimeEditA0018"
        Me.TimeEditA0018.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0018.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0018.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0018.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions128)})
        Me.TimeEditA0018.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0018.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0018.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0018.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0018.TabIndex = 69
        Me.TimeEditA0018.Tag = "030110924"
        Me.TimeEditA0018.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data logging if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a da" & _
    "y is selected."
        Me.TimeEditA0019.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0019.Location = New System.Drawing.Point(152, 48)
        Me.TimeEditA0019.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0019.Name = "TimeEditA0019"
        Me.TimeEditA0019.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0019.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0019.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0019.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions129)})
        Me.TimeEditA0019.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0019.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0019.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0019.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0019.TabIndex = 68
        Me.TimeEditA0019.Tag = "030210934"
        Me.TimeEditA0019.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data logging if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a da" & _
    "y is selected."
        Me.TimeEditA0017.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0017.Location = New System.Drawing.Point(16, 48)
        Me.TimeEditA0017.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0017.Name = "TimeEditA0017"
        Me.TimeEditA0017.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0017.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0017.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0017.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions130)})
        Me.TimeEditA0017.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TimeEditA0017.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0017.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0017.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0017.TabIndex = 67
        Me.TimeEditA0017.Tag = "030010914"
        Me.TimeEditA0017.ToolTip = "The 4 set point times for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data logging if 1 to 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times a da" & _
    "y is selected."
        Me.GroupControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.Appearance.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl9.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl9.Controls.Add(Me.LabelControl83)
        Me.GroupControl9.Controls.Add(Me.SpinEditA0049)
        Me.GroupControl9.Location = New System.Drawing.Point(696, 416)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(312, 104)
        Me.GroupControl9.TabIndex = 156
        Me.GroupControl9.Text = "Power Turn ON Delay"
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Location = New System.Drawing.Point(24, 48)
        Me.LabelControl83.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(170, 32)
        Me.LabelControl83.TabIndex = 146
        Me.LabelControl83.Text = "Channel Turn on Delay in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seconds After a Power Delay"
        Me.SpinEditA0049.AllowDrop = True
        Me.SpinEditA0049.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0049.Location = New System.Drawing.Point(208, 52)
        Me.SpinEditA0049.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0049.Name = "SpinEditA0049"
        Me.SpinEditA0049.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0049.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0049.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0049.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0049.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0049.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0049.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0049.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0049.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0049.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem124.Text = " UP/DOWN Buttons"
        ToolTipItem123.LeftIndent = 6
        ToolTipItem123.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the " & _
    "value."
        ToolTipTitleItem125.LeftIndent = 6
        ToolTipTitleItem125.Text = "Spin Settings"
        SuperToolTip123.Items.Add(ToolTipTitleItem124)
        SuperToolTip123.Items.Add(ToolTipItem123)
        SuperToolTip123.Items.Add(ToolTipSeparatorItem123)
        SuperToolTip123.Items.Add(ToolTipTitleItem125)
        Me.SpinEditA0049.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 14, True, True, False, EditorButtonImageOptions131, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject123, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip123)})
        Me.SpinEditA0049.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0049.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0049.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0049.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0049.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0049.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0049.Properties.Mask.BeepOnError = True
        Me.SpinEditA0049.Properties.Mask.EditMask = "##0"
    End Sub


End Class
