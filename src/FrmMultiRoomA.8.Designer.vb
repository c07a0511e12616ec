Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.LabelControl193.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl193.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl193.Name = "LabelControl193"
        Me.LabelControl193.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl193.TabIndex = 30
        Me.LabelControl193.Text = "Room 8"
        Me.LabelControl193.UseMnemonic = False
        '
        'LabelControl194
        '
        Me.LabelControl194.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl194.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl194.Appearance.Options.UseBackColor = True
        Me.LabelControl194.Appearance.Options.UseFont = True
        Me.LabelControl194.Appearance.Options.UseTextOptions = True
        Me.LabelControl194.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl194.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl194.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl194.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl194.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl194.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl194.AppearanceHovered.Options.UseFont = True
        Me.LabelControl194.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl194.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl194.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl194.AppearancePressed.Options.UseFont = True
        Me.LabelControl194.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl194.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl194.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl194.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl194.Name = "LabelControl194"
        Me.LabelControl194.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl194.TabIndex = 29
        Me.LabelControl194.Text = "Room 7"
        Me.LabelControl194.UseMnemonic = False
        '
        'LabelControl195
        '
        Me.LabelControl195.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl195.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl195.Appearance.Options.UseBackColor = True
        Me.LabelControl195.Appearance.Options.UseFont = True
        Me.LabelControl195.Appearance.Options.UseTextOptions = True
        Me.LabelControl195.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl195.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl195.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl195.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl195.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl195.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl195.AppearanceHovered.Options.UseFont = True
        Me.LabelControl195.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl195.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl195.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl195.AppearancePressed.Options.UseFont = True
        Me.LabelControl195.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl195.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl195.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl195.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl195.Name = "LabelControl195"
        Me.LabelControl195.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl195.TabIndex = 28
        Me.LabelControl195.Text = "Room 6"
        Me.LabelControl195.UseMnemonic = False
        '
        'LabelControl196
        '
        Me.LabelControl196.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl196.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl196.Appearance.Options.UseBackColor = True
        Me.LabelControl196.Appearance.Options.UseFont = True
        Me.LabelControl196.Appearance.Options.UseTextOptions = True
        Me.LabelControl196.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl196.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl196.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl196.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl196.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl196.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl196.AppearanceHovered.Options.UseFont = True
        Me.LabelControl196.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl196.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl196.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl196.AppearancePressed.Options.UseFont = True
        Me.LabelControl196.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl196.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl196.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl196.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl196.TabIndex = 27
        Me.LabelControl196.Text = "Room5"
        Me.LabelControl196.UseMnemonic = False
        '
        'LabelControl197
        '
        Me.LabelControl197.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl197.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl197.Appearance.Options.UseBackColor = True
        Me.LabelControl197.Appearance.Options.UseFont = True
        Me.LabelControl197.Appearance.Options.UseTextOptions = True
        Me.LabelControl197.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl197.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl197.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl197.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl197.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl197.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl197.AppearanceHovered.Options.UseFont = True
        Me.LabelControl197.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl197.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl197.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl197.AppearancePressed.Options.UseFont = True
        Me.LabelControl197.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl197.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl197.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl197.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl197.Name = "LabelControl197"
        Me.LabelControl197.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl197.TabIndex = 26
        Me.LabelControl197.Text = "Room 4"
        Me.LabelControl197.UseMnemonic = False
        '
        'LabelControl198
        '
        Me.LabelControl198.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl198.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl198.Appearance.Options.UseBackColor = True
        Me.LabelControl198.Appearance.Options.UseFont = True
        Me.LabelControl198.Appearance.Options.UseTextOptions = True
        Me.LabelControl198.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl198.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl198.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl198.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl198.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl198.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl198.AppearanceHovered.Options.UseFont = True
        Me.LabelControl198.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl198.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl198.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl198.AppearancePressed.Options.UseFont = True
        Me.LabelControl198.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl198.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl198.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl198.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl198.Name = "LabelControl198"
        Me.LabelControl198.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl198.TabIndex = 25
        Me.LabelControl198.Text = "Room 3"
        Me.LabelControl198.UseMnemonic = False
        '
        'LabelControl199
        '
        Me.LabelControl199.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl199.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl199.Appearance.Options.UseBackColor = True
        Me.LabelControl199.Appearance.Options.UseFont = True
        Me.LabelControl199.Appearance.Options.UseTextOptions = True
        Me.LabelControl199.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl199.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl199.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl199.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl199.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl199.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl199.AppearanceHovered.Options.UseFont = True
        Me.LabelControl199.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl199.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl199.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl199.AppearancePressed.Options.UseFont = True
        Me.LabelControl199.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl199.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl199.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl199.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl199.Name = "LabelControl199"
        Me.LabelControl199.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl199.TabIndex = 24
        Me.LabelControl199.Text = "Room 2"
        Me.LabelControl199.UseMnemonic = False
        '
        'TextEdit191
        '
        Me.TextEdit191.EditValue = "????"
        Me.TextEdit191.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit191.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit191.Name = "TextEdit191"
        Me.TextEdit191.Properties.AllowFocused = False
        Me.TextEdit191.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit191.Properties.Appearance.Options.UseFont = True
        Me.TextEdit191.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit191.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit191.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit191.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit191.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit191.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit191.Properties.ReadOnly = True
        Me.TextEdit191.Properties.UseReadOnlyAppearance = False
        Me.TextEdit191.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit191.TabIndex = 23
        Me.TextEdit191.ToolTip = "The Control Temperature."
        '
        'TextEdit192
        '
        Me.TextEdit192.EditValue = "????"
        Me.TextEdit192.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit192.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit192.Name = "TextEdit192"
        Me.TextEdit192.Properties.AllowFocused = False
        Me.TextEdit192.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit192.Properties.Appearance.Options.UseFont = True
        Me.TextEdit192.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit192.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit192.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit192.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit192.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit192.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit192.Properties.ReadOnly = True
        Me.TextEdit192.Properties.UseReadOnlyAppearance = False
        Me.TextEdit192.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit192.TabIndex = 22
        Me.TextEdit192.ToolTip = "The Control Temperature."
        '
        'TextEdit193
        '
        Me.TextEdit193.EditValue = "????"
        Me.TextEdit193.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit193.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit193.Name = "TextEdit193"
        Me.TextEdit193.Properties.AllowFocused = False
        Me.TextEdit193.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit193.Properties.Appearance.Options.UseFont = True
        Me.TextEdit193.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit193.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit193.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit193.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit193.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit193.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit193.Properties.ReadOnly = True
        Me.TextEdit193.Properties.UseReadOnlyAppearance = False
        Me.TextEdit193.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit193.TabIndex = 21
        Me.TextEdit193.ToolTip = "The Control Temperature."
        '
        'TextEdit194
        '
        Me.TextEdit194.EditValue = "????"
        Me.TextEdit194.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit194.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit194.Name = "TextEdit194"
        Me.TextEdit194.Properties.AllowFocused = False
        Me.TextEdit194.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit194.Properties.Appearance.Options.UseFont = True
        Me.TextEdit194.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit194.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit194.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit194.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit194.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit194.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit194.Properties.ReadOnly = True
        Me.TextEdit194.Properties.UseReadOnlyAppearance = False
        Me.TextEdit194.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit194.TabIndex = 20
        Me.TextEdit194.ToolTip = "The Control Temperature."
        '
        'TextEdit195
        '
        Me.TextEdit195.EditValue = "????"
        Me.TextEdit195.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit195.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit195.Name = "TextEdit195"
        Me.TextEdit195.Properties.AllowFocused = False
        Me.TextEdit195.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit195.Properties.Appearance.Options.UseFont = True
        Me.TextEdit195.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit195.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit195.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit195.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit195.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit195.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit195.Properties.ReadOnly = True
        Me.TextEdit195.Properties.UseReadOnlyAppearance = False
        Me.TextEdit195.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit195.TabIndex = 19
        Me.TextEdit195.ToolTip = "The Control Temperature."
        '
        'TextEdit196
        '
        Me.TextEdit196.EditValue = "????"
        Me.TextEdit196.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit196.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit196.Name = "TextEdit196"
        Me.TextEdit196.Properties.AllowFocused = False
        Me.TextEdit196.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit196.Properties.Appearance.Options.UseFont = True
        Me.TextEdit196.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit196.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit196.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit196.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit196.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit196.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit196.Properties.ReadOnly = True
        Me.TextEdit196.Properties.UseReadOnlyAppearance = False
        Me.TextEdit196.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit196.TabIndex = 18
        Me.TextEdit196.ToolTip = "The Control Temperature."
        '
        'TextEdit197
        '
        Me.TextEdit197.EditValue = "????"
        Me.TextEdit197.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit197.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit197.Name = "TextEdit197"
        Me.TextEdit197.Properties.AllowFocused = False
        Me.TextEdit197.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit197.Properties.Appearance.Options.UseFont = True
        Me.TextEdit197.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit197.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit197.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit197.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit197.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit197.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit197.Properties.ReadOnly = True
        Me.TextEdit197.Properties.UseReadOnlyAppearance = False
        Me.TextEdit197.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit197.TabIndex = 17
        Me.TextEdit197.ToolTip = "The Control Temperature."
        '
        'TextEdit198
        '
        Me.TextEdit198.EditValue = "????"
        Me.TextEdit198.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit198.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit198.Name = "TextEdit198"
        Me.TextEdit198.Properties.AllowFocused = False
        Me.TextEdit198.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit198.Properties.Appearance.Options.UseFont = True
        Me.TextEdit198.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit198.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit198.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit198.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit198.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit198.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit198.Properties.ReadOnly = True
        Me.TextEdit198.Properties.UseReadOnlyAppearance = False
        Me.TextEdit198.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit198.TabIndex = 16
        Me.TextEdit198.ToolTip = "The Control Temperature."
        '
        'TextEdit199
        '
        Me.TextEdit199.EditValue = "????"
        Me.TextEdit199.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit199.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit199.Name = "TextEdit199"
        Me.TextEdit199.Properties.AllowFocused = False
        Me.TextEdit199.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit199.Properties.Appearance.Options.UseFont = True
        Me.TextEdit199.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit199.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit199.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit199.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit199.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit199.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit199.Properties.ReadOnly = True
        Me.TextEdit199.Properties.UseReadOnlyAppearance = False
        Me.TextEdit199.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit199.TabIndex = 15
        Me.TextEdit199.ToolTip = "The Control Temperature."
        '
        'LabelControl200
        '
        Me.LabelControl200.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl200.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.Appearance.Options.UseBackColor = True
        Me.LabelControl200.Appearance.Options.UseFont = True
        Me.LabelControl200.Appearance.Options.UseTextOptions = True
        Me.LabelControl200.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl200.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl200.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl200.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl200.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl200.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl200.AppearanceHovered.Options.UseFont = True
        Me.LabelControl200.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl200.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl200.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl200.AppearancePressed.Options.UseFont = True
        Me.LabelControl200.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl200.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl200.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl200.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl200.Name = "LabelControl200"
        Me.LabelControl200.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl200.TabIndex = 14
        Me.LabelControl200.Text = "Room 1"
        Me.LabelControl200.UseMnemonic = False
        '
        'TextEdit200
        '
        Me.TextEdit200.EditValue = "????"
        Me.TextEdit200.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit200.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit200.Name = "TextEdit200"
        Me.TextEdit200.Properties.AllowFocused = False
        Me.TextEdit200.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit200.Properties.Appearance.Options.UseFont = True
        Me.TextEdit200.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit200.Properties.ReadOnly = True
        Me.TextEdit200.Properties.UseReadOnlyAppearance = False
        Me.TextEdit200.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit200.TabIndex = 13
        Me.TextEdit200.ToolTip = "The Control Temperature."
        '
        'GroupControl19
        '
        Me.GroupControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.Appearance.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl19.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl19.Controls.Add(Me.Label19)
        Me.GroupControl19.Controls.Add(Me.LabelControl181)
        Me.GroupControl19.Controls.Add(Me.LabelControl182)
        Me.GroupControl19.Controls.Add(Me.LabelControl183)
        Me.GroupControl19.Controls.Add(Me.LabelControl184)
        Me.GroupControl19.Controls.Add(Me.LabelControl185)
        Me.GroupControl19.Controls.Add(Me.LabelControl186)
        Me.GroupControl19.Controls.Add(Me.LabelControl187)
        Me.GroupControl19.Controls.Add(Me.LabelControl188)
        Me.GroupControl19.Controls.Add(Me.LabelControl189)
        Me.GroupControl19.Controls.Add(Me.TextEdit181)
        Me.GroupControl19.Controls.Add(Me.TextEdit182)
        Me.GroupControl19.Controls.Add(Me.TextEdit183)
        Me.GroupControl19.Controls.Add(Me.TextEdit184)
        Me.GroupControl19.Controls.Add(Me.TextEdit185)
        Me.GroupControl19.Controls.Add(Me.TextEdit186)
        Me.GroupControl19.Controls.Add(Me.TextEdit187)
        Me.GroupControl19.Controls.Add(Me.TextEdit188)
        Me.GroupControl19.Controls.Add(Me.TextEdit189)
        Me.GroupControl19.Controls.Add(Me.LabelControl190)
        Me.GroupControl19.Controls.Add(Me.TextEdit190)
        Me.GroupControl19.Location = New System.Drawing.Point(592, 264)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl19.TabIndex = 10
        Me.GroupControl19.Text = "Room 1  Bank 1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(0, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 15)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "L1"
        Me.Label19.Visible = False
        '
        'LabelControl181
        '
        Me.LabelControl181.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl181.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl181.Appearance.Options.UseBackColor = True
        Me.LabelControl181.Appearance.Options.UseFont = True
        Me.LabelControl181.Appearance.Options.UseTextOptions = True
        Me.LabelControl181.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl181.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl181.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl181.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl181.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl181.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl181.AppearanceHovered.Options.UseFont = True
        Me.LabelControl181.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl181.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl181.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl181.AppearancePressed.Options.UseFont = True
        Me.LabelControl181.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl181.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl181.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl181.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl181.Name = "LabelControl181"
        Me.LabelControl181.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl181.TabIndex = 32
        Me.LabelControl181.Text = "Room 10"
        Me.LabelControl181.UseMnemonic = False
        '
        'LabelControl182
        '
        Me.LabelControl182.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl182.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl182.Appearance.Options.UseBackColor = True
        Me.LabelControl182.Appearance.Options.UseFont = True
        Me.LabelControl182.Appearance.Options.UseTextOptions = True
        Me.LabelControl182.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl182.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl182.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl182.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl182.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl182.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl182.AppearanceHovered.Options.UseFont = True
        Me.LabelControl182.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl182.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl182.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl182.AppearancePressed.Options.UseFont = True
        Me.LabelControl182.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl182.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl182.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl182.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl182.Name = "LabelControl182"
        Me.LabelControl182.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl182.TabIndex = 31
        Me.LabelControl182.Text = "Room 9"
        Me.LabelControl182.UseMnemonic = False
        '
        'LabelControl183
        '
        Me.LabelControl183.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl183.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl183.Appearance.Options.UseBackColor = True
        Me.LabelControl183.Appearance.Options.UseFont = True
        Me.LabelControl183.Appearance.Options.UseTextOptions = True
        Me.LabelControl183.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl183.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl183.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl183.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl183.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl183.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl183.AppearanceHovered.Options.UseFont = True
        Me.LabelControl183.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl183.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl183.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl183.AppearancePressed.Options.UseFont = True
        Me.LabelControl183.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl183.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl183.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl183.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl183.Name = "LabelControl183"
        Me.LabelControl183.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl183.TabIndex = 30
        Me.LabelControl183.Text = "Room 8"
        Me.LabelControl183.UseMnemonic = False
        '
        'LabelControl184
        '
        Me.LabelControl184.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl184.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl184.Appearance.Options.UseBackColor = True
        Me.LabelControl184.Appearance.Options.UseFont = True
        Me.LabelControl184.Appearance.Options.UseTextOptions = True
        Me.LabelControl184.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl184.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl184.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl184.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl184.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl184.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl184.AppearanceHovered.Options.UseFont = True
        Me.LabelControl184.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl184.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl184.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl184.AppearancePressed.Options.UseFont = True
        Me.LabelControl184.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl184.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl184.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl184.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl184.Name = "LabelControl184"
        Me.LabelControl184.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl184.TabIndex = 29
        Me.LabelControl184.Text = "Room 7"
        Me.LabelControl184.UseMnemonic = False
        '
        'LabelControl185
        '
        Me.LabelControl185.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl185.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl185.Appearance.Options.UseBackColor = True
        Me.LabelControl185.Appearance.Options.UseFont = True
        Me.LabelControl185.Appearance.Options.UseTextOptions = True
        Me.LabelControl185.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl185.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl185.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl185.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl185.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl185.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl185.AppearanceHovered.Options.UseFont = True
        Me.LabelControl185.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl185.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl185.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl185.AppearancePressed.Options.UseFont = True
        Me.LabelControl185.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl185.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl185.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl185.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl185.Name = "LabelControl185"
        Me.LabelControl185.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl185.TabIndex = 28
        Me.LabelControl185.Text = "Room 6"
        Me.LabelControl185.UseMnemonic = False
        '
        'LabelControl186
        '
        Me.LabelControl186.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl186.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl186.Appearance.Options.UseBackColor = True
        Me.LabelControl186.Appearance.Options.UseFont = True
        Me.LabelControl186.Appearance.Options.UseTextOptions = True
        Me.LabelControl186.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
End Class
