Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions37 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem73 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem73 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem37 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem74 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions38 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem75 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem74 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem38 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem76 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions39 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem75 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem39 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions40 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem76 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem40 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem80 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'LabelControl153
        '
        Me.LabelControl153.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl153.TabIndex = 164
        Me.LabelControl153.Text = "Rotate Time"
        '
        'LabelControl154
        '
        Me.LabelControl154.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.Appearance.Options.UseFont = True
        Me.LabelControl154.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl154.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl154.TabIndex = 163
        Me.LabelControl154.Text = "Order Type"
        '
        'ComboBoxEditA0024
        '
        Me.ComboBoxEditA0024.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxEditA0024.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0024.Name = "ComboBoxEditA0024"
        Me.ComboBoxEditA0024.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0024.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0024.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0024.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0024.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0024.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0024.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0024.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0024.Properties.Items.AddRange(New Object() {"Weekly", "Monthly"})
        Me.ComboBoxEditA0024.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0024.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0024.TabIndex = 162
        Me.ComboBoxEditA0024.Tag = "064101775"
        Me.ComboBoxEditA0024.ToolTip = "Set wether the compessors are to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rotate weekly or monthly depending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on wether the order type is set to Rotate."
        Me.ComboBoxEditA0024.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.ComboBoxEditA0024.ToolTipTitle = "Compressor Rotate Time."
        '
        'ComboBoxEditA0023
        '
        Me.ComboBoxEditA0023.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0023.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0023.Name = "ComboBoxEditA0023"
        Me.ComboBoxEditA0023.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0023.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0023.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0023.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0023.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0023.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0023.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0023.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0023.Properties.Items.AddRange(New Object() {"Fixed", "Rotate"})
        Me.ComboBoxEditA0023.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0023.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0023.TabIndex = 161
        Me.ComboBoxEditA0023.Tag = "063101725"
        Me.ComboBoxEditA0023.ToolTip = "Sets the type for the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to turn on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Either Fixed (set manualy) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rotate (rotate weekly or monthly)."
        Me.ComboBoxEditA0023.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.ComboBoxEditA0023.ToolTipTitle = "Compressor Order Type."
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl18.Controls.Add(Me.LabelControlA07)
        Me.GroupControl18.Controls.Add(Me.SpinEditA0086)
        Me.GroupControl18.Location = New System.Drawing.Point(792, 16)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(200, 80)
        Me.GroupControl18.TabIndex = 193
        Me.GroupControl18.Text = "Compressors in Bank 2"
        '
        'LabelControlA07
        '
        Me.LabelControlA07.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA07.Appearance.Options.UseFont = True
        Me.LabelControlA07.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA07.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA07.Name = "LabelControlA07"
        Me.LabelControlA07.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA07.TabIndex = 164
        Me.LabelControlA07.Text = "1 to 2"
        '
        'SpinEditA0086
        '
        Me.SpinEditA0086.AllowDrop = True
        Me.SpinEditA0086.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0086.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0086.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0086.Name = "SpinEditA0086"
        Me.SpinEditA0086.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0086.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0086.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0086.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0086.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0086.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0086.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0086.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0086.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0086.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem73.Text = " UP/DOWN Buttons"
        ToolTipItem73.LeftIndent = 6
        ToolTipItem73.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem74.LeftIndent = 6
        ToolTipTitleItem74.Text = "Spin Settings"
        SuperToolTip37.Items.Add(ToolTipTitleItem73)
        SuperToolTip37.Items.Add(ToolTipItem73)
        SuperToolTip37.Items.Add(ToolTipSeparatorItem37)
        SuperToolTip37.Items.Add(ToolTipTitleItem74)
        Me.SpinEditA0086.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions37, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip37)})
        Me.SpinEditA0086.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0086.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0086.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0086.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0086.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0086.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0086.Properties.Mask.BeepOnError = True
        Me.SpinEditA0086.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0086.Properties.MaxLength = 4
        Me.SpinEditA0086.Properties.MaxValue = New Decimal(New Integer() {27, 0, 0, 0})
        Me.SpinEditA0086.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0086.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0086.TabIndex = 153
        Me.SpinEditA0086.Tag = "022101565"
        Me.SpinEditA0086.ToolTip = "Sets the number of compressors in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor numbers that will be in this " &
    "bank."
        Me.SpinEditA0086.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.SpinEditA0086.ToolTipTitle = "Compessors in this Bank."
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl10.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.Appearance.Options.UseBorderColor = True
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Location = New System.Drawing.Point(384, 218)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl10.TabIndex = 192
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl11.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl11.Appearance.Options.UseBackColor = True
        Me.PanelControl11.Appearance.Options.UseBorderColor = True
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Location = New System.Drawing.Point(272, 178)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl11.TabIndex = 190
        '
        'PanelControl12
        '
        Me.PanelControl12.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl12.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl12.Appearance.Options.UseBackColor = True
        Me.PanelControl12.Appearance.Options.UseBorderColor = True
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Location = New System.Drawing.Point(384, 306)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl12.TabIndex = 189
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl13.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.Appearance.Options.UseBorderColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Location = New System.Drawing.Point(384, 42)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl13.TabIndex = 188
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl19.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl19.Controls.Add(Me.TextEdit3)
        Me.GroupControl19.Controls.Add(Me.SimpleButton3)
        Me.GroupControl19.Location = New System.Drawing.Point(8, 352)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl19.TabIndex = 187
        Me.GroupControl19.Text = "Compressor Turn ON Order (Bank 2)"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Properties.UseReadOnlyAppearance = False
        Me.TextEdit3.Size = New System.Drawing.Size(832, 22)
        Me.TextEdit3.TabIndex = 164
        Me.TextEdit3.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box."
        Me.TextEdit3.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.TextEdit3.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton3.TabIndex = 163
        Me.SimpleButton3.Text = "Set Order"
        Me.SimpleButton3.ToolTip = resources.GetString("SimpleButton3.ToolTip")
        Me.SimpleButton3.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.SimpleButton3.ToolTipTitle = "Compressor Turn on Order."
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl14.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl14.Appearance.Options.UseBackColor = True
        Me.PanelControl14.Appearance.Options.UseBorderColor = True
        Me.PanelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl14.Location = New System.Drawing.Point(377, 16)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(5, 328)
        Me.PanelControl14.TabIndex = 186
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LabelControl156)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl157)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl158)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl159)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl160)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl161)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl162)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl163)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl164)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl165)
        Me.XtraTabPage3.Controls.Add(Me.ComboBoxEditA0018)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl166)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0057)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0067)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0082)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0062)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0072)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0077)
        Me.XtraTabPage3.Controls.Add(Me.SpinEditA0052)
        Me.XtraTabPage3.Controls.Add(Me.ComboBoxEditA0013)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl21)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl22)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl17)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl18)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl19)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl20)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl23)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl21)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1026, 433)
        Me.XtraTabPage3.Text = "Bank 3 Compressors"
        '
        'LabelControl156
        '
        Me.LabelControl156.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.Appearance.Options.UseFont = True
        Me.LabelControl156.Appearance.Options.UseTextOptions = True
        Me.LabelControl156.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl156.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl156.AppearanceHovered.Options.UseFont = True
        Me.LabelControl156.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl156.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl156.Location = New System.Drawing.Point(56, 240)
        Me.LabelControl156.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl156.Name = "LabelControl156"
        Me.LabelControl156.Size = New System.Drawing.Size(138, 32)
        Me.LabelControl156.TabIndex = 215
        Me.LabelControl156.Text = "Compressor ON or OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Channel"
        '
        'LabelControl157
        '
        Me.LabelControl157.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl157.Appearance.Options.UseFont = True
        Me.LabelControl157.Appearance.Options.UseTextOptions = True
        Me.LabelControl157.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl157.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl157.AppearanceHovered.Options.UseFont = True
        Me.LabelControl157.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl157.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl157.Location = New System.Drawing.Point(40, 40)
        Me.LabelControl157.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl157.Name = "LabelControl157"
        Me.LabelControl157.Size = New System.Drawing.Size(182, 32)
        Me.LabelControl157.TabIndex = 214
        Me.LabelControl157.Text = "Control on Pressure (Chan 207)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature (Chan 198)"
        '
        'LabelControl158
        '
        Me.LabelControl158.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl158.Appearance.Options.UseFont = True
        Me.LabelControl158.Location = New System.Drawing.Point(440, 112)
        Me.LabelControl158.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl158.Name = "LabelControl158"
        Me.LabelControl158.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl158.TabIndex = 213
        Me.LabelControl158.Text = "100 KPA"
        '
        'LabelControl159
        '
        Me.LabelControl159.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl159.Appearance.Options.UseFont = True
        Me.LabelControl159.Location = New System.Drawing.Point(440, 232)
        Me.LabelControl159.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl159.Name = "LabelControl159"
        Me.LabelControl159.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl159.TabIndex = 212
        Me.LabelControl159.Text = "100 KPA"
        '
        'LabelControl160
        '
        Me.LabelControl160.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl160.Appearance.Options.UseFont = True
        Me.LabelControl160.Location = New System.Drawing.Point(592, 300)
        Me.LabelControl160.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl160.TabIndex = 211
        Me.LabelControl160.Text = "Pump Down KPA / oC"
        '
        'LabelControl161
        '
        Me.LabelControl161.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl161.Appearance.Options.UseFont = True
        Me.LabelControl161.Location = New System.Drawing.Point(640, 212)
        Me.LabelControl161.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl161.TabIndex = 210
        Me.LabelControl161.Text = "Unload (SEC)"
        '
        'LabelControl162
        '
        Me.LabelControl162.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl162.Appearance.Options.UseFont = True
        Me.LabelControl162.Location = New System.Drawing.Point(536, 172)
        Me.LabelControl162.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(133, 17)
        Me.LabelControl162.TabIndex = 209
        Me.LabelControl162.Text = "Differential KPA / oC"
        '
        'LabelControl163
        '
        Me.LabelControl163.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl163.Appearance.Options.UseFont = True
        Me.LabelControl163.Location = New System.Drawing.Point(640, 132)
        Me.LabelControl163.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl163.TabIndex = 208
        Me.LabelControl163.Text = "Slow Load (SEC)"
        '
        'LabelControl164
        '
        Me.LabelControl164.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl164.Appearance.Options.UseFont = True
        Me.LabelControl164.Location = New System.Drawing.Point(640, 76)
        Me.LabelControl164.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl164.Name = "LabelControl164"
        Me.LabelControl164.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl164.TabIndex = 207
        Me.LabelControl164.Text = "Fast Load (SEC)"
        '
        'LabelControl165
        '
        Me.LabelControl165.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl165.Appearance.Options.UseFont = True
        Me.LabelControl165.Location = New System.Drawing.Point(600, 36)
        Me.LabelControl165.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl165.Name = "LabelControl165"
        Me.LabelControl165.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl165.TabIndex = 206
        Me.LabelControl165.Text = "Fast Load KPA / oC"
        '
        'ComboBoxEditA0018
        '
        Me.ComboBoxEditA0018.Location = New System.Drawing.Point(56, 280)
        Me.ComboBoxEditA0018.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0018.Name = "ComboBoxEditA0018"
        Me.ComboBoxEditA0018.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0018.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0018.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0018.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0018.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0018.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0018.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0018.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0018.Properties.Items.AddRange(New Object() {"Neither", "ON Only", "ON and OFF"})
        Me.ComboBoxEditA0018.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0018.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0018.TabIndex = 205
        Me.ComboBoxEditA0018.Tag = "054202155"
        Me.ComboBoxEditA0018.ToolTip = "Select wether the compressor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is to shut down if all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in this bank have turn off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Also if no channels are on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor will not come on."
        Me.ComboBoxEditA0018.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.ComboBoxEditA0018.ToolTipTitle = "Compressor with Channel"
        '
        'LabelControl166
        '
        Me.LabelControl166.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl166.Appearance.Options.UseFont = True
        Me.LabelControl166.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl166.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl166.Name = "LabelControl166"
        Me.LabelControl166.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl166.TabIndex = 204
        Me.LabelControl166.Text = "Compressor Set Point"
        '
        'PanelControl16
        '
        Me.PanelControl16.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl16.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl16.Appearance.Options.UseBackColor = True
        Me.PanelControl16.Appearance.Options.UseBorderColor = True
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Location = New System.Drawing.Point(384, 138)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl16.TabIndex = 191
        '
        'SpinEditA0057
        '
        Me.SpinEditA0057.AllowDrop = True
        Me.SpinEditA0057.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0057.Location = New System.Drawing.Point(440, 168)
        Me.SpinEditA0057.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0057.Name = "SpinEditA0057"
        Me.SpinEditA0057.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0057.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0057.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0057.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0057.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0057.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0057.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0057.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0057.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0057.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem75.Text = " UP/DOWN Buttons"
        ToolTipItem74.LeftIndent = 6
        ToolTipItem74.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem76.LeftIndent = 6
        ToolTipTitleItem76.Text = "Spin Settings"
        SuperToolTip38.Items.Add(ToolTipTitleItem75)
        SuperToolTip38.Items.Add(ToolTipItem74)
        SuperToolTip38.Items.Add(ToolTipSeparatorItem38)
        SuperToolTip38.Items.Add(ToolTipTitleItem76)
        Me.SpinEditA0057.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions38, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject38, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip38)})
        Me.SpinEditA0057.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0057.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0057.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0057.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0057.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0057.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0057.Properties.Mask.BeepOnError = True
        Me.SpinEditA0057.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0057.Properties.MaxLength = 4
        Me.SpinEditA0057.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.SpinEditA0057.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpinEditA0057.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0057.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0057.TabIndex = 203
        Me.SpinEditA0057.Tag = "062211075"
        Me.SpinEditA0057.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0057.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.SpinEditA0057.ToolTipTitle = "Compressor"
        '
        'SpinEditA0067
        '
        Me.SpinEditA0067.AllowDrop = True
        Me.SpinEditA0067.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0067.Location = New System.Drawing.Point(544, 72)
        Me.SpinEditA0067.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0067.Name = "SpinEditA0067"
        Me.SpinEditA0067.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0067.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0067.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0067.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0067.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0067.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0067.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0067.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0067.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0067.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem77.Text = " UP/DOWN Buttons"
        ToolTipItem75.LeftIndent = 6
        ToolTipItem75.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem78.LeftIndent = 6
        ToolTipTitleItem78.Text = "Spin Settings"
        SuperToolTip39.Items.Add(ToolTipTitleItem77)
        SuperToolTip39.Items.Add(ToolTipItem75)
        SuperToolTip39.Items.Add(ToolTipSeparatorItem39)
        SuperToolTip39.Items.Add(ToolTipTitleItem78)
        Me.SpinEditA0067.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions39, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject39, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip39)})
        Me.SpinEditA0067.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0067.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0067.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0067.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0067.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0067.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0067.Properties.Mask.BeepOnError = True
        Me.SpinEditA0067.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0067.Properties.MaxLength = 4
        Me.SpinEditA0067.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0067.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0067.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0067.TabIndex = 202
        Me.SpinEditA0067.Tag = "058211175"
        Me.SpinEditA0067.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0067.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.SpinEditA0067.ToolTipTitle = "Compressor"
        '
        'SpinEditA0082
        '
        Me.SpinEditA0082.AllowDrop = True
        Me.SpinEditA0082.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0082.Location = New System.Drawing.Point(544, 208)
        Me.SpinEditA0082.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0082.Name = "SpinEditA0082"
        Me.SpinEditA0082.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0082.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0082.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0082.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0082.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0082.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0082.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0082.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0082.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0082.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem79.Text = " UP/DOWN Buttons"
        ToolTipItem76.LeftIndent = 6
        ToolTipItem76.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem80.LeftIndent = 6
        ToolTipTitleItem80.Text = "Spin Settings"
        SuperToolTip40.Items.Add(ToolTipTitleItem79)
        SuperToolTip40.Items.Add(ToolTipItem76)
        SuperToolTip40.Items.Add(ToolTipSeparatorItem40)
        SuperToolTip40.Items.Add(ToolTipTitleItem80)
        Me.SpinEditA0082.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions40, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject40, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip40)})
        Me.SpinEditA0082.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0082.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0082.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0082.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0082.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0082.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0082.Properties.Mask.BeepOnError = True
        Me.SpinEditA0082.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0082.Properties.MaxLength = 4
        Me.SpinEditA0082.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0082.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0082.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0082.TabIndex = 201
        Me.SpinEditA0082.Tag = "085211325"
        Me.SpinEditA0082.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0082.ToolTipIconType = CType(5, DevExpress.Utils.ToolTipIconType)
        Me.SpinEditA0082.ToolTipTitle = "Compressor"
        '
        'SpinEditA0062
        '
        Me.SpinEditA0062.AllowDrop = True
        Me.SpinEditA0062.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0062.Location = New System.Drawing.Point(544, 128)
        Me.SpinEditA0062.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0062.Name = "SpinEditA0062"
        Me.SpinEditA0062.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0062.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0062.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0062.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0062.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0062.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0062.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

End Class
