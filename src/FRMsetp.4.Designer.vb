Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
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
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem7 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem8 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem9 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'SpinEditA0005.Properties
        '
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.SpinEditA0005.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        Me.SpinEditA0005.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0005.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0005.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0005.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0005.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0005.Properties.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0005.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0005.Properties.Mask.BeepOnError = True
        Me.SpinEditA0005.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0005.Properties.MaxLength = 5
        Me.SpinEditA0005.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.SpinEditA0005.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0005.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0005.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0005.TabIndex = 18
        Me.SpinEditA0005.Tag = "006000101"
        Me.SpinEditA0005.ToolTip = "Set the channel differential"
        Me.SpinEditA0005.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0005.ToolTipTitle = "Temperature Set Point 1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(248, 135)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(126, 17)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Chan. Control Type"
        '
        'ComboBoxEditA0001
        '
        Me.ComboBoxEditA0001.Location = New System.Drawing.Point(24, 132)
        Me.ComboBoxEditA0001.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0001.Name = "ComboBoxEditA0001"
        Me.ComboBoxEditA0001.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0001.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0001.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0001.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0001.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0001.Properties.DropDownRows = 8
        Me.ComboBoxEditA0001.Properties.Items.AddRange(New Object() {"Standard ON - OFF", "Reserved Don't Use 1", "Reserved Don't Use 2", "Reserved Don't Use 3", "1 Sensor PID 4 - 20 ma", "3/4 Evp/Fan PID Split", "3/4 Evp/Fan PID Air ON", "DX EvapScan Control"})
        Me.ComboBoxEditA0001.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0001.Size = New System.Drawing.Size(216, 22)
        Me.ComboBoxEditA0001.TabIndex = 16
        Me.ComboBoxEditA0001.Tag = "112002091"
        Me.ComboBoxEditA0001.ToolTip = "For selecting the Channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control type." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(296, 92)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Set Point 4"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(112, 92)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Set Point 3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(296, 44)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "Set Point 2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(112, 44)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Set Point 1"
        '
        'SpinEditA0004
        '
        Me.SpinEditA0004.AllowDrop = True
        Me.SpinEditA0004.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0004.Location = New System.Drawing.Point(208, 88)
        Me.SpinEditA0004.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0004.Name = "SpinEditA0004"
        Me.SpinEditA0004.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0004.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0004.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0004.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0004.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0004.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0004.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0004.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0004.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem3.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.SpinEditA0004.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0004.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0004.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0004.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0004.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0004.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0004.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0004.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0004.Properties.Mask.BeepOnError = True
        Me.SpinEditA0004.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0004.Properties.MaxLength = 5
        Me.SpinEditA0004.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0004.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0004.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0004.TabIndex = 9
        Me.SpinEditA0004.Tag = "005310054"
        Me.SpinEditA0004.ToolTip = "Set the temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For set point number 4."
        Me.SpinEditA0004.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0004.ToolTipTitle = "Set Point."
        '
        'SpinEditA0003
        '
        Me.SpinEditA0003.AllowDrop = True
        Me.SpinEditA0003.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0003.Location = New System.Drawing.Point(24, 88)
        Me.SpinEditA0003.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0003.Name = "SpinEditA0003"
        Me.SpinEditA0003.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0003.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0003.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0003.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0003.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0003.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0003.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0003.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0003.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem5.Text = " UP/DOWN Buttons"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.SpinEditA0003.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        Me.SpinEditA0003.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0003.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0003.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0003.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0003.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0003.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0003.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0003.Properties.Mask.BeepOnError = True
        Me.SpinEditA0003.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0003.Properties.MaxLength = 5
        Me.SpinEditA0003.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0003.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0003.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0003.TabIndex = 8
        Me.SpinEditA0003.Tag = "005210044"
        Me.SpinEditA0003.ToolTip = "Set the temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For set point number 3."
        Me.SpinEditA0003.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0003.ToolTipTitle = "Set Point."
        '
        'SpinEditA0002
        '
        Me.SpinEditA0002.AllowDrop = True
        Me.SpinEditA0002.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0002.Location = New System.Drawing.Point(208, 40)
        Me.SpinEditA0002.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0002.Name = "SpinEditA0002"
        Me.SpinEditA0002.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0002.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0002.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0002.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0002.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0002.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0002.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0002.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0002.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem7.Text = " UP/DOWN Buttons"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        Me.SpinEditA0002.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        Me.SpinEditA0002.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0002.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0002.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0002.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0002.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0002.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0002.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0002.Properties.Mask.BeepOnError = True
        Me.SpinEditA0002.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0002.Properties.MaxLength = 5
        Me.SpinEditA0002.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0002.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0002.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0002.TabIndex = 7
        Me.SpinEditA0002.Tag = "005110034"
        Me.SpinEditA0002.ToolTip = "Set the temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For set point number 2."
        Me.SpinEditA0002.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0002.ToolTipTitle = "Set Point."
        '
        'SpinEditA0001
        '
        Me.SpinEditA0001.AllowDrop = True
        Me.SpinEditA0001.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0001.Location = New System.Drawing.Point(24, 40)
        Me.SpinEditA0001.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0001.Name = "SpinEditA0001"
        Me.SpinEditA0001.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0001.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0001.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0001.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0001.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0001.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0001.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0001.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0001.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem9.Text = " UP/DOWN Buttons"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "Spin Settings"
        SuperToolTip5.Items.Add(ToolTipTitleItem9)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem10)
        Me.SpinEditA0001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip5)})
        Me.SpinEditA0001.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0001.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0001.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0001.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0001.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0001.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0001.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0001.Properties.Mask.BeepOnError = True
        Me.SpinEditA0001.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0001.Properties.MaxLength = 5
        Me.SpinEditA0001.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0001.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0001.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0001.TabIndex = 6
        Me.SpinEditA0001.Tag = "005010024"
        Me.SpinEditA0001.ToolTip = "Set the temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For set point number 1."
        Me.SpinEditA0001.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0001.ToolTipTitle = "Set Point."
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(120, 180)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(127, 17)
        Me.LabelControl6.TabIndex = 20
        Me.LabelControl6.Text = "Channel Differential"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(24, 180)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(302, 17)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Set Point is set to the Bottom of the Differential"
        '
        'SpinEditA0008
        '
        Me.SpinEditA0008.AllowDrop = True
        Me.SpinEditA0008.EditValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0008.Location = New System.Drawing.Point(24, 336)
        Me.SpinEditA0008.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0008.Name = "SpinEditA0008"
        Me.SpinEditA0008.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0008.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0008.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0008.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0008.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0008.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0008.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0008.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0008.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem11.Text = " UP/DOWN Buttons"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem12.LeftIndent = 6
        ToolTipTitleItem12.Text = "Spin Settings"
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem12)
        Me.SpinEditA0008.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip6)})
        Me.SpinEditA0008.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0008.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0008.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0008.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0008.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0008.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0008.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0008.Properties.Mask.BeepOnError = True
        Me.SpinEditA0008.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0008.Properties.MaxLength = 5
        Me.SpinEditA0008.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.SpinEditA0008.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147418112})
        Me.SpinEditA0008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0008.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0008.TabIndex = 26
        Me.SpinEditA0008.Tag = "083002241"
        Me.SpinEditA0008.ToolTip = "Set the temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For set point number 1."
        Me.SpinEditA0008.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0008.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0010
        '
        Me.SpinEditA0010.AllowDrop = True
        Me.SpinEditA0010.EditValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0010.Location = New System.Drawing.Point(24, 304)
        Me.SpinEditA0010.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0010.Name = "SpinEditA0010"
        Me.SpinEditA0010.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0010.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0010.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0010.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0010.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0010.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0010.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0010.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0010.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem13.Text = " UP/DOWN Buttons"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "Spin Settings"
        SuperToolTip7.Items.Add(ToolTipTitleItem13)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.Items.Add(ToolTipSeparatorItem7)
        SuperToolTip7.Items.Add(ToolTipTitleItem14)
        Me.SpinEditA0010.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip7)})
        Me.SpinEditA0010.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0010.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0010.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0010.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0010.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0010.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0010.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0010.Properties.Mask.BeepOnError = True
        Me.SpinEditA0010.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0010.Properties.MaxLength = 5
        Me.SpinEditA0010.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.SpinEditA0010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0010.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0010.TabIndex = 28
        Me.SpinEditA0010.Tag = "036002261"
        Me.SpinEditA0010.ToolTip = "Settings for the indicated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions in the label to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right of the text box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0010.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0010.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0007
        '
        Me.SpinEditA0007.AllowDrop = True
        Me.SpinEditA0007.EditValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0007.Location = New System.Drawing.Point(24, 288)
        Me.SpinEditA0007.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0007.Name = "SpinEditA0007"
        Me.SpinEditA0007.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0007.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0007.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0007.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0007.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0007.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0007.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0007.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0007.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem15.Text = " UP/DOWN Buttons"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem16.LeftIndent = 6
        ToolTipTitleItem16.Text = "Spin Settings"
        SuperToolTip8.Items.Add(ToolTipTitleItem15)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem16)
        Me.SpinEditA0007.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip8)})
        Me.SpinEditA0007.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0007.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0007.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0007.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0007.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0007.Properties.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0007.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0007.Properties.Mask.BeepOnError = True
        Me.SpinEditA0007.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0007.Properties.MaxLength = 5
        Me.SpinEditA0007.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.SpinEditA0007.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0007.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0007.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0007.TabIndex = 25
        Me.SpinEditA0007.Tag = "121002231"
        Me.SpinEditA0007.ToolTip = "Settings for the indicated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions in the label to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right of the text box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0007.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0007.ToolTipTitle = "Temperature Set Point 1"
        '
        'SpinEditA0009
        '
        Me.SpinEditA0009.AllowDrop = True
        Me.SpinEditA0009.EditValue = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.SpinEditA0009.Location = New System.Drawing.Point(24, 272)
        Me.SpinEditA0009.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0009.Name = "SpinEditA0009"
        Me.SpinEditA0009.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0009.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0009.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0009.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0009.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0009.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0009.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0009.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0009.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem17.Text = " UP/DOWN Buttons"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem18.LeftIndent = 6
        ToolTipTitleItem18.Text = "Spin Settings"
        SuperToolTip9.Items.Add(ToolTipTitleItem17)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.Items.Add(ToolTipSeparatorItem9)
        SuperToolTip9.Items.Add(ToolTipTitleItem18)
        Me.SpinEditA0009.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Default, "", 14, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip9)})
        Me.SpinEditA0009.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0009.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0009.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0009.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0009.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0009.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    End Sub

End Class
