Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()

        Me.TextEdit155.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit155.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit155.Properties.ReadOnly = True
        Me.TextEdit155.Properties.UseReadOnlyAppearance = False
        Me.TextEdit155.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit155.TabIndex = 19
        Me.TextEdit155.ToolTip = "The Control Temperature."
        '
        'TextEdit156
        '
        Me.TextEdit156.EditValue = "????"
        Me.TextEdit156.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit156.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit156.Name = "TextEdit156"
        Me.TextEdit156.Properties.AllowFocused = False
        Me.TextEdit156.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit156.Properties.Appearance.Options.UseFont = True
        Me.TextEdit156.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit156.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit156.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit156.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit156.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit156.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit156.Properties.ReadOnly = True
        Me.TextEdit156.Properties.UseReadOnlyAppearance = False
        Me.TextEdit156.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit156.TabIndex = 18
        Me.TextEdit156.ToolTip = "The Control Temperature."
        '
        'TextEdit157
        '
        Me.TextEdit157.EditValue = "????"
        Me.TextEdit157.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit157.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit157.Name = "TextEdit157"
        Me.TextEdit157.Properties.AllowFocused = False
        Me.TextEdit157.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit157.Properties.Appearance.Options.UseFont = True
        Me.TextEdit157.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit157.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit157.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit157.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit157.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit157.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit157.Properties.ReadOnly = True
        Me.TextEdit157.Properties.UseReadOnlyAppearance = False
        Me.TextEdit157.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit157.TabIndex = 17
        Me.TextEdit157.ToolTip = "The Control Temperature."
        '
        'TextEdit158
        '
        Me.TextEdit158.EditValue = "????"
        Me.TextEdit158.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit158.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit158.Name = "TextEdit158"
        Me.TextEdit158.Properties.AllowFocused = False
        Me.TextEdit158.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit158.Properties.Appearance.Options.UseFont = True
        Me.TextEdit158.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit158.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit158.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit158.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit158.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit158.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit158.Properties.ReadOnly = True
        Me.TextEdit158.Properties.UseReadOnlyAppearance = False
        Me.TextEdit158.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit158.TabIndex = 16
        Me.TextEdit158.ToolTip = "The Control Temperature."
        '
        'TextEdit159
        '
        Me.TextEdit159.EditValue = "????"
        Me.TextEdit159.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit159.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit159.Name = "TextEdit159"
        Me.TextEdit159.Properties.AllowFocused = False
        Me.TextEdit159.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit159.Properties.Appearance.Options.UseFont = True
        Me.TextEdit159.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit159.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit159.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit159.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit159.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit159.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit159.Properties.ReadOnly = True
        Me.TextEdit159.Properties.UseReadOnlyAppearance = False
        Me.TextEdit159.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit159.TabIndex = 15
        Me.TextEdit159.ToolTip = "The Control Temperature."
        '
        'LabelControl160
        '
        Me.LabelControl160.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl160.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl160.Appearance.Options.UseBackColor = True
        Me.LabelControl160.Appearance.Options.UseFont = True
        Me.LabelControl160.Appearance.Options.UseTextOptions = True
        Me.LabelControl160.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl160.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl160.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl160.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl160.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl160.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl160.AppearanceHovered.Options.UseFont = True
        Me.LabelControl160.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl160.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl160.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl160.AppearancePressed.Options.UseFont = True
        Me.LabelControl160.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl160.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl160.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl160.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl160.TabIndex = 14
        Me.LabelControl160.Text = "Room 1"
        Me.LabelControl160.UseMnemonic = False
        '
        'TextEdit160
        '
        Me.TextEdit160.EditValue = "????"
        Me.TextEdit160.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit160.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit160.Name = "TextEdit160"
        Me.TextEdit160.Properties.AllowFocused = False
        Me.TextEdit160.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit160.Properties.Appearance.Options.UseFont = True
        Me.TextEdit160.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit160.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit160.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit160.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit160.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit160.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit160.Properties.ReadOnly = True
        Me.TextEdit160.Properties.UseReadOnlyAppearance = False
        Me.TextEdit160.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit160.TabIndex = 13
        Me.TextEdit160.ToolTip = "The Control Temperature."
        '
        'GroupControl15
        '
        Me.GroupControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.Appearance.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl15.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl15.Controls.Add(Me.Label15)
        Me.GroupControl15.Controls.Add(Me.LabelControl141)
        Me.GroupControl15.Controls.Add(Me.LabelControl142)
        Me.GroupControl15.Controls.Add(Me.LabelControl143)
        Me.GroupControl15.Controls.Add(Me.LabelControl144)
        Me.GroupControl15.Controls.Add(Me.LabelControl145)
        Me.GroupControl15.Controls.Add(Me.LabelControl146)
        Me.GroupControl15.Controls.Add(Me.LabelControl147)
        Me.GroupControl15.Controls.Add(Me.LabelControl148)
        Me.GroupControl15.Controls.Add(Me.LabelControl149)
        Me.GroupControl15.Controls.Add(Me.TextEdit141)
        Me.GroupControl15.Controls.Add(Me.TextEdit142)
        Me.GroupControl15.Controls.Add(Me.TextEdit143)
        Me.GroupControl15.Controls.Add(Me.TextEdit144)
        Me.GroupControl15.Controls.Add(Me.TextEdit145)
        Me.GroupControl15.Controls.Add(Me.TextEdit146)
        Me.GroupControl15.Controls.Add(Me.TextEdit147)
        Me.GroupControl15.Controls.Add(Me.TextEdit148)
        Me.GroupControl15.Controls.Add(Me.TextEdit149)
        Me.GroupControl15.Controls.Add(Me.LabelControl150)
        Me.GroupControl15.Controls.Add(Me.TextEdit150)
        Me.GroupControl15.Location = New System.Drawing.Point(784, 16)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl15.TabIndex = 6
        Me.GroupControl15.Text = "Room 1  Bank 1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(0, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 15)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "L1"
        Me.Label15.Visible = False
        '
        'LabelControl141
        '
        Me.LabelControl141.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl141.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl141.Appearance.Options.UseBackColor = True
        Me.LabelControl141.Appearance.Options.UseFont = True
        Me.LabelControl141.Appearance.Options.UseTextOptions = True
        Me.LabelControl141.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl141.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl141.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl141.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl141.AppearanceHovered.Options.UseFont = True
        Me.LabelControl141.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl141.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl141.AppearancePressed.Options.UseFont = True
        Me.LabelControl141.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl141.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl141.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl141.TabIndex = 32
        Me.LabelControl141.Text = "Room 10"
        Me.LabelControl141.UseMnemonic = False
        '
        'LabelControl142
        '
        Me.LabelControl142.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl142.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl142.Appearance.Options.UseBackColor = True
        Me.LabelControl142.Appearance.Options.UseFont = True
        Me.LabelControl142.Appearance.Options.UseTextOptions = True
        Me.LabelControl142.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl142.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl142.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl142.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl142.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl142.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl142.AppearanceHovered.Options.UseFont = True
        Me.LabelControl142.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl142.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl142.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl142.AppearancePressed.Options.UseFont = True
        Me.LabelControl142.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl142.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl142.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl142.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl142.TabIndex = 31
        Me.LabelControl142.Text = "Room 9"
        Me.LabelControl142.UseMnemonic = False
        '
        'LabelControl143
        '
        Me.LabelControl143.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl143.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl143.Appearance.Options.UseBackColor = True
        Me.LabelControl143.Appearance.Options.UseFont = True
        Me.LabelControl143.Appearance.Options.UseTextOptions = True
        Me.LabelControl143.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl143.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl143.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl143.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl143.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl143.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl143.AppearanceHovered.Options.UseFont = True
        Me.LabelControl143.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl143.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl143.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl143.AppearancePressed.Options.UseFont = True
        Me.LabelControl143.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl143.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl143.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl143.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl143.TabIndex = 30
        Me.LabelControl143.Text = "Room 8"
        Me.LabelControl143.UseMnemonic = False
        '
        'LabelControl144
        '
        Me.LabelControl144.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl144.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl144.Appearance.Options.UseBackColor = True
        Me.LabelControl144.Appearance.Options.UseFont = True
        Me.LabelControl144.Appearance.Options.UseTextOptions = True
        Me.LabelControl144.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl144.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl144.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl144.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl144.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl144.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl144.AppearanceHovered.Options.UseFont = True
        Me.LabelControl144.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl144.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl144.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl144.AppearancePressed.Options.UseFont = True
        Me.LabelControl144.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl144.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl144.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl144.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl144.TabIndex = 29
        Me.LabelControl144.Text = "Room 7"
        Me.LabelControl144.UseMnemonic = False
        '
        'LabelControl145
        '
        Me.LabelControl145.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl145.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl145.Appearance.Options.UseBackColor = True
        Me.LabelControl145.Appearance.Options.UseFont = True
        Me.LabelControl145.Appearance.Options.UseTextOptions = True
        Me.LabelControl145.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl145.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl145.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl145.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl145.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl145.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl145.AppearanceHovered.Options.UseFont = True
        Me.LabelControl145.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl145.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl145.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl145.AppearancePressed.Options.UseFont = True
        Me.LabelControl145.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl145.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl145.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl145.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl145.TabIndex = 28
        Me.LabelControl145.Text = "Room 6"
        Me.LabelControl145.UseMnemonic = False
        '
        'LabelControl146
        '
        Me.LabelControl146.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl146.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl146.Appearance.Options.UseBackColor = True
        Me.LabelControl146.Appearance.Options.UseFont = True
        Me.LabelControl146.Appearance.Options.UseTextOptions = True
        Me.LabelControl146.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl146.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl146.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl146.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl146.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl146.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl146.AppearanceHovered.Options.UseFont = True
        Me.LabelControl146.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl146.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl146.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl146.AppearancePressed.Options.UseFont = True
        Me.LabelControl146.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl146.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl146.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl146.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl146.TabIndex = 27
        Me.LabelControl146.Text = "Room5"
        Me.LabelControl146.UseMnemonic = False
        '
        'LabelControl147
        '
        Me.LabelControl147.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl147.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl147.Appearance.Options.UseBackColor = True
        Me.LabelControl147.Appearance.Options.UseFont = True
        Me.LabelControl147.Appearance.Options.UseTextOptions = True
        Me.LabelControl147.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl147.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl147.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl147.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl147.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl147.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl147.AppearanceHovered.Options.UseFont = True
        Me.LabelControl147.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl147.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl147.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl147.AppearancePressed.Options.UseFont = True
        Me.LabelControl147.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl147.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl147.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl147.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl147.TabIndex = 26
        Me.LabelControl147.Text = "Room 4"
        Me.LabelControl147.UseMnemonic = False
        '
        'LabelControl148
        '
        Me.LabelControl148.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl148.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl148.Appearance.Options.UseBackColor = True
        Me.LabelControl148.Appearance.Options.UseFont = True
        Me.LabelControl148.Appearance.Options.UseTextOptions = True
        Me.LabelControl148.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl148.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl148.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl148.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl148.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl148.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl148.AppearanceHovered.Options.UseFont = True
        Me.LabelControl148.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl148.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl148.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl148.AppearancePressed.Options.UseFont = True
        Me.LabelControl148.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl148.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl148.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl148.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl148.TabIndex = 25
        Me.LabelControl148.Text = "Room 3"
        Me.LabelControl148.UseMnemonic = False
        '
        'LabelControl149
        '
        Me.LabelControl149.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl149.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl149.Appearance.Options.UseBackColor = True
        Me.LabelControl149.Appearance.Options.UseFont = True
        Me.LabelControl149.Appearance.Options.UseTextOptions = True
        Me.LabelControl149.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl149.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl149.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl149.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl149.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl149.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl149.AppearanceHovered.Options.UseFont = True
        Me.LabelControl149.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl149.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl149.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl149.AppearancePressed.Options.UseFont = True
        Me.LabelControl149.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl149.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl149.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl149.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl149.Name = "LabelControl149"
        Me.LabelControl149.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl149.TabIndex = 24
        Me.LabelControl149.Text = "Room 2"
        Me.LabelControl149.UseMnemonic = False
        '
        'TextEdit141
        '
        Me.TextEdit141.EditValue = "????"
        Me.TextEdit141.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit141.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit141.Name = "TextEdit141"
        Me.TextEdit141.Properties.AllowFocused = False
        Me.TextEdit141.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit141.Properties.Appearance.Options.UseFont = True
        Me.TextEdit141.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit141.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit141.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit141.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit141.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit141.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit141.Properties.ReadOnly = True
        Me.TextEdit141.Properties.UseReadOnlyAppearance = False
        Me.TextEdit141.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit141.TabIndex = 23
        Me.TextEdit141.ToolTip = "The Control Temperature."
        '
        'TextEdit142
        '
        Me.TextEdit142.EditValue = "????"
        Me.TextEdit142.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit142.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit142.Name = "TextEdit142"
        Me.TextEdit142.Properties.AllowFocused = False
        Me.TextEdit142.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit142.Properties.Appearance.Options.UseFont = True
        Me.TextEdit142.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit142.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit142.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit142.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit142.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit142.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit142.Properties.ReadOnly = True
        Me.TextEdit142.Properties.UseReadOnlyAppearance = False
        Me.TextEdit142.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit142.TabIndex = 22
        Me.TextEdit142.ToolTip = "The Control Temperature."
        '
        'TextEdit143
        '
        Me.TextEdit143.EditValue = "????"
        Me.TextEdit143.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit143.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit143.Name = "TextEdit143"
        Me.TextEdit143.Properties.AllowFocused = False
        Me.TextEdit143.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit143.Properties.Appearance.Options.UseFont = True
        Me.TextEdit143.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit143.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit143.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit143.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit143.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit143.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit143.Properties.ReadOnly = True
        Me.TextEdit143.Properties.UseReadOnlyAppearance = False
        Me.TextEdit143.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit143.TabIndex = 21
        Me.TextEdit143.ToolTip = "The Control Temperature."
        '
        'TextEdit144
        '
        Me.TextEdit144.EditValue = "????"
        Me.TextEdit144.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit144.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit144.Name = "TextEdit144"
        Me.TextEdit144.Properties.AllowFocused = False
        Me.TextEdit144.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit144.Properties.Appearance.Options.UseFont = True
        Me.TextEdit144.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit144.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit144.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit144.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit144.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit144.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit144.Properties.ReadOnly = True
        Me.TextEdit144.Properties.UseReadOnlyAppearance = False
        Me.TextEdit144.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit144.TabIndex = 20
        Me.TextEdit144.ToolTip = "The Control Temperature."
        '
        'TextEdit145
        '
        Me.TextEdit145.EditValue = "????"
        Me.TextEdit145.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit145.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit145.Name = "TextEdit145"
        Me.TextEdit145.Properties.AllowFocused = False
        Me.TextEdit145.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit145.Properties.Appearance.Options.UseFont = True
        Me.TextEdit145.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit145.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit145.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit145.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit145.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit145.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit145.Properties.ReadOnly = True
        Me.TextEdit145.Properties.UseReadOnlyAppearance = False
        Me.TextEdit145.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit145.TabIndex = 19
        Me.TextEdit145.ToolTip = "The Control Temperature."
        '
        'TextEdit146
        '
        Me.TextEdit146.EditValue = "????"
        Me.TextEdit146.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit146.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit146.Name = "TextEdit146"
        Me.TextEdit146.Properties.AllowFocused = False
        Me.TextEdit146.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit146.Properties.Appearance.Options.UseFont = True
        Me.TextEdit146.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit146.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit146.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit146.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit146.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit146.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit146.Properties.ReadOnly = True
        Me.TextEdit146.Properties.UseReadOnlyAppearance = False
        Me.TextEdit146.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit146.TabIndex = 18
        Me.TextEdit146.ToolTip = "The Control Temperature."
        '
        'TextEdit147
        '
        Me.TextEdit147.EditValue = "????"
        Me.TextEdit147.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit147.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit147.Name = "TextEdit147"
        Me.TextEdit147.Properties.AllowFocused = False
        Me.TextEdit147.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit147.Properties.Appearance.Options.UseFont = True
        Me.TextEdit147.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit147.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit147.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit147.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit147.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit147.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit147.Properties.ReadOnly = True
        Me.TextEdit147.Properties.UseReadOnlyAppearance = False
        Me.TextEdit147.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit147.TabIndex = 17
        Me.TextEdit147.ToolTip = "The Control Temperature."
        '
        'TextEdit148
        '
        Me.TextEdit148.EditValue = "????"
        Me.TextEdit148.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit148.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit148.Name = "TextEdit148"
        Me.TextEdit148.Properties.AllowFocused = False
        Me.TextEdit148.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit148.Properties.Appearance.Options.UseFont = True
        Me.TextEdit148.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit148.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit148.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit148.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit148.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit148.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit148.Properties.ReadOnly = True
    End Sub

End Class
