Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem5 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem6 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem7 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem8 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()

        Me.XtraTabPage1.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1026, 433)
        Me.XtraTabPage1.Text = "Bank 1 Compressors"
        '
        'SpinEditA0050
        '
        Me.SpinEditA0050.AllowDrop = True
        Me.SpinEditA0050.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditA0050.Location = New System.Drawing.Point(192, 168)
        Me.SpinEditA0050.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0050.Name = "SpinEditA0050"
        Me.SpinEditA0050.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0050.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0050.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0050.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0050.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0050.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0050.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0050.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0050.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0050.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem2.Text = " UP/DOWN Buttons"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem3.LeftIndent = 6
        ToolTipTitleItem3.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        Me.SpinEditA0050.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0050.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0050.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0050.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0050.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0050.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0050.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0050.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0050.Properties.Mask.BeepOnError = True
        Me.SpinEditA0050.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0050.Properties.MaxLength = 5
        Me.SpinEditA0050.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.SpinEditA0050.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0050.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0050.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0050.TabIndex = 185
        Me.SpinEditA0050.Tag = "061011005"
        Me.SpinEditA0050.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0050.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0050.ToolTipTitle = "Compressor"
        '
        'LabelControl139
        '
        Me.LabelControl139.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl139.Appearance.Options.UseFont = True
        Me.LabelControl139.Appearance.Options.UseTextOptions = True
        Me.LabelControl139.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl139.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl139.AppearanceHovered.Options.UseFont = True
        Me.LabelControl139.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl139.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl139.Location = New System.Drawing.Point(56, 240)
        Me.LabelControl139.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl139.Name = "LabelControl139"
        Me.LabelControl139.Size = New System.Drawing.Size(138, 32)
        Me.LabelControl139.TabIndex = 184
        Me.LabelControl139.Text = "Compressor ON or OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Channel"
        '
        'LabelControl138
        '
        Me.LabelControl138.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl138.Appearance.Options.UseFont = True
        Me.LabelControl138.Appearance.Options.UseTextOptions = True
        Me.LabelControl138.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl138.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl138.AppearanceHovered.Options.UseFont = True
        Me.LabelControl138.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl138.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl138.Location = New System.Drawing.Point(40, 40)
        Me.LabelControl138.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl138.Name = "LabelControl138"
        Me.LabelControl138.Size = New System.Drawing.Size(182, 32)
        Me.LabelControl138.TabIndex = 183
        Me.LabelControl138.Text = "Control on Pressure (Chan 201)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature (Chan 196)"
        '
        'LabelControl137
        '
        Me.LabelControl137.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl137.Appearance.Options.UseFont = True
        Me.LabelControl137.Location = New System.Drawing.Point(440, 112)
        Me.LabelControl137.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl137.TabIndex = 182
        Me.LabelControl137.Text = "100 KPA"
        '
        'LabelControl136
        '
        Me.LabelControl136.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl136.Appearance.Options.UseFont = True
        Me.LabelControl136.Location = New System.Drawing.Point(440, 232)
        Me.LabelControl136.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl136.TabIndex = 181
        Me.LabelControl136.Text = "100 KPA"
        '
        'LabelControl135
        '
        Me.LabelControl135.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl135.Appearance.Options.UseFont = True
        Me.LabelControl135.Location = New System.Drawing.Point(592, 300)
        Me.LabelControl135.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl135.TabIndex = 180
        Me.LabelControl135.Text = "Pump Down KPA / oC"
        '
        'LabelControl134
        '
        Me.LabelControl134.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl134.Appearance.Options.UseFont = True
        Me.LabelControl134.Location = New System.Drawing.Point(640, 212)
        Me.LabelControl134.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl134.TabIndex = 179
        Me.LabelControl134.Text = "Unload (SEC)"
        '
        'LabelControl133
        '
        Me.LabelControl133.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl133.Appearance.Options.UseFont = True
        Me.LabelControl133.Location = New System.Drawing.Point(536, 172)
        Me.LabelControl133.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(133, 17)
        Me.LabelControl133.TabIndex = 178
        Me.LabelControl133.Text = "Differential KPA / oC"
        '
        'LabelControl132
        '
        Me.LabelControl132.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl132.Appearance.Options.UseFont = True
        Me.LabelControl132.Location = New System.Drawing.Point(640, 132)
        Me.LabelControl132.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl132.Name = "LabelControl132"
        Me.LabelControl132.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl132.TabIndex = 177
        Me.LabelControl132.Text = "Slow Load (SEC)"
        '
        'LabelControl131
        '
        Me.LabelControl131.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl131.Appearance.Options.UseFont = True
        Me.LabelControl131.Location = New System.Drawing.Point(640, 76)
        Me.LabelControl131.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl131.Name = "LabelControl131"
        Me.LabelControl131.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl131.TabIndex = 176
        Me.LabelControl131.Text = "Fast Load (SEC)"
        '
        'LabelControl130
        '
        Me.LabelControl130.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl130.Appearance.Options.UseFont = True
        Me.LabelControl130.Location = New System.Drawing.Point(600, 36)
        Me.LabelControl130.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl130.TabIndex = 175
        Me.LabelControl130.Text = "Fast Load KPA / oC"
        '
        'ComboBoxEditA0016
        '
        Me.ComboBoxEditA0016.Location = New System.Drawing.Point(56, 280)
        Me.ComboBoxEditA0016.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0016.Name = "ComboBoxEditA0016"
        Me.ComboBoxEditA0016.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0016.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0016.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0016.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0016.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0016.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0016.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0016.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0016.Properties.Items.AddRange(New Object() {"Neither", "ON Only", "ON and OFF"})
        Me.ComboBoxEditA0016.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0016.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0016.TabIndex = 174
        Me.ComboBoxEditA0016.Tag = "054002135"
        Me.ComboBoxEditA0016.ToolTip = "Select wether the compressor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is to shut down if all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in this bank have turn off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Also if no channels are on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor will no" & _
    "t come on."
        Me.ComboBoxEditA0016.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0016.ToolTipTitle = "Compressor with Channel"
        '
        'LabelControl129
        '
        Me.LabelControl129.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl129.Appearance.Options.UseFont = True
        Me.LabelControl129.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl129.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl129.TabIndex = 173
        Me.LabelControl129.Text = "Compressor Set Point"
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl6.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.Appearance.Options.UseBorderColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Location = New System.Drawing.Point(384, 138)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl6.TabIndex = 7
        '
        'SpinEditA0055
        '
        Me.SpinEditA0055.AllowDrop = True
        Me.SpinEditA0055.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0055.Location = New System.Drawing.Point(440, 168)
        Me.SpinEditA0055.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0055.Name = "SpinEditA0055"
        Me.SpinEditA0055.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0055.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0055.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0055.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0055.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0055.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0055.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0055.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0055.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem4.Text = " UP/DOWN Buttons"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem5.LeftIndent = 6
        ToolTipTitleItem5.Text = "Spin Settings"
        SuperToolTip3.Items.Add(ToolTipTitleItem4)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        Me.SpinEditA0055.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip3)})
        Me.SpinEditA0055.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0055.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0055.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0055.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0055.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0055.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0055.Properties.Mask.BeepOnError = True
        Me.SpinEditA0055.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0055.Properties.MaxLength = 4
        Me.SpinEditA0055.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.SpinEditA0055.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpinEditA0055.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0055.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0055.TabIndex = 172
        Me.SpinEditA0055.Tag = "062011055"
        Me.SpinEditA0055.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0055.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0055.ToolTipTitle = "Compressor"
        '
        'SpinEditA0065
        '
        Me.SpinEditA0065.AllowDrop = True
        Me.SpinEditA0065.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0065.Location = New System.Drawing.Point(544, 72)
        Me.SpinEditA0065.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0065.Name = "SpinEditA0065"
        Me.SpinEditA0065.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0065.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0065.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0065.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0065.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0065.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0065.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0065.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0065.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0065.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem6.Text = " UP/DOWN Buttons"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem7.LeftIndent = 6
        ToolTipTitleItem7.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem6)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        Me.SpinEditA0065.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        Me.SpinEditA0065.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0065.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0065.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0065.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0065.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0065.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0065.Properties.Mask.BeepOnError = True
        Me.SpinEditA0065.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0065.Properties.MaxLength = 4
        Me.SpinEditA0065.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0065.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0065.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0065.TabIndex = 171
        Me.SpinEditA0065.Tag = "058011155"
        Me.SpinEditA0065.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0065.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0065.ToolTipTitle = "Compressor"
        '
        'SpinEditA0080
        '
        Me.SpinEditA0080.AllowDrop = True
        Me.SpinEditA0080.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0080.Location = New System.Drawing.Point(544, 208)
        Me.SpinEditA0080.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0080.Name = "SpinEditA0080"
        Me.SpinEditA0080.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0080.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0080.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0080.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0080.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0080.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0080.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0080.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0080.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0080.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem8.Text = " UP/DOWN Buttons"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem9.LeftIndent = 6
        ToolTipTitleItem9.Text = "Spin Settings"
        SuperToolTip5.Items.Add(ToolTipTitleItem8)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem9)
        Me.SpinEditA0080.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip5)})
        Me.SpinEditA0080.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0080.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0080.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0080.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0080.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0080.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0080.Properties.Mask.BeepOnError = True
        Me.SpinEditA0080.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0080.Properties.MaxLength = 4
        Me.SpinEditA0080.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0080.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0080.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0080.TabIndex = 170
        Me.SpinEditA0080.Tag = "085011305"
        Me.SpinEditA0080.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0080.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0080.ToolTipTitle = "Compressor"
        '
        'SpinEditA0060
        '
        Me.SpinEditA0060.AllowDrop = True
        Me.SpinEditA0060.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0060.Location = New System.Drawing.Point(544, 128)
        Me.SpinEditA0060.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0060.Name = "SpinEditA0060"
        Me.SpinEditA0060.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0060.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0060.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0060.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0060.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0060.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0060.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0060.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0060.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0060.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem10.Text = " UP/DOWN Buttons"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem11.LeftIndent = 6
        ToolTipTitleItem11.Text = "Spin Settings"
        SuperToolTip6.Items.Add(ToolTipTitleItem10)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        Me.SpinEditA0060.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip6)})
        Me.SpinEditA0060.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0060.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0060.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0060.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0060.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0060.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0060.Properties.Mask.BeepOnError = True
        Me.SpinEditA0060.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0060.Properties.MaxLength = 4
        Me.SpinEditA0060.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0060.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0060.TabIndex = 169
        Me.SpinEditA0060.Tag = "057011105"
        Me.SpinEditA0060.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0060.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0060.ToolTipTitle = "Compressor"
        '
        'SpinEditA0070
        '
        Me.SpinEditA0070.AllowDrop = True
        Me.SpinEditA0070.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0070.Location = New System.Drawing.Point(496, 32)
        Me.SpinEditA0070.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0070.Name = "SpinEditA0070"
        Me.SpinEditA0070.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0070.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0070.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0070.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0070.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0070.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0070.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0070.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0070.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0070.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem12.Text = " UP/DOWN Buttons"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem13.LeftIndent = 6
        ToolTipTitleItem13.Text = "Spin Settings"
        SuperToolTip7.Items.Add(ToolTipTitleItem12)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.Items.Add(ToolTipSeparatorItem7)
        SuperToolTip7.Items.Add(ToolTipTitleItem13)
        Me.SpinEditA0070.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip7)})
        Me.SpinEditA0070.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0070.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0070.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0070.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0070.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0070.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0070.Properties.Mask.BeepOnError = True
        Me.SpinEditA0070.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0070.Properties.MaxLength = 4
        Me.SpinEditA0070.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0070.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0070.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0070.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0070.TabIndex = 168
        Me.SpinEditA0070.Tag = "059011205"
        Me.SpinEditA0070.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0070.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0070.ToolTipTitle = "Compressor"
        '
        'SpinEditA0075
        '
        Me.SpinEditA0075.AllowDrop = True
        Me.SpinEditA0075.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0075.Location = New System.Drawing.Point(496, 296)
        Me.SpinEditA0075.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0075.Name = "SpinEditA0075"
        Me.SpinEditA0075.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0075.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0075.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0075.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0075.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0075.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0075.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0075.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0075.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0075.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem14.Text = " UP/DOWN Buttons"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decreas" & _
    "e the value."
        ToolTipTitleItem15.LeftIndent = 6
        ToolTipTitleItem15.Text = "Spin Settings"
        SuperToolTip8.Items.Add(ToolTipTitleItem14)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem15)
        Me.SpinEditA0075.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip8)})
        Me.SpinEditA0075.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0075.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0075.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0075.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0075.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0075.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0075.Properties.Mask.BeepOnError = True
        Me.SpinEditA0075.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0075.Properties.MaxLength = 4
        Me.SpinEditA0075.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0075.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0075.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0075.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0075.TabIndex = 167
        Me.SpinEditA0075.Tag = "060011255"
        Me.SpinEditA0075.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this ba" & _
    "nk."
        Me.SpinEditA0075.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0075.ToolTipTitle = "Compressor"
        '
        'ComboBoxEditA0011
        '
        Me.ComboBoxEditA0011.Location = New System.Drawing.Point(56, 80)
        Me.ComboBoxEditA0011.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0011.Name = "ComboBoxEditA0011"
        Me.ComboBoxEditA0011.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0011.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0011.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0011.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0011.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0011.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0011.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0011.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0011.Properties.Items.AddRange(New Object() {"Pressure", "Temperature"})
        Me.ComboBoxEditA0011.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditA0011.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0011.TabIndex = 162
        Me.ComboBoxEditA0011.Tag = "082002185"
    End Sub

End Class
