Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim EditorButtonImageOptions223 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject199 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip199 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem397 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem397 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem199 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem398 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions224 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject200 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip200 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem399 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem398 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem200 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem400 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions225 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject201 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip201 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem401 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem399 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem201 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem402 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions226 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject202 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip202 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem403 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem400 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem202 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem404 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions227 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject203 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip203 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem405 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem401 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem203 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem406 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions228 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject204 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip204 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem407 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem402 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem204 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem408 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions229 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject205 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip205 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem409 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem403 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem205 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem410 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions230 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject206 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip206 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem411 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem404 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem206 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem412 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LabelControl197.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl197.Appearance.Options.UseFont = True
        Me.LabelControl197.Location = New System.Drawing.Point(600, 36)
        Me.LabelControl197.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl197.Name = "LabelControl197"
        Me.LabelControl197.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl197.TabIndex = 206
        Me.LabelControl197.Text = "Fast Load KPA / oC"
        Me.ComboBoxEditA0020.Location = New System.Drawing.Point(56, 280)
        Me.ComboBoxEditA0020.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0020.Name = "ComboBoxEditA0020"
        Me.ComboBoxEditA0020.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0020.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0020.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0020.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0020.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0020.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0020.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0020.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0020.Properties.Items.AddRange(New Object() {"Neither", "ON Only", "ON and OFF"})
        Me.ComboBoxEditA0020.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxEditA0020.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0020.TabIndex = 205
        Me.ComboBoxEditA0020.Tag = "054402175"
        Me.ComboBoxEditA0020.ToolTip = "Select wether the compressor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is to shut down if all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in this bank have turn off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Als" &
    "o if no channels are on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressor will not come on."
        Me.ComboBoxEditA0020.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0020.ToolTipTitle = "Compressor with Channel"
        Me.LabelControl198.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl198.Appearance.Options.UseFont = True
        Me.LabelControl198.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl198.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl198.Name = "LabelControl198"
        Me.LabelControl198.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl198.TabIndex = 204
        Me.LabelControl198.Text = "Compressor Set Point"
        Me.PanelControl30.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl30.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl30.Appearance.Options.UseBackColor = True
        Me.PanelControl30.Appearance.Options.UseBorderColor = True
        Me.PanelControl30.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl30.Location = New System.Drawing.Point(384, 138)
        Me.PanelControl30.Name = "PanelControl30"
        Me.PanelControl30.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl30.TabIndex = 191
        Me.SpinEditA0059.AllowDrop = True
        Me.SpinEditA0059.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0059.Location = New System.Drawing.Point(440, 168)
        Me.SpinEditA0059.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0059.Name = "SpinEditA0059"
        Me.SpinEditA0059.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0059.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0059.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0059.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0059.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0059.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0059.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0059.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0059.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0059.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem397.Text = " UP/DOWN Buttons"
        ToolTipItem397.LeftIndent = 6
        ToolTipItem397.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem398.LeftIndent = 6
        ToolTipTitleItem398.Text = "Spin Settings"
        SuperToolTip199.Items.Add(ToolTipTitleItem397)
        SuperToolTip199.Items.Add(ToolTipItem397)
        SuperToolTip199.Items.Add(ToolTipSeparatorItem199)
        SuperToolTip199.Items.Add(ToolTipTitleItem398)
        Me.SpinEditA0059.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions223, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject199, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip199)})
        Me.SpinEditA0059.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0059.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0059.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0059.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0059.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0059.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0059.Properties.Mask.BeepOnError = True
        Me.SpinEditA0059.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0059.Properties.MaxLength = 4
        Me.SpinEditA0059.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.SpinEditA0059.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpinEditA0059.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0059.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0059.TabIndex = 203
        Me.SpinEditA0059.Tag = "062411095"
        Me.SpinEditA0059.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0059.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0059.ToolTipTitle = "Compressor"
        Me.SpinEditA0069.AllowDrop = True
        Me.SpinEditA0069.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0069.Location = New System.Drawing.Point(544, 72)
        Me.SpinEditA0069.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0069.Name = "SpinEditA0069"
        Me.SpinEditA0069.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0069.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0069.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0069.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0069.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0069.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0069.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0069.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0069.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0069.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem399.Text = " UP/DOWN Buttons"
        ToolTipItem398.LeftIndent = 6
        ToolTipItem398.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem400.LeftIndent = 6
        ToolTipTitleItem400.Text = "Spin Settings"
        SuperToolTip200.Items.Add(ToolTipTitleItem399)
        SuperToolTip200.Items.Add(ToolTipItem398)
        SuperToolTip200.Items.Add(ToolTipSeparatorItem200)
        SuperToolTip200.Items.Add(ToolTipTitleItem400)
        Me.SpinEditA0069.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions224, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject200, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip200)})
        Me.SpinEditA0069.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0069.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0069.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0069.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0069.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0069.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0069.Properties.Mask.BeepOnError = True
        Me.SpinEditA0069.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0069.Properties.MaxLength = 4
        Me.SpinEditA0069.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0069.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0069.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0069.TabIndex = 202
        Me.SpinEditA0069.Tag = "058411195"
        Me.SpinEditA0069.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0069.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0069.ToolTipTitle = "Compressor"
        Me.SpinEditA0084.AllowDrop = True
        Me.SpinEditA0084.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0084.Location = New System.Drawing.Point(544, 208)
        Me.SpinEditA0084.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0084.Name = "SpinEditA0084"
        Me.SpinEditA0084.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0084.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0084.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0084.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0084.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0084.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0084.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0084.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0084.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0084.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem401.Text = " UP/DOWN Buttons"
        ToolTipItem399.LeftIndent = 6
        ToolTipItem399.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem402.LeftIndent = 6
        ToolTipTitleItem402.Text = "Spin Settings"
        SuperToolTip201.Items.Add(ToolTipTitleItem401)
        SuperToolTip201.Items.Add(ToolTipItem399)
        SuperToolTip201.Items.Add(ToolTipSeparatorItem201)
        SuperToolTip201.Items.Add(ToolTipTitleItem402)
        Me.SpinEditA0084.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions225, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject201, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip201)})
        Me.SpinEditA0084.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0084.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0084.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0084.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0084.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0084.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0084.Properties.Mask.BeepOnError = True
        Me.SpinEditA0084.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0084.Properties.MaxLength = 4
        Me.SpinEditA0084.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0084.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0084.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0084.TabIndex = 201
        Me.SpinEditA0084.Tag = "085411345"
        Me.SpinEditA0084.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0084.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0084.ToolTipTitle = "Compressor"
        Me.SpinEditA0064.AllowDrop = True
        Me.SpinEditA0064.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0064.Location = New System.Drawing.Point(544, 128)
        Me.SpinEditA0064.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0064.Name = "SpinEditA0064"
        Me.SpinEditA0064.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0064.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0064.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0064.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0064.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0064.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0064.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0064.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0064.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0064.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem403.Text = " UP/DOWN Buttons"
        ToolTipItem400.LeftIndent = 6
        ToolTipItem400.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem404.LeftIndent = 6
        ToolTipTitleItem404.Text = "Spin Settings"
        SuperToolTip202.Items.Add(ToolTipTitleItem403)
        SuperToolTip202.Items.Add(ToolTipItem400)
        SuperToolTip202.Items.Add(ToolTipSeparatorItem202)
        SuperToolTip202.Items.Add(ToolTipTitleItem404)
        Me.SpinEditA0064.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions226, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject202, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip202)})
        Me.SpinEditA0064.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0064.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0064.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0064.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0064.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0064.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0064.Properties.Mask.BeepOnError = True
        Me.SpinEditA0064.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0064.Properties.MaxLength = 4
        Me.SpinEditA0064.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0064.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0064.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0064.TabIndex = 200
        Me.SpinEditA0064.Tag = "057411145"
        Me.SpinEditA0064.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0064.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0064.ToolTipTitle = "Compressor"
        Me.SpinEditA0074.AllowDrop = True
        Me.SpinEditA0074.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0074.Location = New System.Drawing.Point(496, 32)
        Me.SpinEditA0074.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0074.Name = "SpinEditA0074"
        Me.SpinEditA0074.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0074.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0074.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0074.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0074.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0074.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0074.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0074.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0074.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0074.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem405.Text = " UP/DOWN Buttons"
        ToolTipItem401.LeftIndent = 6
        ToolTipItem401.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem406.LeftIndent = 6
        ToolTipTitleItem406.Text = "Spin Settings"
        SuperToolTip203.Items.Add(ToolTipTitleItem405)
        SuperToolTip203.Items.Add(ToolTipItem401)
        SuperToolTip203.Items.Add(ToolTipSeparatorItem203)
        SuperToolTip203.Items.Add(ToolTipTitleItem406)
        Me.SpinEditA0074.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions227, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject203, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip203)})
        Me.SpinEditA0074.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0074.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0074.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0074.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0074.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0074.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0074.Properties.Mask.BeepOnError = True
        Me.SpinEditA0074.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0074.Properties.MaxLength = 4
        Me.SpinEditA0074.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0074.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0074.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0074.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0074.TabIndex = 199
        Me.SpinEditA0074.Tag = "059411245"
        Me.SpinEditA0074.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0074.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0074.ToolTipTitle = "Compressor"
        Me.SpinEditA0079.AllowDrop = True
        Me.SpinEditA0079.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0079.Location = New System.Drawing.Point(496, 296)
        Me.SpinEditA0079.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0079.Name = "SpinEditA0079"
        Me.SpinEditA0079.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0079.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0079.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0079.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0079.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0079.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0079.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0079.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0079.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0079.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem407.Text = " UP/DOWN Buttons"
        ToolTipItem402.LeftIndent = 6
        ToolTipItem402.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem408.LeftIndent = 6
        ToolTipTitleItem408.Text = "Spin Settings"
        SuperToolTip204.Items.Add(ToolTipTitleItem407)
        SuperToolTip204.Items.Add(ToolTipItem402)
        SuperToolTip204.Items.Add(ToolTipSeparatorItem204)
        SuperToolTip204.Items.Add(ToolTipTitleItem408)
        Me.SpinEditA0079.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions228, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject204, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip204)})
        Me.SpinEditA0079.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0079.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0079.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0079.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0079.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0079.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0079.Properties.Mask.BeepOnError = True
        Me.SpinEditA0079.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0079.Properties.MaxLength = 4
        Me.SpinEditA0079.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0079.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0079.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0079.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0079.TabIndex = 198
        Me.SpinEditA0079.Tag = "060411295"
        Me.SpinEditA0079.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0079.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0079.ToolTipTitle = "Compressor"
        Me.SpinEditA0054.AllowDrop = True
        Me.SpinEditA0054.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0054.Location = New System.Drawing.Point(192, 168)
        Me.SpinEditA0054.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0054.Name = "SpinEditA0054"
        Me.SpinEditA0054.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0054.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0054.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0054.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0054.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0054.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0054.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0054.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0054.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem409.Text = " UP/DOWN Buttons"
        ToolTipItem403.LeftIndent = 6
        ToolTipItem403.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem410.LeftIndent = 6
        ToolTipTitleItem410.Text = "Spin Settings"
        SuperToolTip205.Items.Add(ToolTipTitleItem409)
        SuperToolTip205.Items.Add(ToolTipItem403)
        SuperToolTip205.Items.Add(ToolTipSeparatorItem205)
        SuperToolTip205.Items.Add(ToolTipTitleItem410)
        Me.SpinEditA0054.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions229, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject205, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip205)})
        Me.SpinEditA0054.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0054.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0054.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0054.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0054.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0054.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0054.Properties.Mask.BeepOnError = True
        Me.SpinEditA0054.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0054.Properties.MaxLength = 4
        Me.SpinEditA0054.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.SpinEditA0054.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEditA0054.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0054.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0054.TabIndex = 197
        Me.SpinEditA0054.Tag = "061411045"
        Me.SpinEditA0054.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0054.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0054.ToolTipTitle = "Compressor"
        Me.ComboBoxEditA0015.Location = New System.Drawing.Point(56, 80)
        Me.ComboBoxEditA0015.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0015.Name = "ComboBoxEditA0015"
        Me.ComboBoxEditA0015.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0015.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0015.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0015.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0015.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0015.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0015.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0015.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0015.Properties.Items.AddRange(New Object() {"Pressure", "Temperature"})
        Me.ComboBoxEditA0015.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxEditA0015.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0015.TabIndex = 196
        Me.ComboBoxEditA0015.Tag = "082402225"
        Me.ComboBoxEditA0015.ToolTip = "Select either pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control the compressors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s" &
    "tarting, loading, running," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " uloading and stopping."
        Me.ComboBoxEditA0015.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0015.ToolTipTitle = "Compressor Control"
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl28.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl28.Controls.Add(Me.LabelControl199)
        Me.GroupControl28.Controls.Add(Me.SpinEditA0099)
        Me.GroupControl28.Controls.Add(Me.LabelControl200)
        Me.GroupControl28.Controls.Add(Me.SpinEditA0094)
        Me.GroupControl28.Location = New System.Drawing.Point(792, 224)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(200, 120)
        Me.GroupControl28.TabIndex = 195
        Me.GroupControl28.Text = "Liquid Pump"
        Me.LabelControl199.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl199.Appearance.Options.UseFont = True
        Me.LabelControl199.Location = New System.Drawing.Point(88, 84)
        Me.LabelControl199.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl199.Name = "LabelControl199"
        Me.LabelControl199.Size = New System.Drawing.Size(94, 17)
        Me.LabelControl199.TabIndex = 166
        Me.LabelControl199.Text = "Reprime (sec)"
        Me.SpinEditA0099.AllowDrop = True
        Me.SpinEditA0099.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0099.Location = New System.Drawing.Point(16, 80)
        Me.SpinEditA0099.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0099.Name = "SpinEditA0099"
        Me.SpinEditA0099.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0099.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0099.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0099.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0099.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0099.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0099.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0099.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0099.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0099.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem411.Text = " UP/DOWN Buttons"
        ToolTipItem404.LeftIndent = 6
        ToolTipItem404.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem412.LeftIndent = 6
        ToolTipTitleItem412.Text = "Spin Settings"
        SuperToolTip206.Items.Add(ToolTipTitleItem411)
        SuperToolTip206.Items.Add(ToolTipItem404)
        SuperToolTip206.Items.Add(ToolTipSeparatorItem206)
        SuperToolTip206.Items.Add(ToolTipTitleItem412)
        Me.SpinEditA0099.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", 14, True, True, False, EditorButtonImageOptions230, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject206, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip206)})
        Me.SpinEditA0099.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0099.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0099.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0099.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0099.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0099.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0099.Properties.Mask.BeepOnError = True
        Me.SpinEditA0099.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0099.Properties.MaxLength = 4
        Me.SpinEditA0099.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0099.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0099.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0099.TabIndex = 165
        Me.SpinEditA0099.Tag = "069411905"
        Me.SpinEditA0099.ToolTip = "Set the time in seconds for the liquid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pump to turn on and off because of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "loss of pressure meaning tha" &
    "t the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid pump is cavitating."
        Me.SpinEditA0099.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0099.ToolTipTitle = "Liquid Pump Reprime Time."
        Me.LabelControl200.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.Appearance.Options.UseFont = True
        Me.LabelControl200.Location = New System.Drawing.Point(88, 44)
        Me.LabelControl200.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl200.Name = "LabelControl200"
    End Sub

End Class
