Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem5 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem6 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem7 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem8 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem9 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem10 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0062.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0062.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0062.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem4.Text = " UP/DOWN Buttons"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem5.LeftIndent = 6
        ToolTipTitleItem5.Text = "Spin Settings"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem5)
        Me.SpinEditA0062.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip4)})
        Me.SpinEditA0062.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0062.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0062.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0062.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0062.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0062.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0062.Properties.Mask.BeepOnError = True
        Me.SpinEditA0062.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0062.Properties.MaxLength = 4
        Me.SpinEditA0062.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0062.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0062.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0062.TabIndex = 200
        Me.SpinEditA0062.Tag = "057211125"
        Me.SpinEditA0062.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading an" &
    "d unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0062.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0062.ToolTipTitle = "Compressor"
        Me.SpinEditA0072.AllowDrop = True
        Me.SpinEditA0072.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0072.Location = New System.Drawing.Point(496, 32)
        Me.SpinEditA0072.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0072.Name = "SpinEditA0072"
        Me.SpinEditA0072.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0072.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0072.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0072.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0072.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0072.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0072.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0072.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0072.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0072.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem6.Text = " UP/DOWN Buttons"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem7.LeftIndent = 6
        ToolTipTitleItem7.Text = "Spin Settings"
        SuperToolTip5.Items.Add(ToolTipTitleItem6)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem7)
        Me.SpinEditA0072.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip5)})
        Me.SpinEditA0072.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0072.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0072.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0072.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0072.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0072.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0072.Properties.Mask.BeepOnError = True
        Me.SpinEditA0072.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0072.Properties.MaxLength = 4
        Me.SpinEditA0072.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0072.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0072.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0072.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0072.TabIndex = 199
        Me.SpinEditA0072.Tag = "059211225"
        Me.SpinEditA0072.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading an" &
    "d unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0072.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0072.ToolTipTitle = "Compressor"
        Me.SpinEditA0077.AllowDrop = True
        Me.SpinEditA0077.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0077.Location = New System.Drawing.Point(496, 296)
        Me.SpinEditA0077.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0077.Name = "SpinEditA0077"
        Me.SpinEditA0077.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0077.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0077.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0077.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0077.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0077.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0077.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0077.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0077.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0077.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem8.Text = " UP/DOWN Buttons"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem9.LeftIndent = 6
        ToolTipTitleItem9.Text = "Spin Settings"
        SuperToolTip6.Items.Add(ToolTipTitleItem8)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem9)
        Me.SpinEditA0077.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip6)})
        Me.SpinEditA0077.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0077.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0077.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0077.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0077.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0077.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0077.Properties.Mask.BeepOnError = True
        Me.SpinEditA0077.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0077.Properties.MaxLength = 4
        Me.SpinEditA0077.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0077.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0077.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0077.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0077.TabIndex = 198
        Me.SpinEditA0077.Tag = "060211275"
        Me.SpinEditA0077.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading an" &
    "d unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0077.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0077.ToolTipTitle = "Compressor"
        Me.SpinEditA0052.AllowDrop = True
        Me.SpinEditA0052.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0052.Location = New System.Drawing.Point(192, 168)
        Me.SpinEditA0052.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0052.Name = "SpinEditA0052"
        Me.SpinEditA0052.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0052.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0052.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0052.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0052.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0052.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0052.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0052.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0052.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0052.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem10.Text = " UP/DOWN Buttons"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem11.LeftIndent = 6
        ToolTipTitleItem11.Text = "Spin Settings"
        SuperToolTip7.Items.Add(ToolTipTitleItem10)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.Items.Add(ToolTipSeparatorItem7)
        SuperToolTip7.Items.Add(ToolTipTitleItem11)
        Me.SpinEditA0052.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip7)})
        Me.SpinEditA0052.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0052.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0052.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0052.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0052.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0052.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0052.Properties.Mask.BeepOnError = True
        Me.SpinEditA0052.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0052.Properties.MaxLength = 4
        Me.SpinEditA0052.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.SpinEditA0052.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0052.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0052.TabIndex = 197
        Me.SpinEditA0052.Tag = "061211025"
        Me.SpinEditA0052.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading an" &
    "d unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0052.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0052.ToolTipTitle = "Compressor"
        Me.ComboBoxEditA0013.Location = New System.Drawing.Point(56, 80)
        Me.ComboBoxEditA0013.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0013.Name = "ComboBoxEditA0013"
        Me.ComboBoxEditA0013.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0013.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0013.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0013.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0013.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0013.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0013.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0013.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0013.Properties.Items.AddRange(New Object() {"Pressure", "Temperature"})
        Me.ComboBoxEditA0013.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0013.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0013.TabIndex = 196
        Me.ComboBoxEditA0013.Tag = "082202205"
        Me.ComboBoxEditA0013.ToolTip = "Select either pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "co" &
    "ntrol the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "starting, loading, running," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ulo" &
    "ading and stopping."
        Me.ComboBoxEditA0013.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0013.ToolTipTitle = "Compressor Control"
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl20.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl20.Controls.Add(Me.LabelControl167)
        Me.GroupControl20.Controls.Add(Me.SpinEditA0097)
        Me.GroupControl20.Controls.Add(Me.LabelControl168)
        Me.GroupControl20.Controls.Add(Me.SpinEditA0092)
        Me.GroupControl20.Location = New System.Drawing.Point(792, 224)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(200, 120)
        Me.GroupControl20.TabIndex = 195
        Me.GroupControl20.Text = "Liquid Pump"
        Me.LabelControl167.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl167.Appearance.Options.UseFont = True
        Me.LabelControl167.Location = New System.Drawing.Point(88, 84)
        Me.LabelControl167.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl167.Name = "LabelControl167"
        Me.LabelControl167.Size = New System.Drawing.Size(94, 17)
        Me.LabelControl167.TabIndex = 166
        Me.LabelControl167.Text = "Reprime (sec)"
        Me.SpinEditA0097.AllowDrop = True
        Me.SpinEditA0097.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0097.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0097.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0097.Name = "SpinEditA0097"
        Me.SpinEditA0097.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0097.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0097.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0097.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0097.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0097.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0097.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0097.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0097.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0097.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem12.Text = " UP/DOWN Buttons"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem13.LeftIndent = 6
        ToolTipTitleItem13.Text = "Spin Settings"
        SuperToolTip8.Items.Add(ToolTipTitleItem12)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem13)
        Me.SpinEditA0097.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip8)})
        Me.SpinEditA0097.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0097.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0097.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0097.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0097.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0097.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0097.Properties.Mask.BeepOnError = True
        Me.SpinEditA0097.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0097.Properties.MaxLength = 4
        Me.SpinEditA0097.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0097.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0097.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0097.TabIndex = 165
        Me.SpinEditA0097.Tag = "069211885"
        Me.SpinEditA0097.ToolTip = "Set the time in seconds for the liquid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pump to turn on and of" &
    "f because of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loss of pressure meaning that the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump " &
    "is cavitating."
        Me.SpinEditA0097.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0097.ToolTipTitle = "Liquid Pump Reprime Time."
        Me.LabelControl168.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl168.Appearance.Options.UseFont = True
        Me.LabelControl168.Location = New System.Drawing.Point(88, 44)
        Me.LabelControl168.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl168.Name = "LabelControl168"
        Me.LabelControl168.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl168.TabIndex = 164
        Me.LabelControl168.Text = "Set Point (KPA)"
        Me.SpinEditA0092.AllowDrop = True
        Me.SpinEditA0092.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0092.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0092.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0092.Name = "SpinEditA0092"
        Me.SpinEditA0092.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0092.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0092.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0092.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0092.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0092.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0092.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0092.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0092.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0092.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem14.Text = " UP/DOWN Buttons"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem15.LeftIndent = 6
        ToolTipTitleItem15.Text = "Spin Settings"
        SuperToolTip9.Items.Add(ToolTipTitleItem14)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.Items.Add(ToolTipSeparatorItem9)
        SuperToolTip9.Items.Add(ToolTipTitleItem15)
        Me.SpinEditA0092.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip9)})
        Me.SpinEditA0092.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0092.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0092.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0092.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0092.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0092.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0092.Properties.Mask.BeepOnError = True
        Me.SpinEditA0092.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0092.Properties.MaxLength = 4
        Me.SpinEditA0092.Properties.MaxValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SpinEditA0092.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0092.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0092.TabIndex = 153
        Me.SpinEditA0092.Tag = "068211835"
        Me.SpinEditA0092.ToolTip = "Set the pressure set point at which the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump must be" &
    " at." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not reached, the liquid pump will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stop and start (r" &
    "eprime time) until" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the correct pressure is reached."
        Me.SpinEditA0092.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0092.ToolTipTitle = "Liquid Pump Set Point."
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl21.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl21.Controls.Add(Me.LabelControl169)
        Me.GroupControl21.Controls.Add(Me.LabelControl170)
        Me.GroupControl21.Controls.Add(Me.ComboBoxEditA0026)
        Me.GroupControl21.Controls.Add(Me.ComboBoxEditA0025)
        Me.GroupControl21.Location = New System.Drawing.Point(792, 104)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(200, 112)
        Me.GroupControl21.TabIndex = 194
        Me.GroupControl21.Text = "Compressor Rotation"
        Me.LabelControl169.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl169.Appearance.Options.UseFont = True
        Me.LabelControl169.Location = New System.Drawing.Point(96, 76)
        Me.LabelControl169.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl169.Name = "LabelControl169"
        Me.LabelControl169.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl169.TabIndex = 164
        Me.LabelControl169.Text = "Rotate Time"
        Me.LabelControl170.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl170.Appearance.Options.UseFont = True
        Me.LabelControl170.Location = New System.Drawing.Point(96, 44)
        Me.LabelControl170.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl170.Name = "LabelControl170"
        Me.LabelControl170.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl170.TabIndex = 163
        Me.LabelControl170.Text = "Order Type"
        Me.ComboBoxEditA0026.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxEditA0026.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0026.Name = "ComboBoxEditA0026"
        Me.ComboBoxEditA0026.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0026.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0026.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0026.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0026.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0026.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0026.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0026.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0026.Properties.Items.AddRange(New Object() {"Weekly", "Monthly"})
        Me.ComboBoxEditA0026.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0026.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0026.TabIndex = 162
        Me.ComboBoxEditA0026.Tag = "064201785"
        Me.ComboBoxEditA0026.ToolTip = "Set wether the compessors are to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rotate weekly or mo" &
    "nthly depending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on wether the order type is set to Rotate."
        Me.ComboBoxEditA0026.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0026.ToolTipTitle = "Compressor Rotate Time."
        Me.ComboBoxEditA0025.Location = New System.Drawing.Point(16, 40)
        Me.ComboBoxEditA0025.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0025.Name = "ComboBoxEditA0025"
        Me.ComboBoxEditA0025.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0025.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0025.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0025.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0025.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0025.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0025.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0025.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-1, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEditA0025.Properties.Items.AddRange(New Object() {"Fixed", "Rotate"})
        Me.ComboBoxEditA0025.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0025.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEditA0025.TabIndex = 161
        Me.ComboBoxEditA0025.Tag = "063201735"
        Me.ComboBoxEditA0025.ToolTip = "Sets the type for the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to turn on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eit" &
    "her Fixed (set manualy) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rotate (rotate weekly or monthly)."
        Me.ComboBoxEditA0025.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0025.ToolTipTitle = "Compressor Order Type."
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl22.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl22.Controls.Add(Me.LabelControlA08)
        Me.GroupControl22.Controls.Add(Me.SpinEditA0087)
        Me.GroupControl22.Location = New System.Drawing.Point(792, 16)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(200, 80)
        Me.GroupControl22.TabIndex = 193
        Me.GroupControl22.Text = "Compressors in Bank 3"
        Me.LabelControlA08.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA08.Appearance.Options.UseFont = True
        Me.LabelControlA08.Location = New System.Drawing.Point(120, 44)
        Me.LabelControlA08.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA08.Name = "LabelControlA08"
        Me.LabelControlA08.Size = New System.Drawing.Size(36, 17)
        Me.LabelControlA08.TabIndex = 164
        Me.LabelControlA08.Text = "1 to 2"
        Me.SpinEditA0087.AllowDrop = True
        Me.SpinEditA0087.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0087.Location = New System.Drawing.Point(16, 40)
        Me.SpinEditA0087.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0087.Name = "SpinEditA0087"
        Me.SpinEditA0087.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0087.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0087.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0087.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0087.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0087.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0087.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0087.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0087.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0087.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem16.Text = " UP/DOWN Buttons"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or dec" &
    "rease the value."
        ToolTipTitleItem17.LeftIndent = 6
        ToolTipTitleItem17.Text = "Spin Settings"
        SuperToolTip10.Items.Add(ToolTipTitleItem16)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.Items.Add(ToolTipSeparatorItem10)
        SuperToolTip10.Items.Add(ToolTipTitleItem17)
        Me.SpinEditA0087.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", 14, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip10)})
        Me.SpinEditA0087.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0087.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0087.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0087.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0087.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0087.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0087.Properties.Mask.BeepOnError = True
        Me.SpinEditA0087.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0087.Properties.MaxLength = 4
        Me.SpinEditA0087.Properties.MaxValue = New Decimal(New Integer() {27, 0, 0, 0})
        Me.SpinEditA0087.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0087.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0087.TabIndex = 153
        Me.SpinEditA0087.Tag = "022201575"
        Me.SpinEditA0087.ToolTip = "Sets the number of compressors in this bank." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The text on the " &
    "right will indicate the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor numbers that will be in this bank."
        Me.SpinEditA0087.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0087.ToolTipTitle = "Compessors in this Bank."
        Me.PanelControl17.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl17.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl17.Appearance.Options.UseBackColor = True
        Me.PanelControl17.Appearance.Options.UseBorderColor = True
        Me.PanelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl17.Location = New System.Drawing.Point(384, 218)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl17.TabIndex = 192
        Me.PanelControl18.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl18.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl18.Appearance.Options.UseBackColor = True
        Me.PanelControl18.Appearance.Options.UseBorderColor = True
        Me.PanelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl18.Location = New System.Drawing.Point(272, 178)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl18.TabIndex = 190
        Me.PanelControl19.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl19.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl19.Appearance.Options.UseBackColor = True
        Me.PanelControl19.Appearance.Options.UseBorderColor = True
        Me.PanelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl19.Location = New System.Drawing.Point(384, 306)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl19.TabIndex = 189
        Me.PanelControl20.Appearance.BackColor = System.Drawing.Color.Lime

    End Sub

End Class
