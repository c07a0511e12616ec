Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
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
        Me.SpinEditA0053.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0053.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0053.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0053.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0053.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0053.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or" & _
    " decrease the value."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.SpinEditA0053.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        Me.SpinEditA0053.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0053.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0053.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0053.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0053.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0053.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0053.Properties.Mask.BeepOnError = True
        Me.SpinEditA0053.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0053.Properties.MaxLength = 4
        Me.SpinEditA0053.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.SpinEditA0053.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0053.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0053.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0053.TabIndex = 197
        Me.SpinEditA0053.Tag = "061311035"
        Me.SpinEditA0053.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and u" & _
    "nloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0053.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0053.ToolTipTitle = "Compressor"
        Me.ComboBoxEditA0014.Location = New System.Drawing.Point(56, 80)
        Me.ComboBoxEditA0014.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0014.Name = "ComboBoxEditA0014"
        Me.ComboBoxEditA0014.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0014.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0014.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0014.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0014.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0014.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0014.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0014.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0014.Properties.Items.AddRange(New Object() {"Pressure", "Temperature"})
        Me.ComboBoxEditA0014.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0014.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0014.TabIndex = 196
        Me.ComboBoxEditA0014.Tag = "082302215"
        Me.ComboBoxEditA0014.ToolTip = "Select either pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s" & _
    "tarting, loading, running," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " uloading and stopping."
        Me.ComboBoxEditA0014.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0014.ToolTipTitle = "Compressor Control"
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl24.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl24.Controls.Add(Me.LabelControl183)
        Me.GroupControl24.Controls.Add(Me.SpinEditA0098)
        Me.GroupControl24.Controls.Add(Me.LabelControl184)
        Me.GroupControl24.Controls.Add(Me.SpinEditA0093)
        Me.GroupControl24.Location = New System.Drawing.Point(792, 224)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(200, 120)
        Me.GroupControl24.TabIndex = 195
        Me.GroupControl24.Text = "Liquid Pump"
        Me.LabelControl183.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl183.Appearance.Options.UseFont = True
        Me.LabelControl183.Location = New System.Drawing.Point(88, 84)
        Me.LabelControl183.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl183.Name = "LabelControl183"
        Me.LabelControl183.Size = New System.Drawing.Size(94, 17)
        Me.LabelControl183.TabIndex = 166
        Me.LabelControl183.Text = "Reprime (sec)"
        Me.SpinEditA0098.AllowDrop = True
        Me.SpinEditA0098.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0098.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0098.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0098.Name = "SpinEditA0098"
        Me.SpinEditA0098.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0098.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0098.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0098.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0098.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0098.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0098.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0098.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0098.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0098.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem3.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or" & _
    " decrease the value."
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.SpinEditA0098.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0098.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0098.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0098.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0098.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0098.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0098.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0098.Properties.Mask.BeepOnError = True
        Me.SpinEditA0098.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0098.Properties.MaxLength = 4
        Me.SpinEditA0098.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0098.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0098.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0098.TabIndex = 165
        Me.SpinEditA0098.Tag = "069311895"
        Me.SpinEditA0098.ToolTip = "Set the time in seconds for the liquid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pump to turn on and off" & _
    " because of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loss of pressure meaning that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump is cavitating."
        Me.SpinEditA0098.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0098.ToolTipTitle = "Liquid Pump Reprime Time."
        Me.LabelControl184.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl184.Appearance.Options.UseFont = True
        Me.LabelControl184.Location = New System.Drawing.Point(88, 44)
        Me.LabelControl184.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl184.Name = "LabelControl184"
        Me.LabelControl184.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl184.TabIndex = 164
        Me.LabelControl184.Text = "Set Point (KPA)"
        Me.SpinEditA0093.AllowDrop = True
        Me.SpinEditA0093.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0093.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0093.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0093.Name = "SpinEditA0093"
        Me.SpinEditA0093.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0093.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0093.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0093.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0093.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0093.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0093.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0093.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0093.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0093.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem5.Text = " UP/DOWN Buttons"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or" & _
    " decrease the value."
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.SpinEditA0093.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        Me.SpinEditA0093.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0093.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0093.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0093.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0093.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0093.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0093.Properties.Mask.BeepOnError = True
        Me.SpinEditA0093.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0093.Properties.MaxLength = 4
        Me.SpinEditA0093.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0093.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0093.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0093.TabIndex = 153
        Me.SpinEditA0093.Tag = "068311845"
        Me.SpinEditA0093.ToolTip = "Set the pressure set point at which the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump must be at." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not reached, the liquid pump will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop and start (repri" & _
    "me time) until" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the correct pressure is reached."
        Me.SpinEditA0093.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0093.ToolTipTitle = "Liquid Pump Set Point."
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl25.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl25.Controls.Add(Me.LabelControl185)
        Me.GroupControl25.Controls.Add(Me.LabelControl186)
        Me.GroupControl25.Controls.Add(Me.ComboBoxEditA0028)
        Me.GroupControl25.Controls.Add(Me.ComboBoxEditA0027)
        Me.GroupControl25.Location = New System.Drawing.Point(792, 104)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(200, 112)
        Me.GroupControl25.TabIndex = 194
        Me.GroupControl25.Text = "Compressor Rotation"
        Me.LabelControl185.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl185.Appearance.Options.UseFont = True
        Me.LabelControl185.Location = New System.Drawing.Point(96, 76)
        Me.LabelControl185.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl185.Name = "LabelControl185"
        Me.LabelControl185.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl185.TabIndex = 164
        Me.LabelControl185.Text = "Rotate Time"
        Me.LabelControl186.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl186.Appearance.Options.UseFont = True
        Me.LabelControl186.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl186.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl186.Name = "LabelControl186"
        Me.LabelControl186.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl186.TabIndex = 163
        Me.LabelControl186.Text = "Order Type"
        Me.ComboBoxEditA0028.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxEditA0028.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0028.Name = "ComboBoxEditA0028"
        Me.ComboBoxEditA0028.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0028.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0028.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0028.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0028.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0028.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0028.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0028.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0028.Properties.Items.AddRange(New Object() {"Weekly", "Monthly"})
        Me.ComboBoxEditA0028.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0028.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0028.TabIndex = 162
        Me.ComboBoxEditA0028.Tag = "064301795"
        Me.ComboBoxEditA0028.ToolTip = "Set wether the compessors are to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rotate weekly or monthly" & _
    " depending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on wether the order type is set to Rotate."
        Me.ComboBoxEditA0028.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0028.ToolTipTitle = "Compressor Rotate Time."
        Me.ComboBoxEditA0027.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0027.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0027.Name = "ComboBoxEditA0027"
        Me.ComboBoxEditA0027.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0027.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0027.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0027.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0027.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0027.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0027.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0027.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0027.Properties.Items.AddRange(New Object() {"Fixed", "Rotate"})
        Me.ComboBoxEditA0027.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0027.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0027.TabIndex = 161
        Me.ComboBoxEditA0027.Tag = "063301745"
        Me.ComboBoxEditA0027.ToolTip = "Sets the type for the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to turn on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Either Fixed (set manualy" & _
    ") or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rotate (rotate weekly or monthly)."
        Me.ComboBoxEditA0027.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0027.ToolTipTitle = "Compressor Order Type."
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl26.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl26.Controls.Add(Me.LabelControlA09)
        Me.GroupControl26.Controls.Add(Me.SpinEditA0088)
        Me.GroupControl26.Location = New System.Drawing.Point(792, 16)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(200, 80)
        Me.GroupControl26.TabIndex = 193
        Me.GroupControl26.Text = "Compressors in Bank 4"
        Me.LabelControlA09.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA09.Appearance.Options.UseFont = True
        Me.LabelControlA09.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA09.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA09.Name = "LabelControlA09"
        Me.LabelControlA09.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA09.TabIndex = 164
        Me.LabelControlA09.Text = "1 to 2"
        Me.SpinEditA0088.AllowDrop = True
        Me.SpinEditA0088.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0088.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0088.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0088.Name = "SpinEditA0088"
        Me.SpinEditA0088.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0088.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0088.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0088.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0088.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0088.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0088.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0088.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0088.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0088.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem7.Text = " UP/DOWN Buttons"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or" & _
    " decrease the value."
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        Me.SpinEditA0088.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        Me.SpinEditA0088.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0088.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0088.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0088.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0088.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0088.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0088.Properties.Mask.BeepOnError = True
        Me.SpinEditA0088.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0088.Properties.MaxLength = 4
        Me.SpinEditA0088.Properties.MaxValue = New Decimal(New Integer() {27, 0, 0, 0})
        Me.SpinEditA0088.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0088.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0088.TabIndex = 153
        Me.SpinEditA0088.Tag = "022301585"
        Me.SpinEditA0088.ToolTip = "Sets the number of compressors in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will" &
    " indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor numbers that will be in this bank."
        Me.SpinEditA0088.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0088.ToolTipTitle = "Compessors in this Bank."
        Me.PanelControl24.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl24.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl24.Appearance.Options.UseBackColor = True
        Me.PanelControl24.Appearance.Options.UseBorderColor = True
        Me.PanelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl24.Location = New System.Drawing.Point(384, 218)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl24.TabIndex = 192
        Me.PanelControl25.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl25.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl25.Appearance.Options.UseBackColor = True
        Me.PanelControl25.Appearance.Options.UseBorderColor = True
        Me.PanelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl25.Location = New System.Drawing.Point(272, 178)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl25.TabIndex = 190
        Me.PanelControl26.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl26.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl26.Appearance.Options.UseBackColor = True
        Me.PanelControl26.Appearance.Options.UseBorderColor = True
        Me.PanelControl26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl26.Location = New System.Drawing.Point(384, 306)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl26.TabIndex = 189
        Me.PanelControl27.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl27.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl27.Appearance.Options.UseBackColor = True
        Me.PanelControl27.Appearance.Options.UseBorderColor = True
        Me.PanelControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl27.Location = New System.Drawing.Point(384, 42)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl27.TabIndex = 188
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl27.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl27.Controls.Add(Me.TextEdit5)
        Me.GroupControl27.Controls.Add(Me.SimpleButton5)
        Me.GroupControl27.Location = New System.Drawing.Point(8, 352)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl27.TabIndex = 187
        Me.GroupControl27.Text = "Compressor Turn ON Order (Bank 4)"
        Me.TextEdit5.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Properties.UseReadOnlyAppearance = False
        Me.TextEdit5.Size = New System.Drawing.Size(832, 22)
        Me.TextEdit5.TabIndex = 164
        Me.TextEdit5.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y" & _
    "ou cannot edit this text box."
        Me.TextEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit5.ToolTipTitle = "Compressor Order Display."
        Me.SimpleButton5.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton5.TabIndex = 163
        Me.SimpleButton5.Text = "Set Order"
        Me.SimpleButton5.ToolTip = resources.GetString("SimpleButton5.ToolTip")
        Me.SimpleButton5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton5.ToolTipTitle = "Compressor Turn on Order."
        Me.PanelControl28.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl28.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl28.Appearance.Options.UseBackColor = True
        Me.PanelControl28.Appearance.Options.UseBorderColor = True
        Me.PanelControl28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl28.Location = New System.Drawing.Point(377, 16)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(5, 328)
        Me.PanelControl28.TabIndex = 186
        Me.XtraTabPage5.Controls.Add(Me.LabelControl188)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl189)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl190)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl191)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl192)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl193)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl194)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl195)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl196)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl197)
        Me.XtraTabPage5.Controls.Add(Me.ComboBoxEditA0020)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl198)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl30)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0059)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0069)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0084)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0064)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0074)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0079)
        Me.XtraTabPage5.Controls.Add(Me.SpinEditA0054)
        Me.XtraTabPage5.Controls.Add(Me.ComboBoxEditA0015)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl28)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl29)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl30)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl31)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl32)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl33)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl34)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl31)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl35)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XtraTabPage5.Size = New System.Drawing.Size(1026, 433)
        Me.XtraTabPage5.Text = "Bank 5 Compressors"
        Me.LabelControl188.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl188.Appearance.Options.UseFont = True
        Me.LabelControl188.Appearance.Options.UseTextOptions = True
        Me.LabelControl188.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl188.AppearanceHovered.Options.UseFont = True
        Me.LabelControl188.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl188.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.Location = New System.Drawing.Point(56, 240)
        Me.LabelControl188.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl188.Name = "LabelControl188"
        Me.LabelControl188.Size = New System.Drawing.Size(138, 32)
        Me.LabelControl188.TabIndex = 215
        Me.LabelControl188.Text = "Compressor ON or OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Channel"
        Me.LabelControl189.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl189.Appearance.Options.UseFont = True
        Me.LabelControl189.Appearance.Options.UseTextOptions = True
        Me.LabelControl189.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl189.AppearanceHovered.Options.UseFont = True
        Me.LabelControl189.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl189.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.Location = New System.Drawing.Point(40, 40)
        Me.LabelControl189.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl189.Name = "LabelControl189"
        Me.LabelControl189.Size = New System.Drawing.Size(182, 32)
        Me.LabelControl189.TabIndex = 214
        Me.LabelControl189.Text = "Control on Pressure (Chan 213)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature (Chan 200)"
        Me.LabelControl190.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl190.Appearance.Options.UseFont = True
        Me.LabelControl190.Location = New System.Drawing.Point(440, 112)
        Me.LabelControl190.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl190.Name = "LabelControl190"
        Me.LabelControl190.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl190.TabIndex = 213
        Me.LabelControl190.Text = "100 KPA"
        Me.LabelControl191.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl191.Appearance.Options.UseFont = True
        Me.LabelControl191.Location = New System.Drawing.Point(440, 232)
        Me.LabelControl191.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl191.Name = "LabelControl191"
        Me.LabelControl191.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl191.TabIndex = 212
        Me.LabelControl191.Text = "100 KPA"
        Me.LabelControl192.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl192.Appearance.Options.UseFont = True
        Me.LabelControl192.Location = New System.Drawing.Point(592, 300)
        Me.LabelControl192.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl192.Name = "LabelControl192"
        Me.LabelControl192.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl192.TabIndex = 211
        Me.LabelControl192.Text = "Pump Down KPA / oC"
        Me.LabelControl193.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl193.Appearance.Options.UseFont = True
        Me.LabelControl193.Location = New System.Drawing.Point(640, 212)
        Me.LabelControl193.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl193.Name = "LabelControl193"
        Me.LabelControl193.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl193.TabIndex = 210
        Me.LabelControl193.Text = "Unload (SEC)"
        Me.LabelControl194.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl194.Appearance.Options.UseFont = True
        Me.LabelControl194.Location = New System.Drawing.Point(536, 172)
        Me.LabelControl194.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl194.Name = "LabelControl194"
        Me.LabelControl194.Size = New System.Drawing.Size(133, 17)
        Me.LabelControl194.TabIndex = 209
        Me.LabelControl194.Text = "Differential KPA / oC"
        Me.LabelControl195.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl195.Appearance.Options.UseFont = True
        Me.LabelControl195.Location = New System.Drawing.Point(640, 132)
        Me.LabelControl195.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl195.Name = "LabelControl195"
        Me.LabelControl195.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl195.TabIndex = 208
        Me.LabelControl195.Text = "Slow Load (SEC)"
        Me.LabelControl196.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl196.Appearance.Options.UseFont = True
        Me.LabelControl196.Location = New System.Drawing.Point(640, 76)
        Me.LabelControl196.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl196.TabIndex = 207
        Me.LabelControl196.Text = "Fast Load (SEC)"
    End Sub
End Class
