Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim compSerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim compSerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim compSerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.ComboBoxEditA0011.ToolTip = "Select either pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "starting, loading, running," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " uloading and stopping."
        Me.ComboBoxEditA0011.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0011.ToolTipTitle = "Compressor Control"
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl15.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl15.Controls.Add(Me.LabelControl128)
        Me.GroupControl15.Controls.Add(Me.SpinEditA0095)
        Me.GroupControl15.Controls.Add(Me.LabelControl127)
        Me.GroupControl15.Controls.Add(Me.SpinEditA0090)
        Me.GroupControl15.Location = New System.Drawing.Point(792, 224)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(200, 120)
        Me.GroupControl15.TabIndex = 11
        Me.GroupControl15.Text = "Liquid Pump"
        '
        'LabelControl128
        '
        Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl128.Appearance.Options.UseFont = True
        Me.LabelControl128.Location = New System.Drawing.Point(88, 84)
        Me.LabelControl128.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(94, 17)
        Me.LabelControl128.TabIndex = 166
        Me.LabelControl128.Text = "Reprime (sec)"
        '
        'SpinEditA0095
        '
        Me.SpinEditA0095.AllowDrop = True
        Me.SpinEditA0095.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0095.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0095.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0095.Name = "SpinEditA0095"
        Me.SpinEditA0095.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0095.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0095.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0095.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0095.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0095.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0095.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0095.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0095.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0095.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" & _
    "e."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.SpinEditA0095.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), compSerializableAppearanceObject1, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip1)})
        Me.SpinEditA0095.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0095.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0095.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0095.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0095.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0095.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0095.Properties.Mask.BeepOnError = True
        Me.SpinEditA0095.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0095.Properties.MaxLength = 4
        Me.SpinEditA0095.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0095.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0095.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0095.TabIndex = 165
        Me.SpinEditA0095.Tag = "069011865"
        Me.SpinEditA0095.ToolTip = "Set the time in seconds for the liquid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pump to turn on and off because of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los" & _
    "s of pressure meaning that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump is cavitating."
        Me.SpinEditA0095.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0095.ToolTipTitle = "Liquid Pump Reprime Time."
        '
        'LabelControl127
        '
        Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl127.Appearance.Options.UseFont = True
        Me.LabelControl127.Location = New System.Drawing.Point(88, 44)
        Me.LabelControl127.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl127.TabIndex = 164
        Me.LabelControl127.Text = "Set Point (KPA)"
        '
        'SpinEditA0090
        '
        Me.SpinEditA0090.AllowDrop = True
        Me.SpinEditA0090.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0090.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0090.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0090.Name = "SpinEditA0090"
        Me.SpinEditA0090.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0090.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0090.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0090.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0090.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0090.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0090.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0090.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0090.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0090.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem3.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.SpinEditA0090.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), compSerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0090.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0090.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0090.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0090.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0090.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0090.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0090.Properties.Mask.BeepOnError = True
        Me.SpinEditA0090.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0090.Properties.MaxLength = 4
        Me.SpinEditA0090.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0090.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0090.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0090.TabIndex = 153
        Me.SpinEditA0090.Tag = "068011815"
        Me.SpinEditA0090.ToolTip = "Set the pressure set point at which the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump must be at." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not reached, the li" & _
    "quid pump will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop and start (reprime time) until" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the correct pressure is reached."
        Me.SpinEditA0090.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0090.ToolTipTitle = "Liquid Pump Set Point."
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl14.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl14.Controls.Add(Me.LabelControl125)
        Me.GroupControl14.Controls.Add(Me.LabelControl124)
        Me.GroupControl14.Controls.Add(Me.ComboBoxEditA0022)
        Me.GroupControl14.Controls.Add(Me.ComboBoxEditA0021)
        Me.GroupControl14.Location = New System.Drawing.Point(792, 104)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(200, 112)
        Me.GroupControl14.TabIndex = 10
        Me.GroupControl14.Text = "Compressor Rotation"
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Location = New System.Drawing.Point(96, 76)
        Me.LabelControl125.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl125.TabIndex = 164
        Me.LabelControl125.Text = "Rotate Time"
        '
        'LabelControl124
        '
        Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl124.Appearance.Options.UseFont = True
        Me.LabelControl124.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl124.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl124.TabIndex = 163
        Me.LabelControl124.Text = "Order Type"
        '
        'ComboBoxEditA0022
        '
        Me.ComboBoxEditA0022.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxEditA0022.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0022.Name = "ComboBoxEditA0022"
        Me.ComboBoxEditA0022.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0022.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0022.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0022.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0022.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0022.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0022.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0022.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0022.Properties.Items.AddRange(New Object() {"Weekly", "Monthly"})
        Me.ComboBoxEditA0022.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0022.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0022.TabIndex = 162
        Me.ComboBoxEditA0022.Tag = "064001765"
        Me.ComboBoxEditA0022.ToolTip = "Set wether the compessors are to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rotate weekly or monthly dependin" & _
    "g" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on wether the order type is set to Rotate."
        Me.ComboBoxEditA0022.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0022.ToolTipTitle = "Compressor Rotate Time."
        '
        'ComboBoxEditA0021
        '
        Me.ComboBoxEditA0021.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0021.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0021.Name = "ComboBoxEditA0021"
        Me.ComboBoxEditA0021.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0021.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0021.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0021.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0021.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0021.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0021.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0021.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0021.Properties.Items.AddRange(New Object() {"Fixed", "Rotate"})
        Me.ComboBoxEditA0021.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0021.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0021.TabIndex = 161
        Me.ComboBoxEditA0021.Tag = "063001715"
        Me.ComboBoxEditA0021.ToolTip = "Sets the type for the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to turn on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Either Fixed (set manualy) o" & _
    "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rotate (rotate weekly or monthly)."
        Me.ComboBoxEditA0021.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0021.ToolTipTitle = "Compressor Order Type."
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl13.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl13.Controls.Add(Me.LabelControlA06)
        Me.GroupControl13.Controls.Add(Me.SpinEditA0085)
        Me.GroupControl13.Location = New System.Drawing.Point(792, 16)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(200, 80)
        Me.GroupControl13.TabIndex = 9
        Me.GroupControl13.Text = "Compressors in Bank 1"
        '
        'LabelControlA06
        '
        Me.LabelControlA06.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA06.Appearance.Options.UseFont = True
        Me.LabelControlA06.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA06.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA06.Name = "LabelControlA06"
        Me.LabelControlA06.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA06.TabIndex = 164
        Me.LabelControlA06.Text = "1 to 2"
        '
        'SpinEditA0085
        '
        Me.SpinEditA0085.AllowDrop = True
        Me.SpinEditA0085.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0085.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0085.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0085.Name = "SpinEditA0085"
        Me.SpinEditA0085.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0085.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0085.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0085.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0085.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0085.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0085.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0085.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0085.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0085.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem5.Text = " UP/DOWN Buttons"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" & _
    "e."
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.SpinEditA0085.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), compSerializableAppearanceObject3, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        Me.SpinEditA0085.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0085.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0085.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0085.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0085.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0085.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0085.Properties.Mask.BeepOnError = True
        Me.SpinEditA0085.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0085.Properties.MaxLength = 4
        Me.SpinEditA0085.Properties.MaxValue = New Decimal(New Integer() {27, 0, 0, 0})
        Me.SpinEditA0085.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0085.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0085.TabIndex = 153
        Me.SpinEditA0085.Tag = "022001555"
        Me.SpinEditA0085.ToolTip = "Sets the number of compressors in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the right will indicat" & _
    "e the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor numbers that will be in this bank."
        Me.SpinEditA0085.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0085.ToolTipTitle = "Compessors in this Bank."
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl7.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.Appearance.Options.UseBorderColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Location = New System.Drawing.Point(384, 218)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl7.TabIndex = 8
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl4.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.Appearance.Options.UseBorderColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Location = New System.Drawing.Point(272, 178)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl4.TabIndex = 5
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Location = New System.Drawing.Point(384, 306)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl3.TabIndex = 4
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Location = New System.Drawing.Point(384, 42)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl2.TabIndex = 3
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl12.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl12.Controls.Add(Me.TextEdit2)
        Me.GroupControl12.Controls.Add(Me.SimpleButton2)
        Me.GroupControl12.Location = New System.Drawing.Point(8, 352)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl12.TabIndex = 2
        Me.GroupControl12.Text = "Compressor Turn ON Order (Bank 1)"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Properties.UseReadOnlyAppearance = False
        Me.TextEdit2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEdit2.Size = New System.Drawing.Size(832, 22)
        Me.TextEdit2.TabIndex = 164
        Me.TextEdit2.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You cannot edit this text box."
        Me.TextEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit2.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton2.TabIndex = 163
        Me.SimpleButton2.Text = "Set Order"
        Me.SimpleButton2.ToolTip = resources.GetString("SimpleButton2.ToolTip")
        Me.SimpleButton2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton2.ToolTipTitle = "Compressor Turn on Order."
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Location = New System.Drawing.Point(377, 16)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(5, 328)
        Me.PanelControl1.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl140)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl141)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl142)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl143)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl144)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl145)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl146)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl147)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl148)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl149)
        Me.XtraTabPage2.Controls.Add(Me.ComboBoxEditA0017)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl150)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0056)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0066)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0081)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0061)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0071)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0076)
        Me.XtraTabPage2.Controls.Add(Me.SpinEditA0051)
        Me.XtraTabPage2.Controls.Add(Me.ComboBoxEditA0012)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl17)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl18)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl19)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1026, 433)
        Me.XtraTabPage2.Text = "Bank 2 Compressors"
        '
        'LabelControl140
        '
        Me.LabelControl140.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl140.Appearance.Options.UseFont = True
        Me.LabelControl140.Appearance.Options.UseTextOptions = True
        Me.LabelControl140.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl140.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl140.AppearanceHovered.Options.UseFont = True
        Me.LabelControl140.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl140.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl140.Location = New System.Drawing.Point(56, 240)
        Me.LabelControl140.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(138, 32)
        Me.LabelControl140.TabIndex = 215
        Me.LabelControl140.Text = "Compressor ON or OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Channel"
        '
        'LabelControl141
        '
        Me.LabelControl141.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl141.Appearance.Options.UseFont = True
        Me.LabelControl141.Appearance.Options.UseTextOptions = True
        Me.LabelControl141.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl141.AppearanceHovered.Options.UseFont = True
        Me.LabelControl141.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl141.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.Location = New System.Drawing.Point(40, 40)
        Me.LabelControl141.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(182, 32)
        Me.LabelControl141.TabIndex = 214
        Me.LabelControl141.Text = "Control on Pressure (Chan 204)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature (Chan 197)"
        '
        'LabelControl142
        '
        Me.LabelControl142.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl142.Appearance.Options.UseFont = True
        Me.LabelControl142.Location = New System.Drawing.Point(440, 112)
        Me.LabelControl142.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl142.TabIndex = 213
        Me.LabelControl142.Text = "100 KPA"
        '
        'LabelControl143
        '
        Me.LabelControl143.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl143.Appearance.Options.UseFont = True
        Me.LabelControl143.Location = New System.Drawing.Point(440, 232)
        Me.LabelControl143.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl143.TabIndex = 212
        Me.LabelControl143.Text = "100 KPA"
        '
        'LabelControl144
        '
        Me.LabelControl144.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl144.Appearance.Options.UseFont = True
        Me.LabelControl144.Location = New System.Drawing.Point(592, 300)
        Me.LabelControl144.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl144.TabIndex = 211
        Me.LabelControl144.Text = "Pump Down KPA / oC"
        '
        'LabelControl145
        '
        Me.LabelControl145.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl145.Appearance.Options.UseFont = True
        Me.LabelControl145.Location = New System.Drawing.Point(640, 212)
        Me.LabelControl145.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl145.TabIndex = 210
        Me.LabelControl145.Text = "Unload (SEC)"
        '
        'LabelControl146
        '
        Me.LabelControl146.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl146.Appearance.Options.UseFont = True
        Me.LabelControl146.Location = New System.Drawing.Point(536, 172)
        Me.LabelControl146.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(133, 17)
        Me.LabelControl146.TabIndex = 209
        Me.LabelControl146.Text = "Differential KPA / oC"
        '
        'LabelControl147
        '
        Me.LabelControl147.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl147.Appearance.Options.UseFont = True
        Me.LabelControl147.Location = New System.Drawing.Point(640, 132)
        Me.LabelControl147.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl147.TabIndex = 208
        Me.LabelControl147.Text = "Slow Load (SEC)"
        '
        'LabelControl148
        '
        Me.LabelControl148.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl148.Appearance.Options.UseFont = True
        Me.LabelControl148.Location = New System.Drawing.Point(640, 76)
        Me.LabelControl148.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl148.TabIndex = 207
        Me.LabelControl148.Text = "Fast Load (SEC)"
        '
        'LabelControl149
        '
        Me.LabelControl149.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl149.Appearance.Options.UseFont = True
        Me.LabelControl149.Location = New System.Drawing.Point(600, 36)
        Me.LabelControl149.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl149.Name = "LabelControl149"
        Me.LabelControl149.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl149.TabIndex = 206
        Me.LabelControl149.Text = "Fast Load KPA / oC"
        '
        'ComboBoxEditA0017
        '
        Me.ComboBoxEditA0017.Location = New System.Drawing.Point(56, 280)
        Me.ComboBoxEditA0017.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0017.Name = "ComboBoxEditA0017"
        Me.ComboBoxEditA0017.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0017.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0017.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0017.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0017.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0017.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0017.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0017.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0017.Properties.Items.AddRange(New Object() {"Neither", "ON Only", "ON and OFF"})
        Me.ComboBoxEditA0017.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0017.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0017.TabIndex = 205
        Me.ComboBoxEditA0017.Tag = "054102145"
        Me.ComboBoxEditA0017.ToolTip = "Select wether the compressor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is to shut down if all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in thi" & _
    "s bank have turn off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Also if no channels are on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor will not come on."
        Me.ComboBoxEditA0017.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEditA0017.ToolTipTitle = "Compressor with Channel"
        '
        'LabelControl150
        '
        Me.LabelControl150.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl150.Appearance.Options.UseFont = True
        Me.LabelControl150.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl150.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl150.Name = "LabelControl150"
        Me.LabelControl150.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl150.TabIndex = 204
        Me.LabelControl150.Text = "Compressor Set Point"
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl9.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.Appearance.Options.UseBorderColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Location = New System.Drawing.Point(384, 138)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl9.TabIndex = 191
        '
        'SpinEditA0056
        '
        Me.SpinEditA0056.AllowDrop = True
        Me.SpinEditA0056.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0056.Location = New System.Drawing.Point(440, 168)
        Me.SpinEditA0056.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0056.Name = "SpinEditA0056"
        Me.SpinEditA0056.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0056.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0056.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0056.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0056.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0056.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0056.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0056.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0056.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0056.Properties.AppearanceFocused.Options.UseFont = True
    End Sub

End Class
