Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions101 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject101 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip101 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem101 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem101 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem101 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem102 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions104 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject104 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip104 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem106 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem104 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem104 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem109 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions112 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject120 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip111 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem112 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem111 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem111 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem115 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LabelControl200.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl200.TabIndex = 164
        Me.LabelControl200.Text = "Set Point (KPA)"
        Me.SpinEditA0094.AllowDrop = True
        Me.SpinEditA0094.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0094.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0094.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0094.Name = "SpinEditA0094"
        Me.SpinEditA0094.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0094.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0094.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0094.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0094.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0094.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0094.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0094.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0094.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0094.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem101.Text = " UP/DOWN Buttons"
        ToolTipItem101.LeftIndent = 6
        ToolTipItem101.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem102.LeftIndent = 6
        ToolTipTitleItem102.Text = "Spin Settings"
        SuperToolTip101.Items.Add(ToolTipTitleItem101)
        SuperToolTip101.Items.Add(ToolTipItem101)
        SuperToolTip101.Items.Add(ToolTipSeparatorItem101)
        SuperToolTip101.Items.Add(ToolTipTitleItem102)
        Me.SpinEditA0094.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default], "", 14, True, True, False, EditorButtonImageOptions101, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject101, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip101)})
        Me.SpinEditA0094.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0094.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0094.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0094.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0094.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0094.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0094.Properties.Mask.BeepOnError = True
        Me.SpinEditA0094.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0094.Properties.MaxLength = 4
        Me.SpinEditA0094.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0094.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0094.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0094.TabIndex = 153
        Me.SpinEditA0094.Tag = "068411855"
        Me.SpinEditA0094.ToolTip = "Set the pressure set point at which the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump must be at." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not reached, the liq" & _
    "uid pump will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop and start (reprime time) until" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the correct pressure is reached."
        Me.SpinEditA0094.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0094.ToolTipTitle = "Liquid Pump Set Point."
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl29.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl29.Controls.Add(Me.LabelControl201)
        Me.GroupControl29.Controls.Add(Me.LabelControl202)
        Me.GroupControl29.Controls.Add(Me.ComboBoxEditA0030)
        Me.GroupControl29.Controls.Add(Me.ComboBoxEditA0029)
        Me.GroupControl29.Location = New System.Drawing.Point(792, 104)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(200, 112)
        Me.GroupControl29.TabIndex = 194
        Me.GroupControl29.Text = "Compressor Rotation"
        Me.LabelControl201.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.Appearance.Options.UseFont = True
        Me.LabelControl201.Location = New System.Drawing.Point(96, 76)
        Me.LabelControl201.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl201.Name = "LabelControl201"
        Me.LabelControl201.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl201.TabIndex = 164
        Me.LabelControl201.Text = "Rotate Time"
        Me.LabelControl202.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.Appearance.Options.UseFont = True
        Me.LabelControl202.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl202.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl202.Name = "LabelControl202"
        Me.LabelControl202.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl202.TabIndex = 163
        Me.LabelControl202.Text = "Order Type"
        Me.ComboBoxEditA0030.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxEditA0030.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0030.Name = "ComboBoxEditA0030"
        Me.ComboBoxEditA0030.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0030.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0030.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0030.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0030.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0030.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0030.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0030.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0030.Properties.Items.AddRange(New Object() {"Weekly", "Monthly"})
        Me.ComboBoxEditA0030.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxEditA0030.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0030.TabIndex = 162
        Me.ComboBoxEditA0030.Tag = "064401805"
        Me.ComboBoxEditA0030.ToolTip = "Set wether the compessors are to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rotate weekly or monthly depending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on wether the order type is set to R" & _
    "otate."
        Me.ComboBoxEditA0030.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0030.ToolTipTitle = "Compressor Rotate Time."
        Me.ComboBoxEditA0029.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0029.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0029.Name = "ComboBoxEditA0029"
        Me.ComboBoxEditA0029.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0029.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0029.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0029.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0029.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0029.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0029.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0029.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0029.Properties.Items.AddRange(New Object() {"Fixed", "Rotate"})
        Me.ComboBoxEditA0029.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0029.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxEditA0029.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0029.TabIndex = 161
        Me.ComboBoxEditA0029.Tag = "063401755"
        Me.ComboBoxEditA0029.ToolTip = "Sets the type for the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to turn on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Either Fixed (set manualy) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rota" & _
    "te (rotate weekly or monthly)."
        Me.ComboBoxEditA0029.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0029.ToolTipTitle = "Compressor Order Type."
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl30.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl30.Controls.Add(Me.LabelControlA10)
        Me.GroupControl30.Controls.Add(Me.SpinEditA0089)
        Me.GroupControl30.Location = New System.Drawing.Point(792, 16)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(200, 80)
        Me.GroupControl30.TabIndex = 193
        Me.GroupControl30.Text = "Compressors in Bank 5"
        Me.LabelControlA10.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA10.Appearance.Options.UseFont = True
        Me.LabelControlA10.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA10.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA10.Name = "LabelControlA10"
        Me.LabelControlA10.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA10.TabIndex = 164
        Me.LabelControlA10.Text = "1 to 2"
        Me.SpinEditA0089.AllowDrop = True
        Me.SpinEditA0089.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0089.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0089.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0089.Name = "SpinEditA0089"
        Me.SpinEditA0089.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0089.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0089.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0089.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0089.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0089.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0089.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0089.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0089.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0089.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem106.Text = " UP/DOWN Buttons"
        ToolTipItem104.LeftIndent = 6
        ToolTipItem104.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem109.LeftIndent = 6
        ToolTipTitleItem109.Text = "Spin Settings"
        SuperToolTip104.Items.Add(ToolTipTitleItem106)
        SuperToolTip104.Items.Add(ToolTipItem104)
        SuperToolTip104.Items.Add(ToolTipSeparatorItem104)
        SuperToolTip104.Items.Add(ToolTipTitleItem109)
        Me.SpinEditA0089.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default], "", 14, True, True, False, EditorButtonImageOptions104, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject104, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip104)})
        Me.SpinEditA0089.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0089.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0089.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0089.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0089.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0089.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0089.Properties.Mask.BeepOnError = True
        Me.SpinEditA0089.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0089.Properties.MaxLength = 4
        Me.SpinEditA0089.Properties.MaxValue = New Decimal(New Integer() {27, 0, 0, 0})
        Me.SpinEditA0089.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0089.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0089.TabIndex = 153
        Me.SpinEditA0089.Tag = "022401595"
        Me.SpinEditA0089.ToolTip = "Sets the number of compressors in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate" & _
    " the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor numbers that will be in this bank."
        Me.SpinEditA0089.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0089.ToolTipTitle = "Compessors in this Bank."
        Me.PanelControl31.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl31.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl31.Appearance.Options.UseBackColor = True
        Me.PanelControl31.Appearance.Options.UseBorderColor = True
        Me.PanelControl31.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl31.Location = New System.Drawing.Point(384, 218)
        Me.PanelControl31.Name = "PanelControl31"
        Me.PanelControl31.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl31.TabIndex = 192
        Me.PanelControl32.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl32.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl32.Appearance.Options.UseBackColor = True
        Me.PanelControl32.Appearance.Options.UseBorderColor = True
        Me.PanelControl32.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl32.Location = New System.Drawing.Point(272, 178)
        Me.PanelControl32.Name = "PanelControl32"
        Me.PanelControl32.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl32.TabIndex = 190
        Me.PanelControl33.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl33.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl33.Appearance.Options.UseBackColor = True
        Me.PanelControl33.Appearance.Options.UseBorderColor = True
        Me.PanelControl33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl33.Location = New System.Drawing.Point(384, 306)
        Me.PanelControl33.Name = "PanelControl33"
        Me.PanelControl33.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl33.TabIndex = 189
        Me.PanelControl34.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl34.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl34.Appearance.Options.UseBackColor = True
        Me.PanelControl34.Appearance.Options.UseBorderColor = True
        Me.PanelControl34.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl34.Location = New System.Drawing.Point(384, 42)
        Me.PanelControl34.Name = "PanelControl34"
        Me.PanelControl34.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl34.TabIndex = 188
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl31.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl31.Controls.Add(Me.TextEdit6)
        Me.GroupControl31.Controls.Add(Me.SimpleButton6)
        Me.GroupControl31.Location = New System.Drawing.Point(8, 352)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl31.TabIndex = 187
        Me.GroupControl31.Text = "Compressor Turn ON Order (Bank 5)"
        Me.TextEdit6.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Properties.UseReadOnlyAppearance = False
        Me.TextEdit6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEdit6.Size = New System.Drawing.Size(832, 22)
        Me.TextEdit6.TabIndex = 165
        Me.TextEdit6.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box."
        Me.TextEdit6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit6.ToolTipTitle = "Compressor Order Display."
        Me.SimpleButton6.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton6.TabIndex = 163
        Me.SimpleButton6.Text = "Set Order"
        Me.SimpleButton6.ToolTip = resources.GetString("SimpleButton6.ToolTip")
        Me.SimpleButton6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton6.ToolTipTitle = "Compressor Turn on Order."
        Me.PanelControl35.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl35.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl35.Appearance.Options.UseBackColor = True
        Me.PanelControl35.Appearance.Options.UseBorderColor = True
        Me.PanelControl35.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl35.Location = New System.Drawing.Point(377, 16)
        Me.PanelControl35.Name = "PanelControl35"
        Me.PanelControl35.Size = New System.Drawing.Size(5, 328)
        Me.PanelControl35.TabIndex = 186
        Me.Text1.Location = New System.Drawing.Point(56, 568)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(344, 20)
        Me.Text1.TabIndex = 201
        Me.Text1.Visible = False
        Me.PanelA004.Controls.Add(Me.XtraTabControl6)
        Me.PanelA004.Controls.Add(Me.GroupControl35)
        Me.PanelA004.Controls.Add(Me.LabelControl213)
        Me.PanelA004.Controls.Add(Me.ComboBoxEditA0036)
        Me.PanelA004.Controls.Add(Me.SimpleButton7)
        Me.PanelA004.Controls.Add(Me.CheckEditA0040)
        Me.PanelA004.Location = New System.Drawing.Point(1672, 24)
        Me.PanelA004.Name = "PanelA004"
        Me.PanelA004.Size = New System.Drawing.Size(96, 520)
        Me.PanelA004.TabIndex = 150
        Me.XtraTabControl6.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl6.Appearance.Options.UseFont = True
        Me.XtraTabControl6.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl6.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl6.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl6.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl6.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl6.Location = New System.Drawing.Point(1, 0)
        Me.XtraTabControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl6.MultiLine = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl6.Name = "XtraTabControl6"
        Me.XtraTabControl6.SelectedTabPage = Me.XtraTabPage25
        Me.XtraTabControl6.Size = New System.Drawing.Size(1008, 376)
        Me.XtraTabControl6.TabIndex = 200
        Me.XtraTabControl6.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage25, Me.XtraTabPage27, Me.XtraTabPage28, Me.XtraTabPage29, Me.XtraTabPage26})
        Me.XtraTabPage25.Controls.Add(Me.GroupControl32)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl208)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl209)
        Me.XtraTabPage25.Controls.Add(Me.PanelControl38)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl210)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl207)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl211)
        Me.XtraTabPage25.Controls.Add(Me.GroupControl33)
        Me.XtraTabPage25.Controls.Add(Me.LabelControl212)
        Me.XtraTabPage25.Controls.Add(Me.GroupControl34)
        Me.XtraTabPage25.Controls.Add(Me.PanelControl37)
        Me.XtraTabPage25.Controls.Add(Me.PanelControl40)
        Me.XtraTabPage25.Controls.Add(Me.SpinEditA0105)
        Me.XtraTabPage25.Controls.Add(Me.PanelControl39)
        Me.XtraTabPage25.Controls.Add(Me.SpinEditA0100)
        Me.XtraTabPage25.Controls.Add(Me.SpinEditA0115)
        Me.XtraTabPage25.Controls.Add(Me.SpinEditA0110)
        Me.XtraTabPage25.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage25.Name = "XtraTabPage25"
        Me.XtraTabPage25.Size = New System.Drawing.Size(1002, 345)
        Me.XtraTabPage25.Text = "Bank 1 Condensers"
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl32.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl32.Controls.Add(Me.TextEdit7)
        Me.GroupControl32.Controls.Add(Me.SimpleButton8)
        Me.GroupControl32.Location = New System.Drawing.Point(7, 264)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl32.TabIndex = 3
        Me.GroupControl32.Text = "Condenser Turn ON Order (Bank 1)"
        Me.TextEdit7.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Properties.UseReadOnlyAppearance = False
        Me.TextEdit7.Size = New System.Drawing.Size(832, 20)
        Me.TextEdit7.TabIndex = 164
        Me.TextEdit7.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box."
        Me.TextEdit7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit7.ToolTipTitle = "Compressor Order Display."
        Me.SimpleButton8.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton8.TabIndex = 163
        Me.SimpleButton8.Text = "Set Order"
        Me.SimpleButton8.ToolTip = resources.GetString("SimpleButton8.ToolTip")
        Me.SimpleButton8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton8.ToolTipTitle = "Compressor Turn on Order."
        Me.LabelControl208.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl208.Appearance.Options.UseFont = True
        Me.LabelControl208.Location = New System.Drawing.Point(440, 188)
        Me.LabelControl208.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl208.Name = "LabelControl208"
        Me.LabelControl208.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl208.TabIndex = 198
        Me.LabelControl208.Text = "100 KPA"
        Me.LabelControl209.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl209.Appearance.Options.UseFont = True
        Me.LabelControl209.Location = New System.Drawing.Point(640, 168)
        Me.LabelControl209.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl209.Name = "LabelControl209"
        Me.LabelControl209.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl209.TabIndex = 197
        Me.LabelControl209.Text = "Unload (SEC)"
        Me.PanelControl38.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl38.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl38.Appearance.Options.UseBackColor = True
        Me.PanelControl38.Appearance.Options.UseBorderColor = True
        Me.PanelControl38.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl38.Location = New System.Drawing.Point(384, 174)
        Me.PanelControl38.Name = "PanelControl38"
        Me.PanelControl38.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl38.TabIndex = 189
        Me.LabelControl210.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl210.Appearance.Options.UseFont = True
        Me.LabelControl210.Location = New System.Drawing.Point(536, 128)
        Me.LabelControl210.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl210.Name = "LabelControl210"
        Me.LabelControl210.Size = New System.Drawing.Size(112, 17)
        Me.LabelControl210.TabIndex = 196
        Me.LabelControl210.Text = "Differential (KPA)"
        Me.LabelControl207.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl207.Appearance.Options.UseFont = True
        Me.LabelControl207.Location = New System.Drawing.Point(440, 68)
        Me.LabelControl207.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl207.Name = "LabelControl207"
        Me.LabelControl207.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl207.TabIndex = 199
        Me.LabelControl207.Text = "100 KPA"
        Me.LabelControl211.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl211.Appearance.Options.UseFont = True
        Me.LabelControl211.Location = New System.Drawing.Point(640, 88)
        Me.LabelControl211.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl211.Name = "LabelControl211"
        Me.LabelControl211.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl211.TabIndex = 195
        Me.LabelControl211.Text = "Load (SEC)"
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl33.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl33.Controls.Add(Me.LabelControlA11)
        Me.GroupControl33.Controls.Add(Me.SpinEditA0120)
        Me.GroupControl33.Location = New System.Drawing.Point(744, 24)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(248, 88)
        Me.GroupControl33.TabIndex = 10
        Me.GroupControl33.Text = "Condensers in Bank 1"
        Me.LabelControlA11.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA11.Appearance.Options.UseFont = True
        Me.LabelControlA11.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA11.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA11.Name = "LabelControlA11"
        Me.LabelControlA11.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA11.TabIndex = 164
        Me.LabelControlA11.Text = "1 to 2"
        Me.SpinEditA0120.AllowDrop = True
        Me.SpinEditA0120.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0120.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0120.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0120.Name = "SpinEditA0120"
        Me.SpinEditA0120.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0120.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0120.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0120.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0120.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0120.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0120.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0120.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0120.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0120.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem112.Text = " UP/DOWN Buttons"
        ToolTipItem111.LeftIndent = 6
        ToolTipItem111.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem115.LeftIndent = 6
        ToolTipTitleItem115.Text = "Spin Settings"
        SuperToolTip111.Items.Add(ToolTipTitleItem112)
        SuperToolTip111.Items.Add(ToolTipItem111)
        SuperToolTip111.Items.Add(ToolTipSeparatorItem111)
        SuperToolTip111.Items.Add(ToolTipTitleItem115)
        Me.SpinEditA0120.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default], "", 14, True, True, False, EditorButtonImageOptions112, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject120, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip111)})
        Me.SpinEditA0120.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0120.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0120.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0120.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0120.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0120.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0120.Properties.Mask.BeepOnError = True
        Me.SpinEditA0120.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0120.Properties.MaxLength = 4
        Me.SpinEditA0120.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.SpinEditA0120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0120.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0120.TabIndex = 153
        Me.SpinEditA0120.Tag = "025001605"
        Me.SpinEditA0120.ToolTip = "Sets the number of condensers in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate" & _
    " the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condenser numbers that will be in this bank."
        Me.SpinEditA0120.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0120.ToolTipTitle = "Condenser."
        Me.LabelControl212.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl212.Appearance.Options.UseFont = True
        Me.LabelControl212.Location = New System.Drawing.Point(40, 128)
        Me.LabelControl212.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl212.Name = "LabelControl212"
        Me.LabelControl212.Size = New System.Drawing.Size(135, 17)
        Me.LabelControl212.TabIndex = 194
        Me.LabelControl212.Text = "Condenser Set Point"
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl34.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl34.Controls.Add(Me.LabelControl206)
        Me.GroupControl34.Controls.Add(Me.ComboBoxEditA0031)
        Me.GroupControl34.Controls.Add(Me.LabelControl205)
        Me.GroupControl34.Controls.Add(Me.SpinEditA0125)
        Me.GroupControl34.Location = New System.Drawing.Point(744, 128)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(248, 120)
        Me.GroupControl34.TabIndex = 11
        Me.GroupControl34.Text = "Automatic Reset High Level Alarm"
        Me.LabelControl206.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl206.Appearance.Options.UseFont = True
        Me.LabelControl206.Location = New System.Drawing.Point(112, 43)
        Me.LabelControl206.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl206.Name = "LabelControl206"
        Me.LabelControl206.Size = New System.Drawing.Size(123, 17)
        Me.LabelControl206.TabIndex = 166
        Me.LabelControl206.Text = "Automatic / Manual"
        Me.ComboBoxEditA0031.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0031.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0031.Name = "ComboBoxEditA0031"
        Me.ComboBoxEditA0031.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0031.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0031.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0031.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0031.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0031.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0031.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0031.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0031.Properties.Items.AddRange(New Object() {"Manual", "Automatic"})
        Me.ComboBoxEditA0031.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0031.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0031.TabIndex = 165
        Me.ComboBoxEditA0031.Tag = "107001965"
        Me.ComboBoxEditA0031.ToolTip = "Sets wether the high level alrm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be automaticly reset or not."
        Me.ComboBoxEditA0031.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0031.ToolTipTitle = "Condenser."
        Me.LabelControl205.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.Appearance.Options.UseFont = True
        Me.LabelControl205.Location = New System.Drawing.Point(112, 84)
        Me.LabelControl205.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl205.TabIndex = 164
        Me.LabelControl205.Text = "Auto Reset (Min)"
        Me.SpinEditA0125.AllowDrop = True
        Me.SpinEditA0125.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0125.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0125.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0125.Name = "SpinEditA0125"
        Me.SpinEditA0125.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0125.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0125.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0125.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0125.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0125.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0125.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0125.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    End Sub
End Class
