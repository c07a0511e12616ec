Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()


        'LabelControl186
        '
        Me.LabelControl186.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl186.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl186.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl186.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl186.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl186.AppearanceHovered.Options.UseFont = True
        Me.LabelControl186.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl186.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl186.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl186.AppearancePressed.Options.UseFont = True
        Me.LabelControl186.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl186.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl186.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl186.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl186.Name = "LabelControl186"
        Me.LabelControl186.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl186.TabIndex = 27
        Me.LabelControl186.Text = "Room5"
        Me.LabelControl186.UseMnemonic = False
        '
        'LabelControl187
        '
        Me.LabelControl187.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl187.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl187.Appearance.Options.UseBackColor = True
        Me.LabelControl187.Appearance.Options.UseFont = True
        Me.LabelControl187.Appearance.Options.UseTextOptions = True
        Me.LabelControl187.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl187.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl187.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl187.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl187.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl187.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl187.AppearanceHovered.Options.UseFont = True
        Me.LabelControl187.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl187.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl187.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl187.AppearancePressed.Options.UseFont = True
        Me.LabelControl187.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl187.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl187.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl187.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl187.Name = "LabelControl187"
        Me.LabelControl187.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl187.TabIndex = 26
        Me.LabelControl187.Text = "Room 4"
        Me.LabelControl187.UseMnemonic = False
        '
        'LabelControl188
        '
        Me.LabelControl188.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl188.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl188.Appearance.Options.UseBackColor = True
        Me.LabelControl188.Appearance.Options.UseFont = True
        Me.LabelControl188.Appearance.Options.UseTextOptions = True
        Me.LabelControl188.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl188.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl188.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl188.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl188.AppearanceHovered.Options.UseFont = True
        Me.LabelControl188.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl188.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl188.AppearancePressed.Options.UseFont = True
        Me.LabelControl188.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl188.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl188.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl188.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl188.Name = "LabelControl188"
        Me.LabelControl188.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl188.TabIndex = 25
        Me.LabelControl188.Text = "Room 3"
        Me.LabelControl188.UseMnemonic = False
        '
        'LabelControl189
        '
        Me.LabelControl189.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl189.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl189.Appearance.Options.UseBackColor = True
        Me.LabelControl189.Appearance.Options.UseFont = True
        Me.LabelControl189.Appearance.Options.UseTextOptions = True
        Me.LabelControl189.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl189.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl189.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl189.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl189.AppearanceHovered.Options.UseFont = True
        Me.LabelControl189.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl189.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl189.AppearancePressed.Options.UseFont = True
        Me.LabelControl189.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl189.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl189.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl189.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl189.Name = "LabelControl189"
        Me.LabelControl189.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl189.TabIndex = 24
        Me.LabelControl189.Text = "Room 2"
        Me.LabelControl189.UseMnemonic = False
        '
        'TextEdit181
        '
        Me.TextEdit181.EditValue = "????"
        Me.TextEdit181.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit181.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit181.Name = "TextEdit181"
        Me.TextEdit181.Properties.AllowFocused = False
        Me.TextEdit181.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit181.Properties.Appearance.Options.UseFont = True
        Me.TextEdit181.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit181.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit181.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit181.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit181.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit181.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit181.Properties.ReadOnly = True
        Me.TextEdit181.Properties.UseReadOnlyAppearance = False
        Me.TextEdit181.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit181.TabIndex = 23
        Me.TextEdit181.ToolTip = "The Control Temperature."
        '
        'TextEdit182
        '
        Me.TextEdit182.EditValue = "????"
        Me.TextEdit182.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit182.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit182.Name = "TextEdit182"
        Me.TextEdit182.Properties.AllowFocused = False
        Me.TextEdit182.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit182.Properties.Appearance.Options.UseFont = True
        Me.TextEdit182.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit182.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit182.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit182.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit182.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit182.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit182.Properties.ReadOnly = True
        Me.TextEdit182.Properties.UseReadOnlyAppearance = False
        Me.TextEdit182.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit182.TabIndex = 22
        Me.TextEdit182.ToolTip = "The Control Temperature."
        '
        'TextEdit183
        '
        Me.TextEdit183.EditValue = "????"
        Me.TextEdit183.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit183.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit183.Name = "TextEdit183"
        Me.TextEdit183.Properties.AllowFocused = False
        Me.TextEdit183.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit183.Properties.Appearance.Options.UseFont = True
        Me.TextEdit183.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit183.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit183.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit183.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit183.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit183.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit183.Properties.ReadOnly = True
        Me.TextEdit183.Properties.UseReadOnlyAppearance = False
        Me.TextEdit183.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit183.TabIndex = 21
        Me.TextEdit183.ToolTip = "The Control Temperature."
        '
        'TextEdit184
        '
        Me.TextEdit184.EditValue = "????"
        Me.TextEdit184.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit184.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit184.Name = "TextEdit184"
        Me.TextEdit184.Properties.AllowFocused = False
        Me.TextEdit184.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit184.Properties.Appearance.Options.UseFont = True
        Me.TextEdit184.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit184.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit184.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit184.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit184.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit184.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit184.Properties.ReadOnly = True
        Me.TextEdit184.Properties.UseReadOnlyAppearance = False
        Me.TextEdit184.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit184.TabIndex = 20
        Me.TextEdit184.ToolTip = "The Control Temperature."
        '
        'TextEdit185
        '
        Me.TextEdit185.EditValue = "????"
        Me.TextEdit185.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit185.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit185.Name = "TextEdit185"
        Me.TextEdit185.Properties.AllowFocused = False
        Me.TextEdit185.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit185.Properties.Appearance.Options.UseFont = True
        Me.TextEdit185.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit185.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit185.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit185.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit185.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit185.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit185.Properties.ReadOnly = True
        Me.TextEdit185.Properties.UseReadOnlyAppearance = False
        Me.TextEdit185.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit185.TabIndex = 19
        Me.TextEdit185.ToolTip = "The Control Temperature."
        '
        'TextEdit186
        '
        Me.TextEdit186.EditValue = "????"
        Me.TextEdit186.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit186.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit186.Name = "TextEdit186"
        Me.TextEdit186.Properties.AllowFocused = False
        Me.TextEdit186.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit186.Properties.Appearance.Options.UseFont = True
        Me.TextEdit186.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit186.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit186.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit186.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit186.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit186.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit186.Properties.ReadOnly = True
        Me.TextEdit186.Properties.UseReadOnlyAppearance = False
        Me.TextEdit186.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit186.TabIndex = 18
        Me.TextEdit186.ToolTip = "The Control Temperature."
        '
        'TextEdit187
        '
        Me.TextEdit187.EditValue = "????"
        Me.TextEdit187.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit187.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit187.Name = "TextEdit187"
        Me.TextEdit187.Properties.AllowFocused = False
        Me.TextEdit187.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit187.Properties.Appearance.Options.UseFont = True
        Me.TextEdit187.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit187.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit187.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit187.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit187.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit187.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit187.Properties.ReadOnly = True
        Me.TextEdit187.Properties.UseReadOnlyAppearance = False
        Me.TextEdit187.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit187.TabIndex = 17
        Me.TextEdit187.ToolTip = "The Control Temperature."
        '
        'TextEdit188
        '
        Me.TextEdit188.EditValue = "????"
        Me.TextEdit188.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit188.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit188.Name = "TextEdit188"
        Me.TextEdit188.Properties.AllowFocused = False
        Me.TextEdit188.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit188.Properties.Appearance.Options.UseFont = True
        Me.TextEdit188.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit188.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit188.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit188.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit188.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit188.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit188.Properties.ReadOnly = True
        Me.TextEdit188.Properties.UseReadOnlyAppearance = False
        Me.TextEdit188.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit188.TabIndex = 16
        Me.TextEdit188.ToolTip = "The Control Temperature."
        '
        'TextEdit189
        '
        Me.TextEdit189.EditValue = "????"
        Me.TextEdit189.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit189.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit189.Name = "TextEdit189"
        Me.TextEdit189.Properties.AllowFocused = False
        Me.TextEdit189.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit189.Properties.Appearance.Options.UseFont = True
        Me.TextEdit189.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit189.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit189.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit189.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit189.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit189.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit189.Properties.ReadOnly = True
        Me.TextEdit189.Properties.UseReadOnlyAppearance = False
        Me.TextEdit189.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit189.TabIndex = 15
        Me.TextEdit189.ToolTip = "The Control Temperature."
        '
        'LabelControl190
        '
        Me.LabelControl190.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl190.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl190.Appearance.Options.UseBackColor = True
        Me.LabelControl190.Appearance.Options.UseFont = True
        Me.LabelControl190.Appearance.Options.UseTextOptions = True
        Me.LabelControl190.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl190.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl190.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl190.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl190.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl190.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl190.AppearanceHovered.Options.UseFont = True
        Me.LabelControl190.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl190.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl190.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl190.AppearancePressed.Options.UseFont = True
        Me.LabelControl190.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl190.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl190.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl190.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl190.Name = "LabelControl190"
        Me.LabelControl190.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl190.TabIndex = 14
        Me.LabelControl190.Text = "Room 1"
        Me.LabelControl190.UseMnemonic = False
        '
        'TextEdit190
        '
        Me.TextEdit190.EditValue = "????"
        Me.TextEdit190.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit190.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit190.Name = "TextEdit190"
        Me.TextEdit190.Properties.AllowFocused = False
        Me.TextEdit190.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit190.Properties.Appearance.Options.UseFont = True
        Me.TextEdit190.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit190.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit190.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit190.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit190.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit190.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit190.Properties.ReadOnly = True
        Me.TextEdit190.Properties.UseReadOnlyAppearance = False
        Me.TextEdit190.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit190.TabIndex = 13
        Me.TextEdit190.ToolTip = "The Control Temperature."
        '
        'GroupControl18
        '
        Me.GroupControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.Appearance.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl18.Controls.Add(Me.Label18)
        Me.GroupControl18.Controls.Add(Me.LabelControl171)
        Me.GroupControl18.Controls.Add(Me.LabelControl172)
        Me.GroupControl18.Controls.Add(Me.LabelControl173)
        Me.GroupControl18.Controls.Add(Me.LabelControl174)
        Me.GroupControl18.Controls.Add(Me.LabelControl175)
        Me.GroupControl18.Controls.Add(Me.LabelControl176)
        Me.GroupControl18.Controls.Add(Me.LabelControl177)
        Me.GroupControl18.Controls.Add(Me.LabelControl178)
        Me.GroupControl18.Controls.Add(Me.LabelControl179)
        Me.GroupControl18.Controls.Add(Me.TextEdit171)
        Me.GroupControl18.Controls.Add(Me.TextEdit172)
        Me.GroupControl18.Controls.Add(Me.TextEdit173)
        Me.GroupControl18.Controls.Add(Me.TextEdit174)
        Me.GroupControl18.Controls.Add(Me.TextEdit175)
        Me.GroupControl18.Controls.Add(Me.TextEdit176)
        Me.GroupControl18.Controls.Add(Me.TextEdit177)
        Me.GroupControl18.Controls.Add(Me.TextEdit178)
        Me.GroupControl18.Controls.Add(Me.TextEdit179)
        Me.GroupControl18.Controls.Add(Me.LabelControl180)
        Me.GroupControl18.Controls.Add(Me.TextEdit180)
        Me.GroupControl18.Location = New System.Drawing.Point(400, 264)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl18.TabIndex = 9
        Me.GroupControl18.Text = "Room 1  Bank 1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(0, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 15)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "L1"
        Me.Label18.Visible = False
        '
        'LabelControl171
        '
        Me.LabelControl171.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl171.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl171.Appearance.Options.UseBackColor = True
        Me.LabelControl171.Appearance.Options.UseFont = True
        Me.LabelControl171.Appearance.Options.UseTextOptions = True
        Me.LabelControl171.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl171.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl171.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl171.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl171.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl171.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl171.AppearanceHovered.Options.UseFont = True
        Me.LabelControl171.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl171.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl171.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl171.AppearancePressed.Options.UseFont = True
        Me.LabelControl171.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl171.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl171.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl171.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl171.Name = "LabelControl171"
        Me.LabelControl171.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl171.TabIndex = 32
        Me.LabelControl171.Text = "Room 10"
        Me.LabelControl171.UseMnemonic = False
        '
        'LabelControl172
        '
        Me.LabelControl172.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl172.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl172.Appearance.Options.UseBackColor = True
        Me.LabelControl172.Appearance.Options.UseFont = True
        Me.LabelControl172.Appearance.Options.UseTextOptions = True
        Me.LabelControl172.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl172.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl172.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl172.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl172.AppearanceHovered.Options.UseFont = True
        Me.LabelControl172.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl172.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl172.AppearancePressed.Options.UseFont = True
        Me.LabelControl172.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl172.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl172.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl172.Name = "LabelControl172"
        Me.LabelControl172.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl172.TabIndex = 31
        Me.LabelControl172.Text = "Room 9"
        Me.LabelControl172.UseMnemonic = False
        '
        'LabelControl173
        '
        Me.LabelControl173.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl173.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl173.Appearance.Options.UseBackColor = True
        Me.LabelControl173.Appearance.Options.UseFont = True
        Me.LabelControl173.Appearance.Options.UseTextOptions = True
        Me.LabelControl173.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl173.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl173.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl173.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl173.AppearanceHovered.Options.UseFont = True
        Me.LabelControl173.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl173.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl173.AppearancePressed.Options.UseFont = True
        Me.LabelControl173.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl173.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl173.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl173.Name = "LabelControl173"
        Me.LabelControl173.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl173.TabIndex = 30
        Me.LabelControl173.Text = "Room 8"
        Me.LabelControl173.UseMnemonic = False
        '
        'LabelControl174
        '
        Me.LabelControl174.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl174.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl174.Appearance.Options.UseBackColor = True
        Me.LabelControl174.Appearance.Options.UseFont = True
        Me.LabelControl174.Appearance.Options.UseTextOptions = True
        Me.LabelControl174.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl174.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl174.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl174.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl174.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl174.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl174.AppearanceHovered.Options.UseFont = True
        Me.LabelControl174.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl174.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl174.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl174.AppearancePressed.Options.UseFont = True
        Me.LabelControl174.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl174.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl174.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl174.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl174.Name = "LabelControl174"
        Me.LabelControl174.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl174.TabIndex = 29
        Me.LabelControl174.Text = "Room 7"
        Me.LabelControl174.UseMnemonic = False
        '
        'LabelControl175
        '
        Me.LabelControl175.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl175.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl175.Appearance.Options.UseBackColor = True
        Me.LabelControl175.Appearance.Options.UseFont = True
        Me.LabelControl175.Appearance.Options.UseTextOptions = True
        Me.LabelControl175.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl175.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl175.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl175.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl175.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl175.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl175.AppearanceHovered.Options.UseFont = True
        Me.LabelControl175.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl175.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl175.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl175.AppearancePressed.Options.UseFont = True
        Me.LabelControl175.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl175.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl175.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl175.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl175.TabIndex = 28
        Me.LabelControl175.Text = "Room 6"
        Me.LabelControl175.UseMnemonic = False
        '
        'LabelControl176
        '
        Me.LabelControl176.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl176.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl176.Appearance.Options.UseBackColor = True
        Me.LabelControl176.Appearance.Options.UseFont = True
        Me.LabelControl176.Appearance.Options.UseTextOptions = True
        Me.LabelControl176.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl176.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl176.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl176.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl176.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl176.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl176.AppearanceHovered.Options.UseFont = True
        Me.LabelControl176.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl176.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl176.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl176.AppearancePressed.Options.UseFont = True
        Me.LabelControl176.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl176.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl176.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl176.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl176.Name = "LabelControl176"
        Me.LabelControl176.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl176.TabIndex = 27
        Me.LabelControl176.Text = "Room5"
        Me.LabelControl176.UseMnemonic = False
        '
        'LabelControl177
        '
        Me.LabelControl177.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl177.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl177.Appearance.Options.UseBackColor = True
        Me.LabelControl177.Appearance.Options.UseFont = True
        Me.LabelControl177.Appearance.Options.UseTextOptions = True
        Me.LabelControl177.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl177.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl177.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl177.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl177.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl177.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl177.AppearanceHovered.Options.UseFont = True
        Me.LabelControl177.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl177.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl177.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl177.AppearancePressed.Options.UseFont = True
        Me.LabelControl177.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl177.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl177.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl177.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl177.Name = "LabelControl177"
        Me.LabelControl177.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl177.TabIndex = 26
        Me.LabelControl177.Text = "Room 4"
        Me.LabelControl177.UseMnemonic = False
        '
        'LabelControl178
        '
        Me.LabelControl178.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl178.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl178.Appearance.Options.UseBackColor = True
        Me.LabelControl178.Appearance.Options.UseFont = True
        Me.LabelControl178.Appearance.Options.UseTextOptions = True
        Me.LabelControl178.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl178.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl178.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl178.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl178.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl178.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl178.AppearanceHovered.Options.UseFont = True
        Me.LabelControl178.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl178.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl178.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl178.AppearancePressed.Options.UseFont = True
        '
    End Sub


End Class
