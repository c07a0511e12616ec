Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim EditorButtonImageOptions79 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject81 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip81 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem161 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem161 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem81 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem162 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions80 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject82 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip82 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem163 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem162 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem82 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem164 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions81 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject83 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip83 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem165 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem163 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem83 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem166 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions82 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject84 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip84 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem167 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem164 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem84 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem168 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions83 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject85 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip85 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem169 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem165 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem85 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem170 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions84 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject86 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip86 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem171 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem166 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem86 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem172 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0137.ToolTip = "Sets the high level alarm percentage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reset level."
        Me.SpinEditA0137.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0137.ToolTipTitle = "Liquid Level."
        Me.SpinEditA0136.AllowDrop = True
        Me.SpinEditA0136.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0136.Location = New System.Drawing.Point(248, 96)
        Me.SpinEditA0136.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0136.Name = "SpinEditA0136"
        Me.SpinEditA0136.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0136.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0136.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0136.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0136.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0136.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0136.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0136.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0136.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0136.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem161.Text = " UP/DOWN Buttons"
        ToolTipItem161.LeftIndent = 6
        ToolTipItem161.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem162.LeftIndent = 6
        ToolTipTitleItem162.Text = "Spin Settings"
        SuperToolTip81.Items.Add(ToolTipTitleItem161)
        SuperToolTip81.Items.Add(ToolTipItem161)
        SuperToolTip81.Items.Add(ToolTipSeparatorItem81)
        SuperToolTip81.Items.Add(ToolTipTitleItem162)
        Me.SpinEditA0136.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions79, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject81, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip81)})
        Me.SpinEditA0136.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0136.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0136.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0136.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0136.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0136.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0136.Properties.Mask.BeepOnError = True
        Me.SpinEditA0136.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0136.Properties.MaxLength = 4
        Me.SpinEditA0136.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0136.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0136.TabIndex = 200
        Me.SpinEditA0136.Tag = "038010761"
        Me.SpinEditA0136.ToolTip = "Sets the high level alarm percentage."
        Me.SpinEditA0136.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0136.ToolTipTitle = "Liquid Level."
        Me.LabelControl204.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.Appearance.Options.UseFont = True
        Me.LabelControl204.Location = New System.Drawing.Point(592, 40)
        Me.LabelControl204.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl204.Name = "LabelControl204"
        Me.LabelControl204.Size = New System.Drawing.Size(187, 66)
        Me.LabelControl204.TabIndex = 199
        Me.LabelControl204.Text = "NOTE :-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Liquid Level Control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is for Bank 1 Only."
        Me.PanelControl51.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.PanelControl51.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl51.Appearance.Options.UseBackColor = True
        Me.PanelControl51.Appearance.Options.UseBorderColor = True
        Me.PanelControl51.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl51.Location = New System.Drawing.Point(392, 16)
        Me.PanelControl51.Name = "PanelControl51"
        Me.PanelControl51.Size = New System.Drawing.Size(112, 32)
        Me.PanelControl51.TabIndex = 198
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.DarkTurquoise
        Me.PanelControl5.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.Appearance.Options.UseBorderColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Location = New System.Drawing.Point(464, 334)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl5.TabIndex = 193
        Me.PanelControl46.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.PanelControl46.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl46.Appearance.Options.UseBackColor = True
        Me.PanelControl46.Appearance.Options.UseBorderColor = True
        Me.PanelControl46.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl46.Location = New System.Drawing.Point(336, 394)
        Me.PanelControl46.Name = "PanelControl46"
        Me.PanelControl46.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl46.TabIndex = 197
        Me.PanelControl41.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.PanelControl41.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl41.Appearance.Options.UseBackColor = True
        Me.PanelControl41.Appearance.Options.UseBorderColor = True
        Me.PanelControl41.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl41.Location = New System.Drawing.Point(336, 170)
        Me.PanelControl41.Name = "PanelControl41"
        Me.PanelControl41.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl41.TabIndex = 196
        Me.PanelControl36.Appearance.BackColor = System.Drawing.Color.Magenta
        Me.PanelControl36.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl36.Appearance.Options.UseBackColor = True
        Me.PanelControl36.Appearance.Options.UseBorderColor = True
        Me.PanelControl36.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl36.Location = New System.Drawing.Point(336, 458)
        Me.PanelControl36.Name = "PanelControl36"
        Me.PanelControl36.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl36.TabIndex = 195
        Me.PanelControl29.Appearance.BackColor = System.Drawing.Color.Magenta
        Me.PanelControl29.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl29.Appearance.Options.UseBackColor = True
        Me.PanelControl29.Appearance.Options.UseBorderColor = True
        Me.PanelControl29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl29.Location = New System.Drawing.Point(336, 106)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl29.TabIndex = 194
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.DarkTurquoise
        Me.PanelControl8.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.Appearance.Options.UseBorderColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Location = New System.Drawing.Point(464, 214)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl8.TabIndex = 192
        Me.PanelControl15.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl15.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl15.Appearance.Options.UseBackColor = True
        Me.PanelControl15.Appearance.Options.UseBorderColor = True
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl15.Location = New System.Drawing.Point(440, 48)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(21, 448)
        Me.PanelControl15.TabIndex = 190
        Me.PanelControl22.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.PanelControl22.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl22.Appearance.Options.UseBackColor = True
        Me.PanelControl22.Appearance.Options.UseBorderColor = True
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl22.Location = New System.Drawing.Point(336, 274)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(104, 5)
        Me.PanelControl22.TabIndex = 191
        Me.PanelA002.Controls.Add(Me.GroupControl11)
        Me.PanelA002.Controls.Add(Me.GroupControl10)
        Me.PanelA002.Controls.Add(Me.XtraTabControl3)
        Me.PanelA002.Controls.Add(Me.GroupControl9)
        Me.PanelA002.Controls.Add(Me.GroupControl8)
        Me.PanelA002.Controls.Add(Me.GroupControl7)
        Me.PanelA002.Location = New System.Drawing.Point(1272, 592)
        Me.PanelA002.Name = "PanelA002"
        Me.PanelA002.Size = New System.Drawing.Size(1016, 528)
        Me.PanelA002.TabIndex = 148
        Me.GroupControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.Appearance.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl11.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl11.Controls.Add(Me.LabelControl112)
        Me.GroupControl11.Controls.Add(Me.LabelControl111)
        Me.GroupControl11.Controls.Add(Me.LabelControl110)
        Me.GroupControl11.Controls.Add(Me.LabelControl109)
        Me.GroupControl11.Controls.Add(Me.LabelControl108)
        Me.GroupControl11.Controls.Add(Me.LabelControlA05)
        Me.GroupControl11.Controls.Add(Me.LabelControlA04)
        Me.GroupControl11.Controls.Add(Me.LabelControlA03)
        Me.GroupControl11.Controls.Add(Me.LabelControlA02)
        Me.GroupControl11.Controls.Add(Me.LabelControlA01)
        Me.GroupControl11.Controls.Add(Me.LabelControl102)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0033)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0032)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0031)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0030)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0029)
        Me.GroupControl11.Controls.Add(Me.SpinEditA0028)
        Me.GroupControl11.Location = New System.Drawing.Point(384, 240)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(296, 280)
        Me.GroupControl11.TabIndex = 159
        Me.GroupControl11.Text = "Channels in Banks"
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl112.Appearance.Options.UseFont = True
        Me.LabelControl112.Location = New System.Drawing.Point(96, 228)
        Me.LabelControl112.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl112.TabIndex = 170
        Me.LabelControl112.Text = "Number of Banks"
        Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl111.Appearance.Options.UseFont = True
        Me.LabelControl111.Location = New System.Drawing.Point(96, 176)
        Me.LabelControl111.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(95, 17)
        Me.LabelControl111.TabIndex = 169
        Me.LabelControl111.Text = "Bank 5 Chan's"
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Location = New System.Drawing.Point(96, 144)
        Me.LabelControl110.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(95, 17)
        Me.LabelControl110.TabIndex = 168
        Me.LabelControl110.Text = "Bank 4 Chan's"
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Location = New System.Drawing.Point(96, 112)
        Me.LabelControl109.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(95, 17)
        Me.LabelControl109.TabIndex = 167
        Me.LabelControl109.Text = "Bank 3 Chan's"
        Me.LabelControl108.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl108.Appearance.Options.UseFont = True
        Me.LabelControl108.Location = New System.Drawing.Point(96, 80)
        Me.LabelControl108.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(95, 17)
        Me.LabelControl108.TabIndex = 166
        Me.LabelControl108.Text = "Bank 2 Chan's"
        Me.LabelControlA05.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA05.Appearance.Options.UseFont = True
        Me.LabelControlA05.Location = New System.Drawing.Point(224, 176)
        Me.LabelControlA05.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA05.Name = "LabelControlA05"
        Me.LabelControlA05.Size = New System.Drawing.Size(34, 17)
        Me.LabelControlA05.TabIndex = 164
        Me.LabelControlA05.Text = "None"
        Me.LabelControlA04.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA04.Appearance.Options.UseFont = True
        Me.LabelControlA04.Location = New System.Drawing.Point(224, 144)
        Me.LabelControlA04.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA04.Name = "LabelControlA04"
        Me.LabelControlA04.Size = New System.Drawing.Size(34, 17)
        Me.LabelControlA04.TabIndex = 163
        Me.LabelControlA04.Text = "None"
        Me.LabelControlA03.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA03.Appearance.Options.UseFont = True
        Me.LabelControlA03.Location = New System.Drawing.Point(224, 112)
        Me.LabelControlA03.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA03.Name = "LabelControlA03"
        Me.LabelControlA03.Size = New System.Drawing.Size(34, 17)
        Me.LabelControlA03.TabIndex = 162
        Me.LabelControlA03.Text = "None"
        Me.LabelControlA02.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA02.Appearance.Options.UseFont = True
        Me.LabelControlA02.Location = New System.Drawing.Point(224, 80)
        Me.LabelControlA02.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA02.Name = "LabelControlA02"
        Me.LabelControlA02.Size = New System.Drawing.Size(34, 17)
        Me.LabelControlA02.TabIndex = 161
        Me.LabelControlA02.Text = "None"
        Me.LabelControlA01.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlA01.Appearance.Options.UseFont = True
        Me.LabelControlA01.Location = New System.Drawing.Point(224, 48)
        Me.LabelControlA01.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControlA01.Name = "LabelControlA01"
        Me.LabelControlA01.Size = New System.Drawing.Size(52, 17)
        Me.LabelControlA01.TabIndex = 160
        Me.LabelControlA01.Text = "1 to 100"
        Me.LabelControl102.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl102.Appearance.Options.UseFont = True
        Me.LabelControl102.Location = New System.Drawing.Point(96, 48)
        Me.LabelControl102.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(95, 17)
        Me.LabelControl102.TabIndex = 159
        Me.LabelControl102.Text = "Bank 1 Chan's"
        Me.SpinEditA0033.AllowDrop = True
        Me.SpinEditA0033.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0033.Location = New System.Drawing.Point(16, 224)
        Me.SpinEditA0033.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0033.Name = "SpinEditA0033"
        Me.SpinEditA0033.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0033.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0033.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0033.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0033.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0033.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0033.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0033.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0033.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem163.Text = " UP/DOWN Buttons"
        ToolTipItem162.LeftIndent = 6
        ToolTipItem162.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem164.LeftIndent = 6
        ToolTipTitleItem164.Text = "Spin Settings"
        SuperToolTip82.Items.Add(ToolTipTitleItem163)
        SuperToolTip82.Items.Add(ToolTipItem162)
        SuperToolTip82.Items.Add(ToolTipSeparatorItem82)
        SuperToolTip82.Items.Add(ToolTipTitleItem164)
        Me.SpinEditA0033.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions80, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject82, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip82)})
        Me.SpinEditA0033.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0033.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0033.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0033.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0033.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0033.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0033.Properties.Mask.BeepOnError = True
        Me.SpinEditA0033.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0033.Properties.MaxLength = 3
        Me.SpinEditA0033.Properties.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SpinEditA0033.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0033.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0033.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0033.TabIndex = 150
        Me.SpinEditA0033.Tag = "086000831"
        Me.SpinEditA0033.ToolTip = "Sets the number of banks."
        Me.SpinEditA0032.AllowDrop = True
        Me.SpinEditA0032.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0032.Location = New System.Drawing.Point(16, 172)
        Me.SpinEditA0032.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0032.Name = "SpinEditA0032"
        Me.SpinEditA0032.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0032.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0032.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0032.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0032.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0032.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0032.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0032.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0032.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem165.Text = " UP/DOWN Buttons"
        ToolTipItem163.LeftIndent = 6
        ToolTipItem163.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem166.LeftIndent = 6
        ToolTipTitleItem166.Text = "Spin Settings"
        SuperToolTip83.Items.Add(ToolTipTitleItem165)
        SuperToolTip83.Items.Add(ToolTipItem163)
        SuperToolTip83.Items.Add(ToolTipSeparatorItem83)
        SuperToolTip83.Items.Add(ToolTipTitleItem166)
        Me.SpinEditA0032.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions81, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject83, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip83)})
        Me.SpinEditA0032.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0032.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0032.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0032.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0032.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0032.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0032.Properties.Mask.BeepOnError = True
        Me.SpinEditA0032.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0032.Properties.MaxLength = 3
        Me.SpinEditA0032.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0032.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0032.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0032.TabIndex = 149
        Me.SpinEditA0032.Tag = "001400825"
        Me.SpinEditA0032.ToolTip = "Sets the number of channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(rooms) are in each bank."
        Me.SpinEditA0031.AllowDrop = True
        Me.SpinEditA0031.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0031.Location = New System.Drawing.Point(16, 140)
        Me.SpinEditA0031.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0031.Name = "SpinEditA0031"
        Me.SpinEditA0031.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0031.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0031.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0031.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0031.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0031.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0031.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0031.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0031.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem167.Text = " UP/DOWN Buttons"
        ToolTipItem164.LeftIndent = 6
        ToolTipItem164.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem168.LeftIndent = 6
        ToolTipTitleItem168.Text = "Spin Settings"
        SuperToolTip84.Items.Add(ToolTipTitleItem167)
        SuperToolTip84.Items.Add(ToolTipItem164)
        SuperToolTip84.Items.Add(ToolTipSeparatorItem84)
        SuperToolTip84.Items.Add(ToolTipTitleItem168)
        Me.SpinEditA0031.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions82, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject84, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip84)})
        Me.SpinEditA0031.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0031.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0031.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0031.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0031.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0031.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0031.Properties.Mask.BeepOnError = True
        Me.SpinEditA0031.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0031.Properties.MaxLength = 3
        Me.SpinEditA0031.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0031.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0031.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0031.TabIndex = 148
        Me.SpinEditA0031.Tag = "001300815"
        Me.SpinEditA0031.ToolTip = "Sets the number of channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(rooms) are in each bank."
        Me.SpinEditA0030.AllowDrop = True
        Me.SpinEditA0030.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0030.Location = New System.Drawing.Point(16, 108)
        Me.SpinEditA0030.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0030.Name = "SpinEditA0030"
        Me.SpinEditA0030.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0030.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0030.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0030.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0030.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0030.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0030.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0030.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0030.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem169.Text = " UP/DOWN Buttons"
        ToolTipItem165.LeftIndent = 6
        ToolTipItem165.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem170.LeftIndent = 6
        ToolTipTitleItem170.Text = "Spin Settings"
        SuperToolTip85.Items.Add(ToolTipTitleItem169)
        SuperToolTip85.Items.Add(ToolTipItem165)
        SuperToolTip85.Items.Add(ToolTipSeparatorItem85)
        SuperToolTip85.Items.Add(ToolTipTitleItem170)
        Me.SpinEditA0030.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions83, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject85, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip85)})
        Me.SpinEditA0030.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0030.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0030.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0030.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0030.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0030.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0030.Properties.Mask.BeepOnError = True
        Me.SpinEditA0030.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0030.Properties.MaxLength = 3
        Me.SpinEditA0030.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0030.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0030.TabIndex = 147
        Me.SpinEditA0030.Tag = "001200805"
        Me.SpinEditA0030.ToolTip = "Sets the number of channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(rooms) are in each bank."
        Me.SpinEditA0029.AllowDrop = True
        Me.SpinEditA0029.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0029.Location = New System.Drawing.Point(16, 76)
        Me.SpinEditA0029.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0029.Name = "SpinEditA0029"
        Me.SpinEditA0029.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0029.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0029.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0029.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0029.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0029.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0029.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0029.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0029.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem171.Text = " UP/DOWN Buttons"
        ToolTipItem166.LeftIndent = 6
        ToolTipItem166.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase" & _
            " or decrease the value."
        ToolTipTitleItem172.LeftIndent = 6
        ToolTipTitleItem172.Text = "Spin Settings"
        SuperToolTip86.Items.Add(ToolTipTitleItem171)
        SuperToolTip86.Items.Add(ToolTipItem166)
        SuperToolTip86.Items.Add(ToolTipSeparatorItem86)
        SuperToolTip86.Items.Add(ToolTipTitleItem172)
        Me.SpinEditA0029.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions84, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject86, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip86)})
        Me.SpinEditA0029.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0029.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0029.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0029.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0029.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0029.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0029.Properties.Mask.BeepOnError = True
        Me.SpinEditA0029.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0029.Properties.MaxLength = 3
        Me.SpinEditA0029.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0029.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0029.Size = New System.Drawing.Size(75, 24)
        Me.SpinEditA0029.TabIndex = 146
        Me.SpinEditA0029.Tag = "001100795"
        Me.SpinEditA0029.ToolTip = "Sets the number of channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(rooms) are in each bank."
        Me.SpinEditA0028.AllowDrop = True
        Me.SpinEditA0028.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0028.Location = New System.Drawing.Point(16, 44)
        Me.SpinEditA0028.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0028.Name = "SpinEditA0028"
        Me.SpinEditA0028.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0028.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0028.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0028.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0028.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0028.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0028.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0028.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0028.Properties.AppearanceFocused.Options.UseFont = True
    End Sub
End Class
