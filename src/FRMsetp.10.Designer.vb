Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem5 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem6 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem7 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem8 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem9 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        ToolTipTitleItem5.Text = " UP/DOWN Buttons"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem5)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.SpinEditA0028.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        Me.SpinEditA0028.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0028.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0028.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0028.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0028.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0028.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0028.Properties.Mask.BeepOnError = True
        Me.SpinEditA0028.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0028.Properties.MaxLength = 3
        Me.SpinEditA0028.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0028.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0028.TabIndex = 145
        Me.SpinEditA0028.Tag = "001000785"
        Me.SpinEditA0028.ToolTip = "Sets the number of channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(rooms) are in each bank."
        '
        'GroupControl10
        '
        Me.GroupControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.Appearance.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl10.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl10.Controls.Add(Me.LabelControl103)
        Me.GroupControl10.Controls.Add(Me.ComboBoxEditA0006)
        Me.GroupControl10.Controls.Add(Me.LabelControl101)
        Me.GroupControl10.Controls.Add(Me.LabelControl100)
        Me.GroupControl10.Controls.Add(Me.XtraTabControl4)
        Me.GroupControl10.Controls.Add(Me.ComboBoxEditA0007)
        Me.GroupControl10.Controls.Add(Me.SpinEditA0027)
        Me.GroupControl10.Controls.Add(Me.CheckEditA0039)
        Me.GroupControl10.Controls.Add(Me.CheckEditA0007)
        Me.GroupControl10.Controls.Add(Me.CheckEditA0002)
        Me.GroupControl10.Controls.Add(Me.CheckEditA0003)
        Me.GroupControl10.Controls.Add(Me.CheckEditA0004)
        Me.GroupControl10.Location = New System.Drawing.Point(384, 0)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(624, 224)
        Me.GroupControl10.TabIndex = 158
        Me.GroupControl10.Text = "Control"
        '
        'LabelControl103
        '
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl103.Appearance.Options.UseFont = True
        Me.LabelControl103.Location = New System.Drawing.Point(192, 136)
        Me.LabelControl103.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(111, 34)
        Me.LabelControl103.TabIndex = 160
        Me.LabelControl103.Text = "Fans Continuous " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 Day a Week"
        '
        'ComboBoxEditA0006
        '
        Me.ComboBoxEditA0006.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxEditA0006.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0006.Name = "ComboBoxEditA0006"
        Me.ComboBoxEditA0006.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0006.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0006.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0006.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0006.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0006.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0006.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0006.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0006.Properties.Items.AddRange(New Object() {"None", "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.ComboBoxEditA0006.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0006.Size = New System.Drawing.Size(176, 22)
        Me.ComboBoxEditA0006.TabIndex = 159
        Me.ComboBoxEditA0006.Tag = "055000131"
        Me.ComboBoxEditA0006.ToolTip = "Sets wethe a channel (room) has" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fans on continuosly for one" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "day of the week or not."
        '
        'LabelControl101
        '
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl101.Appearance.Options.UseFont = True
        Me.LabelControl101.Location = New System.Drawing.Point(216, 184)
        Me.LabelControl101.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl101.TabIndex = 158
        Me.LabelControl101.Text = "Type of Control"
        '
        'LabelControl100
        '
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl100.Appearance.Options.UseFont = True
        Me.LabelControl100.Location = New System.Drawing.Point(112, 108)
        Me.LabelControl100.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl100.TabIndex = 157
        Me.LabelControl100.Text = "Pump Down Time"
        '
        'XtraTabControl4
        '
        Me.XtraTabControl4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl4.Appearance.Options.UseFont = True
        Me.XtraTabControl4.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl4.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl4.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl4.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl4.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl4.Location = New System.Drawing.Point(328, 34)
        Me.XtraTabControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl4.MultiLine = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl4.Name = "XtraTabControl4"
        Me.XtraTabControl4.SelectedTabPage = Me.XtraTabPage13
        Me.XtraTabControl4.Size = New System.Drawing.Size(280, 182)
        Me.XtraTabControl4.TabIndex = 155
        Me.XtraTabControl4.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage13, Me.XtraTabPage14, Me.XtraTabPage15, Me.XtraTabPage16, Me.XtraTabPage17})
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.LabelControl95)
        Me.XtraTabPage13.Controls.Add(Me.SpinEditA0036)
        Me.XtraTabPage13.Controls.Add(Me.SpinEditA0035)
        Me.XtraTabPage13.Controls.Add(Me.SpinEditA0034)
        Me.XtraTabPage13.Controls.Add(Me.LabelControl92)
        Me.XtraTabPage13.Controls.Add(Me.LabelControl93)
        Me.XtraTabPage13.Controls.Add(Me.LabelControl94)
        Me.XtraTabPage13.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(274, 151)
        Me.XtraTabPage13.Text = "B 1"
        '
        'LabelControl95
        '
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl95.Appearance.Options.UseFont = True
        Me.LabelControl95.Location = New System.Drawing.Point(120, 8)
        Me.LabelControl95.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl95.TabIndex = 154
        Me.LabelControl95.Text = "BANK 1"
        '
        'SpinEditA0036
        '
        Me.SpinEditA0036.AllowDrop = True
        Me.SpinEditA0036.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0036.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0036.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0036.Name = "SpinEditA0036"
        Me.SpinEditA0036.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0036.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0036.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0036.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0036.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0036.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0036.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0036.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0036.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem7.Text = " UP/DOWN Buttons"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem6)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        Me.SpinEditA0036.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        Me.SpinEditA0036.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0036.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0036.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0036.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0036.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0036.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0036.Properties.Mask.BeepOnError = True
        Me.SpinEditA0036.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0036.Properties.MaxLength = 3
        Me.SpinEditA0036.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0036.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0036.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0036.TabIndex = 153
        Me.SpinEditA0036.Tag = "045010715"
        Me.SpinEditA0036.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        Me.SpinEditA0036.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0035
        '
        Me.SpinEditA0035.AllowDrop = True
        Me.SpinEditA0035.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0035.Location = New System.Drawing.Point(16, 68)
        Me.SpinEditA0035.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0035.Name = "SpinEditA0035"
        Me.SpinEditA0035.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0035.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0035.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0035.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0035.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0035.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0035.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0035.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0035.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem9.Text = " UP/DOWN Buttons"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "Spin Settings"
        SuperToolTip5.Items.Add(ToolTipTitleItem9)
        SuperToolTip5.Items.Add(ToolTipItem7)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem10)
        Me.SpinEditA0035.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip5)})
        Me.SpinEditA0035.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0035.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0035.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0035.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0035.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0035.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0035.Properties.Mask.BeepOnError = True
        Me.SpinEditA0035.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0035.Properties.MaxLength = 3
        Me.SpinEditA0035.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0035.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0035.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0035.TabIndex = 152
        Me.SpinEditA0035.Tag = "044010665"
        Me.SpinEditA0035.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        Me.SpinEditA0035.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0034
        '
        Me.SpinEditA0034.AllowDrop = True
        Me.SpinEditA0034.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0034.Location = New System.Drawing.Point(16, 32)
        Me.SpinEditA0034.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0034.Name = "SpinEditA0034"
        Me.SpinEditA0034.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0034.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0034.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0034.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0034.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0034.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0034.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0034.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0034.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem11.Text = " UP/DOWN Buttons"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem12.LeftIndent = 6
        ToolTipTitleItem12.Text = "Spin Settings"
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        SuperToolTip6.Items.Add(ToolTipItem8)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem12)
        Me.SpinEditA0034.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip6)})
        Me.SpinEditA0034.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0034.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0034.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0034.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0034.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0034.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0034.Properties.Mask.BeepOnError = True
        Me.SpinEditA0034.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0034.Properties.MaxLength = 3
        Me.SpinEditA0034.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0034.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0034.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0034.TabIndex = 151
        Me.SpinEditA0034.Tag = "043010615"
        Me.SpinEditA0034.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Location = New System.Drawing.Point(100, 108)
        Me.LabelControl92.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl92.TabIndex = 150
        Me.LabelControl92.Text = "Channel Turn ON Delay"
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.Location = New System.Drawing.Point(100, 36)
        Me.LabelControl93.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl93.TabIndex = 149
        Me.LabelControl93.Text = "Maximum Channels ON"
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.Location = New System.Drawing.Point(100, 72)
        Me.LabelControl94.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl94.TabIndex = 148
        Me.LabelControl94.Text = "Minimum Channels ON"
        '
        'XtraTabPage14
        '
        Me.XtraTabPage14.Controls.Add(Me.SpinEditA0039)
        Me.XtraTabPage14.Controls.Add(Me.SpinEditA0038)
        Me.XtraTabPage14.Controls.Add(Me.SpinEditA0037)
        Me.XtraTabPage14.Controls.Add(Me.LabelControl96)
        Me.XtraTabPage14.Controls.Add(Me.LabelControl97)
        Me.XtraTabPage14.Controls.Add(Me.LabelControl98)
        Me.XtraTabPage14.Controls.Add(Me.LabelControl107)
        Me.XtraTabPage14.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(274, 151)
        Me.XtraTabPage14.Text = "B 2"
        '
        'SpinEditA0039
        '
        Me.SpinEditA0039.AllowDrop = True
        Me.SpinEditA0039.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0039.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0039.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0039.Name = "SpinEditA0039"
        Me.SpinEditA0039.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0039.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0039.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0039.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0039.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0039.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0039.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0039.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0039.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0039.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem13.Text = " UP/DOWN Buttons"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "Spin Settings"
        SuperToolTip7.Items.Add(ToolTipTitleItem13)
        SuperToolTip7.Items.Add(ToolTipItem9)
        SuperToolTip7.Items.Add(ToolTipSeparatorItem7)
        SuperToolTip7.Items.Add(ToolTipTitleItem14)
        Me.SpinEditA0039.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip7)})
        Me.SpinEditA0039.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0039.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0039.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0039.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0039.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0039.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0039.Properties.Mask.BeepOnError = True
        Me.SpinEditA0039.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0039.Properties.MaxLength = 3
        Me.SpinEditA0039.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0039.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0039.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0039.TabIndex = 161
        Me.SpinEditA0039.Tag = "045110725"
        Me.SpinEditA0039.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        '
        'SpinEditA0038
        '
        Me.SpinEditA0038.AllowDrop = True
        Me.SpinEditA0038.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0038.Location = New System.Drawing.Point(16, 68)
        Me.SpinEditA0038.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0038.Name = "SpinEditA0038"
        Me.SpinEditA0038.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0038.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0038.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0038.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0038.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0038.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0038.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0038.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0038.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0038.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem15.Text = " UP/DOWN Buttons"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem16.LeftIndent = 6
        ToolTipTitleItem16.Text = "Spin Settings"
        SuperToolTip8.Items.Add(ToolTipTitleItem15)
        SuperToolTip8.Items.Add(ToolTipItem10)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem16)
        Me.SpinEditA0038.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject12, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip8)})
        Me.SpinEditA0038.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0038.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0038.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0038.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0038.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0038.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0038.Properties.Mask.BeepOnError = True
        Me.SpinEditA0038.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0038.Properties.MaxLength = 3
        Me.SpinEditA0038.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0038.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0038.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0038.TabIndex = 160
        Me.SpinEditA0038.Tag = "044110675"
        Me.SpinEditA0038.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        '
        'SpinEditA0037
        '
        Me.SpinEditA0037.AllowDrop = True
        Me.SpinEditA0037.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0037.Location = New System.Drawing.Point(16, 32)
        Me.SpinEditA0037.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0037.Name = "SpinEditA0037"
        Me.SpinEditA0037.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0037.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0037.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0037.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0037.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0037.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0037.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0037.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0037.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0037.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem17.Text = " UP/DOWN Buttons"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or d" &
    "ecrease the value."
        ToolTipTitleItem18.LeftIndent = 6
        ToolTipTitleItem18.Text = "Spin Settings"
        SuperToolTip9.Items.Add(ToolTipTitleItem17)
        SuperToolTip9.Items.Add(ToolTipItem11)
        SuperToolTip9.Items.Add(ToolTipSeparatorItem9)
        SuperToolTip9.Items.Add(ToolTipTitleItem18)
        Me.SpinEditA0037.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip9)})
        Me.SpinEditA0037.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0037.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0037.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0037.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0037.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0037.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0037.Properties.Mask.BeepOnError = True
        Me.SpinEditA0037.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0037.Properties.MaxLength = 3
        Me.SpinEditA0037.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0037.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0037.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0037.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0037.TabIndex = 159
        Me.SpinEditA0037.Tag = "043110625"
        Me.SpinEditA0037.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn on delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
    "e associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these controls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control ty" &
    "pe."
        '
        'LabelControl96
        '
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.Options.UseFont = True
        Me.LabelControl96.Location = New System.Drawing.Point(100, 108)
        Me.LabelControl96.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl96.TabIndex = 158
        Me.LabelControl96.Text = "Channel Turn ON Delay"
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.Location = New System.Drawing.Point(100, 36)
        Me.LabelControl97.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl97.TabIndex = 157
        Me.LabelControl97.Text = "Maximum Channels ON"
        '
        'LabelControl98
        '
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.Location = New System.Drawing.Point(100, 72)
        Me.LabelControl98.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl98.TabIndex = 156
        Me.LabelControl98.Text = "Minimum Channels ON"
        '
        'LabelControl107
        '
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.Options.UseFont = True
        Me.LabelControl107.Location = New System.Drawing.Point(120, 8)
        Me.LabelControl107.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl107.TabIndex = 155
        Me.LabelControl107.Text = "BANK 2"
        '
        'XtraTabPage15
        '
        Me.XtraTabPage15.Controls.Add(Me.SpinEditA0042)
        Me.XtraTabPage15.Controls.Add(Me.SpinEditA0041)
        Me.XtraTabPage15.Controls.Add(Me.SpinEditA0040)
        Me.XtraTabPage15.Controls.Add(Me.LabelControl99)
        Me.XtraTabPage15.Controls.Add(Me.LabelControl116)
        Me.XtraTabPage15.Controls.Add(Me.LabelControl117)
        Me.XtraTabPage15.Controls.Add(Me.LabelControl113)
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(274, 151)
        Me.XtraTabPage15.Text = "B 3"
        '
        'SpinEditA0042
        '
        Me.SpinEditA0042.AllowDrop = True
        Me.SpinEditA0042.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0042.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0042.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0042.Name = "SpinEditA0042"
        Me.SpinEditA0042.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0042.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0042.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0042.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0042.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0042.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

    End Sub

End Class
