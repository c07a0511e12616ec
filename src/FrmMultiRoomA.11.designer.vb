Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        TextEdit162.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit162.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit162.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit162.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit162.Properties.ReadOnly = True
        TextEdit162.Properties.UseReadOnlyAppearance = False
        TextEdit162.Size = New System.Drawing.Size(64, 18)
        TextEdit162.TabIndex = 22
        TextEdit162.ToolTip = "The Control Temperature."
        TextEdit163.EditValue = "????"
        TextEdit163.Location = New System.Drawing.Point(104, 168)
        TextEdit163.Margin = New System.Windows.Forms.Padding(0)
        TextEdit163.Name = "TextEdit163"
        TextEdit163.Properties.AllowFocused = False
        TextEdit163.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit163.Properties.Appearance.Options.UseFont = True
        TextEdit163.Properties.Appearance.Options.UseTextOptions = True
        TextEdit163.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit163.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit163.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit163.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit163.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit163.Properties.ReadOnly = True
        TextEdit163.Properties.UseReadOnlyAppearance = False
        TextEdit163.Size = New System.Drawing.Size(64, 18)
        TextEdit163.TabIndex = 21
        TextEdit163.ToolTip = "The Control Temperature."
        TextEdit164.EditValue = "????"
        TextEdit164.Location = New System.Drawing.Point(104, 148)
        TextEdit164.Margin = New System.Windows.Forms.Padding(0)
        TextEdit164.Name = "TextEdit164"
        TextEdit164.Properties.AllowFocused = False
        TextEdit164.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit164.Properties.Appearance.Options.UseFont = True
        TextEdit164.Properties.Appearance.Options.UseTextOptions = True
        TextEdit164.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit164.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit164.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit164.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit164.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit164.Properties.ReadOnly = True
        TextEdit164.Properties.UseReadOnlyAppearance = False
        TextEdit164.Size = New System.Drawing.Size(64, 18)
        TextEdit164.TabIndex = 20
        TextEdit164.ToolTip = "The Control Temperature."
        TextEdit165.EditValue = "????"
        TextEdit165.Location = New System.Drawing.Point(104, 128)
        TextEdit165.Margin = New System.Windows.Forms.Padding(0)
        TextEdit165.Name = "TextEdit165"
        TextEdit165.Properties.AllowFocused = False
        TextEdit165.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit165.Properties.Appearance.Options.UseFont = True
        TextEdit165.Properties.Appearance.Options.UseTextOptions = True
        TextEdit165.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit165.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit165.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit165.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit165.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit165.Properties.ReadOnly = True
        TextEdit165.Properties.UseReadOnlyAppearance = False
        TextEdit165.Size = New System.Drawing.Size(64, 18)
        TextEdit165.TabIndex = 19
        TextEdit165.ToolTip = "The Control Temperature."
        TextEdit166.EditValue = "????"
        TextEdit166.Location = New System.Drawing.Point(104, 108)
        TextEdit166.Margin = New System.Windows.Forms.Padding(0)
        TextEdit166.Name = "TextEdit166"
        TextEdit166.Properties.AllowFocused = False
        TextEdit166.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit166.Properties.Appearance.Options.UseFont = True
        TextEdit166.Properties.Appearance.Options.UseTextOptions = True
        TextEdit166.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit166.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit166.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit166.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit166.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit166.Properties.ReadOnly = True
        TextEdit166.Properties.UseReadOnlyAppearance = False
        TextEdit166.Size = New System.Drawing.Size(64, 18)
        TextEdit166.TabIndex = 18
        TextEdit166.ToolTip = "The Control Temperature."
        TextEdit167.EditValue = "????"
        TextEdit167.Location = New System.Drawing.Point(104, 88)
        TextEdit167.Margin = New System.Windows.Forms.Padding(0)
        TextEdit167.Name = "TextEdit167"
        TextEdit167.Properties.AllowFocused = False
        TextEdit167.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit167.Properties.Appearance.Options.UseFont = True
        TextEdit167.Properties.Appearance.Options.UseTextOptions = True
        TextEdit167.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit167.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit167.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit167.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit167.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit167.Properties.ReadOnly = True
        TextEdit167.Properties.UseReadOnlyAppearance = False
        TextEdit167.Size = New System.Drawing.Size(64, 18)
        TextEdit167.TabIndex = 17
        TextEdit167.ToolTip = "The Control Temperature."
        TextEdit168.EditValue = "????"
        TextEdit168.Location = New System.Drawing.Point(104, 68)
        TextEdit168.Margin = New System.Windows.Forms.Padding(0)
        TextEdit168.Name = "TextEdit168"
        TextEdit168.Properties.AllowFocused = False
        TextEdit168.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit168.Properties.Appearance.Options.UseFont = True
        TextEdit168.Properties.Appearance.Options.UseTextOptions = True
        TextEdit168.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit168.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit168.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit168.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit168.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit168.Properties.ReadOnly = True
        TextEdit168.Properties.UseReadOnlyAppearance = False
        TextEdit168.Size = New System.Drawing.Size(64, 18)
        TextEdit168.TabIndex = 16
        TextEdit168.ToolTip = "The Control Temperature."
        TextEdit169.EditValue = "????"
        TextEdit169.Location = New System.Drawing.Point(104, 48)
        TextEdit169.Margin = New System.Windows.Forms.Padding(0)
        TextEdit169.Name = "TextEdit169"
        TextEdit169.Properties.AllowFocused = False
        TextEdit169.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit169.Properties.Appearance.Options.UseFont = True
        TextEdit169.Properties.Appearance.Options.UseTextOptions = True
        TextEdit169.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit169.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit169.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit169.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit169.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit169.Properties.ReadOnly = True
        TextEdit169.Properties.UseReadOnlyAppearance = False
        TextEdit169.Size = New System.Drawing.Size(64, 18)
        TextEdit169.TabIndex = 15
        TextEdit169.ToolTip = "The Control Temperature."
        LabelControl170.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl170.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl170.Appearance.Options.UseBackColor = True
        LabelControl170.Appearance.Options.UseFont = True
        LabelControl170.Appearance.Options.UseTextOptions = True
        LabelControl170.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl170.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl170.AppearanceDisabled.Options.UseFont = True
        LabelControl170.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl170.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl170.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl170.AppearanceHovered.Options.UseFont = True
        LabelControl170.AppearanceHovered.Options.UseTextOptions = True
        LabelControl170.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl170.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl170.AppearancePressed.Options.UseFont = True
        LabelControl170.AppearancePressed.Options.UseTextOptions = True
        LabelControl170.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl170.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl170.Location = New System.Drawing.Point(20, 29)
        LabelControl170.Name = "LabelControl170"
        LabelControl170.Size = New System.Drawing.Size(72, 16)
        LabelControl170.TabIndex = 14
        LabelControl170.Text = "Room 1"
        LabelControl170.UseMnemonic = False
        TextEdit170.EditValue = "????"
        TextEdit170.Location = New System.Drawing.Point(104, 28)
        TextEdit170.Margin = New System.Windows.Forms.Padding(0)
        TextEdit170.Name = "TextEdit170"
        TextEdit170.Properties.AllowFocused = False
        TextEdit170.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit170.Properties.Appearance.Options.UseFont = True
        TextEdit170.Properties.Appearance.Options.UseTextOptions = True
        TextEdit170.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit170.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit170.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit170.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit170.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit170.Properties.ReadOnly = True
        TextEdit170.Properties.UseReadOnlyAppearance = False
        TextEdit170.Size = New System.Drawing.Size(64, 18)
        TextEdit170.TabIndex = 13
        TextEdit170.ToolTip = "The Control Temperature."
        GroupControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl16.Appearance.Options.UseFont = True
        GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        GroupControl16.AppearanceCaption.Options.UseFont = True
        GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        GroupControl16.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GroupControl16.Controls.Add(Label16)
        GroupControl16.Controls.Add(LabelControl151)
        GroupControl16.Controls.Add(LabelControl152)
        GroupControl16.Controls.Add(LabelControl153)
        GroupControl16.Controls.Add(LabelControl154)
        GroupControl16.Controls.Add(LabelControl155)
        GroupControl16.Controls.Add(LabelControl156)
        GroupControl16.Controls.Add(LabelControl157)
        GroupControl16.Controls.Add(LabelControl158)
        GroupControl16.Controls.Add(LabelControl159)
        GroupControl16.Controls.Add(TextEdit151)
        GroupControl16.Controls.Add(TextEdit152)
        GroupControl16.Controls.Add(TextEdit153)
        GroupControl16.Controls.Add(TextEdit154)
        GroupControl16.Controls.Add(TextEdit155)
        GroupControl16.Controls.Add(TextEdit156)
        GroupControl16.Controls.Add(TextEdit157)
        GroupControl16.Controls.Add(TextEdit158)
        GroupControl16.Controls.Add(TextEdit159)
        GroupControl16.Controls.Add(LabelControl160)
        GroupControl16.Controls.Add(TextEdit160)
        GroupControl16.Location = New System.Drawing.Point(16, 264)
        GroupControl16.Name = "GroupControl16"
        GroupControl16.Size = New System.Drawing.Size(177, 234)
        GroupControl16.TabIndex = 7
        GroupControl16.Text = "Room 1  Bank 1"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(0, 24)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(21, 15)
        Label16.TabIndex = 33
        Label16.Text = "L1"
        Label16.Visible = False
        '
        'LabelControl151
        '
        LabelControl151.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl151.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl151.Appearance.Options.UseBackColor = True
        LabelControl151.Appearance.Options.UseFont = True
        LabelControl151.Appearance.Options.UseTextOptions = True
        LabelControl151.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl151.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl151.AppearanceDisabled.Options.UseFont = True
        LabelControl151.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl151.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl151.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl151.AppearanceHovered.Options.UseFont = True
        LabelControl151.AppearanceHovered.Options.UseTextOptions = True
        LabelControl151.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl151.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl151.AppearancePressed.Options.UseFont = True
        LabelControl151.AppearancePressed.Options.UseTextOptions = True
        LabelControl151.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl151.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl151.Location = New System.Drawing.Point(20, 209)
        LabelControl151.Name = "LabelControl151"
        LabelControl151.Size = New System.Drawing.Size(72, 16)
        LabelControl151.TabIndex = 32
        LabelControl151.Text = "Room 10"
        LabelControl151.UseMnemonic = False
        '
        'LabelControl152
        '
        LabelControl152.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl152.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl152.Appearance.Options.UseBackColor = True
        LabelControl152.Appearance.Options.UseFont = True
        LabelControl152.Appearance.Options.UseTextOptions = True
        LabelControl152.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl152.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl152.AppearanceDisabled.Options.UseFont = True
        LabelControl152.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl152.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl152.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl152.AppearanceHovered.Options.UseFont = True
        LabelControl152.AppearanceHovered.Options.UseTextOptions = True
        LabelControl152.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl152.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl152.AppearancePressed.Options.UseFont = True
        LabelControl152.AppearancePressed.Options.UseTextOptions = True
        LabelControl152.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl152.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl152.Location = New System.Drawing.Point(20, 189)
        LabelControl152.Name = "LabelControl152"
        LabelControl152.Size = New System.Drawing.Size(72, 16)
        LabelControl152.TabIndex = 31
        LabelControl152.Text = "Room 9"
        LabelControl152.UseMnemonic = False
        '
        'LabelControl153
        '
        LabelControl153.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl153.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl153.Appearance.Options.UseBackColor = True
        LabelControl153.Appearance.Options.UseFont = True
        LabelControl153.Appearance.Options.UseTextOptions = True
        LabelControl153.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl153.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl153.AppearanceDisabled.Options.UseFont = True
        LabelControl153.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl153.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl153.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl153.AppearanceHovered.Options.UseFont = True
        LabelControl153.AppearanceHovered.Options.UseTextOptions = True
        LabelControl153.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl153.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl153.AppearancePressed.Options.UseFont = True
        LabelControl153.AppearancePressed.Options.UseTextOptions = True
        LabelControl153.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl153.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl153.Location = New System.Drawing.Point(20, 169)
        LabelControl153.Name = "LabelControl153"
        LabelControl153.Size = New System.Drawing.Size(72, 16)
        LabelControl153.TabIndex = 30
        LabelControl153.Text = "Room 8"
        LabelControl153.UseMnemonic = False
        '
        'LabelControl154
        '
        LabelControl154.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl154.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl154.Appearance.Options.UseBackColor = True
        LabelControl154.Appearance.Options.UseFont = True
        LabelControl154.Appearance.Options.UseTextOptions = True
        LabelControl154.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl154.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl154.AppearanceDisabled.Options.UseFont = True
        LabelControl154.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl154.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl154.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl154.AppearanceHovered.Options.UseFont = True
        LabelControl154.AppearanceHovered.Options.UseTextOptions = True
        LabelControl154.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl154.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl154.AppearancePressed.Options.UseFont = True
        LabelControl154.AppearancePressed.Options.UseTextOptions = True
        LabelControl154.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl154.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl154.Location = New System.Drawing.Point(20, 149)
        LabelControl154.Name = "LabelControl154"
        LabelControl154.Size = New System.Drawing.Size(72, 16)
        LabelControl154.TabIndex = 29
        LabelControl154.Text = "Room 7"
        LabelControl154.UseMnemonic = False
        '
        'LabelControl155
        '
        LabelControl155.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl155.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl155.Appearance.Options.UseBackColor = True
        LabelControl155.Appearance.Options.UseFont = True
        LabelControl155.Appearance.Options.UseTextOptions = True
        LabelControl155.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl155.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl155.AppearanceDisabled.Options.UseFont = True
        LabelControl155.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl155.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl155.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl155.AppearanceHovered.Options.UseFont = True
        LabelControl155.AppearanceHovered.Options.UseTextOptions = True
        LabelControl155.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl155.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl155.AppearancePressed.Options.UseFont = True
        LabelControl155.AppearancePressed.Options.UseTextOptions = True
        LabelControl155.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl155.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl155.Location = New System.Drawing.Point(20, 129)
        LabelControl155.Name = "LabelControl155"
        LabelControl155.Size = New System.Drawing.Size(72, 16)
        LabelControl155.TabIndex = 28
        LabelControl155.Text = "Room 6"
        LabelControl155.UseMnemonic = False
        '
        'LabelControl156
        '
        LabelControl156.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl156.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl156.Appearance.Options.UseBackColor = True
        LabelControl156.Appearance.Options.UseFont = True
        LabelControl156.Appearance.Options.UseTextOptions = True
        LabelControl156.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl156.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl156.AppearanceDisabled.Options.UseFont = True
        LabelControl156.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl156.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl156.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl156.AppearanceHovered.Options.UseFont = True
        LabelControl156.AppearanceHovered.Options.UseTextOptions = True
        LabelControl156.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl156.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl156.AppearancePressed.Options.UseFont = True
        LabelControl156.AppearancePressed.Options.UseTextOptions = True
        LabelControl156.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl156.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl156.Location = New System.Drawing.Point(20, 109)
        LabelControl156.Name = "LabelControl156"
        LabelControl156.Size = New System.Drawing.Size(72, 16)
        LabelControl156.TabIndex = 27
        LabelControl156.Text = "Room5"
        LabelControl156.UseMnemonic = False
        '
        'LabelControl157
        '
        LabelControl157.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl157.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl157.Appearance.Options.UseBackColor = True
        LabelControl157.Appearance.Options.UseFont = True
        LabelControl157.Appearance.Options.UseTextOptions = True
        LabelControl157.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl157.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl157.AppearanceDisabled.Options.UseFont = True
        LabelControl157.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl157.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl157.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl157.AppearanceHovered.Options.UseFont = True
        LabelControl157.AppearanceHovered.Options.UseTextOptions = True
        LabelControl157.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl157.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl157.AppearancePressed.Options.UseFont = True
        LabelControl157.AppearancePressed.Options.UseTextOptions = True
        LabelControl157.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl157.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl157.Location = New System.Drawing.Point(20, 89)
        LabelControl157.Name = "LabelControl157"
        LabelControl157.Size = New System.Drawing.Size(72, 16)
        LabelControl157.TabIndex = 26
        LabelControl157.Text = "Room 4"
        LabelControl157.UseMnemonic = False
        '
        'LabelControl158
        '
        LabelControl158.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl158.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl158.Appearance.Options.UseBackColor = True
        LabelControl158.Appearance.Options.UseFont = True
        LabelControl158.Appearance.Options.UseTextOptions = True
        LabelControl158.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl158.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl158.AppearanceDisabled.Options.UseFont = True
        LabelControl158.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl158.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl158.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl158.AppearanceHovered.Options.UseFont = True
        LabelControl158.AppearanceHovered.Options.UseTextOptions = True
        LabelControl158.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl158.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl158.AppearancePressed.Options.UseFont = True
        LabelControl158.AppearancePressed.Options.UseTextOptions = True
        LabelControl158.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl158.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl158.Location = New System.Drawing.Point(20, 69)
        LabelControl158.Name = "LabelControl158"
        LabelControl158.Size = New System.Drawing.Size(72, 16)
        LabelControl158.TabIndex = 25
        LabelControl158.Text = "Room 3"
        LabelControl158.UseMnemonic = False
        '
        'LabelControl159
        '
        LabelControl159.Appearance.BackColor = System.Drawing.Color.Transparent
        LabelControl159.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl159.Appearance.Options.UseBackColor = True
        LabelControl159.Appearance.Options.UseFont = True
        LabelControl159.Appearance.Options.UseTextOptions = True
        LabelControl159.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl159.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl159.AppearanceDisabled.Options.UseFont = True
        LabelControl159.AppearanceDisabled.Options.UseTextOptions = True
        LabelControl159.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl159.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl159.AppearanceHovered.Options.UseFont = True
        LabelControl159.AppearanceHovered.Options.UseTextOptions = True
        LabelControl159.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl159.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        LabelControl159.AppearancePressed.Options.UseFont = True
        LabelControl159.AppearancePressed.Options.UseTextOptions = True
        LabelControl159.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl159.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl159.Location = New System.Drawing.Point(20, 49)
        LabelControl159.Name = "LabelControl159"
        LabelControl159.Size = New System.Drawing.Size(72, 16)
        LabelControl159.TabIndex = 24
        LabelControl159.Text = "Room 2"
        LabelControl159.UseMnemonic = False
        '
        'TextEdit151
        '
        TextEdit151.EditValue = "????"
        TextEdit151.Location = New System.Drawing.Point(104, 208)
        TextEdit151.Margin = New System.Windows.Forms.Padding(0)
        TextEdit151.Name = "TextEdit151"
        TextEdit151.Properties.AllowFocused = False
        TextEdit151.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit151.Properties.Appearance.Options.UseFont = True
        TextEdit151.Properties.Appearance.Options.UseTextOptions = True
        TextEdit151.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit151.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit151.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit151.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit151.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit151.Properties.ReadOnly = True
        TextEdit151.Properties.UseReadOnlyAppearance = False
        TextEdit151.Size = New System.Drawing.Size(64, 18)
        TextEdit151.TabIndex = 23
        TextEdit151.ToolTip = "The Control Temperature."
        TextEdit152.EditValue = "????"
        TextEdit152.Location = New System.Drawing.Point(104, 188)
        TextEdit152.Margin = New System.Windows.Forms.Padding(0)
        TextEdit152.Name = "TextEdit152"
        TextEdit152.Properties.AllowFocused = False
        TextEdit152.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit152.Properties.Appearance.Options.UseFont = True
        TextEdit152.Properties.Appearance.Options.UseTextOptions = True
        TextEdit152.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit152.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit152.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit152.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit152.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit152.Properties.ReadOnly = True
        TextEdit152.Properties.UseReadOnlyAppearance = False
        TextEdit152.Size = New System.Drawing.Size(64, 18)
        TextEdit152.TabIndex = 22
        TextEdit152.ToolTip = "The Control Temperature."
        TextEdit153.EditValue = "????"
        TextEdit153.Location = New System.Drawing.Point(104, 168)
        TextEdit153.Margin = New System.Windows.Forms.Padding(0)
        TextEdit153.Name = "TextEdit153"
        TextEdit153.Properties.AllowFocused = False
        TextEdit153.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit153.Properties.Appearance.Options.UseFont = True
        TextEdit153.Properties.Appearance.Options.UseTextOptions = True
        TextEdit153.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit153.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit153.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit153.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit153.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit153.Properties.ReadOnly = True
        TextEdit153.Properties.UseReadOnlyAppearance = False
        TextEdit153.Size = New System.Drawing.Size(64, 18)
        TextEdit153.TabIndex = 21
        TextEdit153.ToolTip = "The Control Temperature."
        TextEdit154.EditValue = "????"
        TextEdit154.Location = New System.Drawing.Point(104, 148)
        TextEdit154.Margin = New System.Windows.Forms.Padding(0)
        TextEdit154.Name = "TextEdit154"
        TextEdit154.Properties.AllowFocused = False
        TextEdit154.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit154.Properties.Appearance.Options.UseFont = True
        TextEdit154.Properties.Appearance.Options.UseTextOptions = True
        TextEdit154.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit154.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit154.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit154.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TextEdit154.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit154.Properties.ReadOnly = True
        TextEdit154.Properties.UseReadOnlyAppearance = False
        TextEdit154.Size = New System.Drawing.Size(64, 18)
        TextEdit154.TabIndex = 20
        TextEdit154.ToolTip = "The Control Temperature."
        TextEdit155.EditValue = "????"
        TextEdit155.Location = New System.Drawing.Point(104, 128)
        TextEdit155.Margin = New System.Windows.Forms.Padding(0)
        TextEdit155.Name = "TextEdit155"
        TextEdit155.Properties.AllowFocused = False
        TextEdit155.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit155.Properties.Appearance.Options.UseFont = True
        TextEdit155.Properties.Appearance.Options.UseTextOptions = True
        TextEdit155.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TextEdit155.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit155.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

End Class
