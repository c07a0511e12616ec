Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
            Me.TextEdit140.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit140.Properties.ReadOnly = True
            Me.TextEdit140.Properties.UseReadOnlyAppearance = False
            Me.TextEdit140.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit140.TabIndex = 13
            Me.TextEdit140.ToolTip = "The Control Temperature."
            Me.GroupControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupControl13.Appearance.Options.UseFont = True
            Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.GroupControl13.AppearanceCaption.Options.UseFont = True
            Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
            Me.GroupControl13.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.GroupControl13.Controls.Add(Me.Label13)
            Me.GroupControl13.Controls.Add(Me.LabelControl121)
            Me.GroupControl13.Controls.Add(Me.LabelControl122)
            Me.GroupControl13.Controls.Add(Me.LabelControl123)
            Me.GroupControl13.Controls.Add(Me.LabelControl124)
            Me.GroupControl13.Controls.Add(Me.LabelControl125)
            Me.GroupControl13.Controls.Add(Me.LabelControl126)
            Me.GroupControl13.Controls.Add(Me.LabelControl127)
            Me.GroupControl13.Controls.Add(Me.LabelControl128)
            Me.GroupControl13.Controls.Add(Me.LabelControl129)
            Me.GroupControl13.Controls.Add(Me.TextEdit121)
            Me.GroupControl13.Controls.Add(Me.TextEdit122)
            Me.GroupControl13.Controls.Add(Me.TextEdit123)
            Me.GroupControl13.Controls.Add(Me.TextEdit124)
            Me.GroupControl13.Controls.Add(Me.TextEdit125)
            Me.GroupControl13.Controls.Add(Me.TextEdit126)
            Me.GroupControl13.Controls.Add(Me.TextEdit127)
            Me.GroupControl13.Controls.Add(Me.TextEdit128)
            Me.GroupControl13.Controls.Add(Me.TextEdit129)
            Me.GroupControl13.Controls.Add(Me.LabelControl130)
            Me.GroupControl13.Controls.Add(Me.TextEdit130)
            Me.GroupControl13.Location = New System.Drawing.Point(400, 16)
            Me.GroupControl13.Name = "GroupControl13"
            Me.GroupControl13.Size = New System.Drawing.Size(177, 234)
            Me.GroupControl13.TabIndex = 4
            Me.GroupControl13.Text = "Room 1  Bank 1"
            '
            'Label13
            '
            Me.Label13.AutoSize = True
            Me.Label13.Location = New System.Drawing.Point(0, 24)
            Me.Label13.Name = "Label13"
            Me.Label13.Size = New System.Drawing.Size(21, 15)
            Me.Label13.TabIndex = 33
            Me.Label13.Text = "L1"
            Me.Label13.Visible = False
            '
            'LabelControl121
            '
            Me.LabelControl121.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl121.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl121.Appearance.Options.UseBackColor = True
            Me.LabelControl121.Appearance.Options.UseFont = True
            Me.LabelControl121.Appearance.Options.UseTextOptions = True
            Me.LabelControl121.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl121.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl121.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl121.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl121.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl121.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl121.AppearanceHovered.Options.UseFont = True
            Me.LabelControl121.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl121.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl121.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl121.AppearancePressed.Options.UseFont = True
            Me.LabelControl121.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl121.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl121.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl121.Location = New System.Drawing.Point(20, 209)
            Me.LabelControl121.Name = "LabelControl121"
            Me.LabelControl121.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl121.TabIndex = 32
            Me.LabelControl121.Text = "Room 10"
            Me.LabelControl121.UseMnemonic = False
            '
            'LabelControl122
            '
            Me.LabelControl122.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl122.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl122.Appearance.Options.UseBackColor = True
            Me.LabelControl122.Appearance.Options.UseFont = True
            Me.LabelControl122.Appearance.Options.UseTextOptions = True
            Me.LabelControl122.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl122.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl122.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl122.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl122.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl122.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl122.AppearanceHovered.Options.UseFont = True
            Me.LabelControl122.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl122.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl122.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl122.AppearancePressed.Options.UseFont = True
            Me.LabelControl122.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl122.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl122.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl122.Location = New System.Drawing.Point(20, 189)
            Me.LabelControl122.Name = "LabelControl122"
            Me.LabelControl122.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl122.TabIndex = 31
            Me.LabelControl122.Text = "Room 9"
            Me.LabelControl122.UseMnemonic = False
            '
            'LabelControl123
            '
            Me.LabelControl123.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl123.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl123.Appearance.Options.UseBackColor = True
            Me.LabelControl123.Appearance.Options.UseFont = True
            Me.LabelControl123.Appearance.Options.UseTextOptions = True
            Me.LabelControl123.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl123.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl123.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl123.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl123.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl123.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl123.AppearanceHovered.Options.UseFont = True
            Me.LabelControl123.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl123.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl123.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl123.AppearancePressed.Options.UseFont = True
            Me.LabelControl123.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl123.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl123.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl123.Location = New System.Drawing.Point(20, 169)
            Me.LabelControl123.Name = "LabelControl123"
            Me.LabelControl123.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl123.TabIndex = 30
            Me.LabelControl123.Text = "Room 8"
            Me.LabelControl123.UseMnemonic = False
            '
            'LabelControl124
            '
            Me.LabelControl124.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl124.Appearance.Options.UseBackColor = True
            Me.LabelControl124.Appearance.Options.UseFont = True
            Me.LabelControl124.Appearance.Options.UseTextOptions = True
            Me.LabelControl124.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl124.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl124.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl124.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl124.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl124.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl124.AppearanceHovered.Options.UseFont = True
            Me.LabelControl124.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl124.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl124.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl124.AppearancePressed.Options.UseFont = True
            Me.LabelControl124.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl124.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl124.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl124.Location = New System.Drawing.Point(20, 149)
            Me.LabelControl124.Name = "LabelControl124"
            Me.LabelControl124.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl124.TabIndex = 29
            Me.LabelControl124.Text = "Room 7"
            Me.LabelControl124.UseMnemonic = False
            '
            'LabelControl125
            '
            Me.LabelControl125.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl125.Appearance.Options.UseBackColor = True
            Me.LabelControl125.Appearance.Options.UseFont = True
            Me.LabelControl125.Appearance.Options.UseTextOptions = True
            Me.LabelControl125.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl125.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl125.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl125.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl125.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl125.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl125.AppearanceHovered.Options.UseFont = True
            Me.LabelControl125.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl125.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl125.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl125.AppearancePressed.Options.UseFont = True
            Me.LabelControl125.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl125.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl125.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl125.Location = New System.Drawing.Point(20, 129)
            Me.LabelControl125.Name = "LabelControl125"
            Me.LabelControl125.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl125.TabIndex = 28
            Me.LabelControl125.Text = "Room 6"
            Me.LabelControl125.UseMnemonic = False
            '
            'LabelControl126
            '
            Me.LabelControl126.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl126.Appearance.Options.UseBackColor = True
            Me.LabelControl126.Appearance.Options.UseFont = True
            Me.LabelControl126.Appearance.Options.UseTextOptions = True
            Me.LabelControl126.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl126.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl126.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl126.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl126.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl126.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl126.AppearanceHovered.Options.UseFont = True
            Me.LabelControl126.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl126.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl126.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl126.AppearancePressed.Options.UseFont = True
            Me.LabelControl126.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl126.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl126.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl126.Location = New System.Drawing.Point(20, 109)
            Me.LabelControl126.Name = "LabelControl126"
            Me.LabelControl126.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl126.TabIndex = 27
            Me.LabelControl126.Text = "Room5"
            Me.LabelControl126.UseMnemonic = False
            '
            'LabelControl127
            '
            Me.LabelControl127.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl127.Appearance.Options.UseBackColor = True
            Me.LabelControl127.Appearance.Options.UseFont = True
            Me.LabelControl127.Appearance.Options.UseTextOptions = True
            Me.LabelControl127.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl127.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl127.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl127.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl127.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl127.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl127.AppearanceHovered.Options.UseFont = True
            Me.LabelControl127.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl127.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl127.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl127.AppearancePressed.Options.UseFont = True
            Me.LabelControl127.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl127.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl127.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl127.Location = New System.Drawing.Point(20, 89)
            Me.LabelControl127.Name = "LabelControl127"
            Me.LabelControl127.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl127.TabIndex = 26
            Me.LabelControl127.Text = "Room 4"
            Me.LabelControl127.UseMnemonic = False
            '
            'LabelControl128
            '
            Me.LabelControl128.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl128.Appearance.Options.UseBackColor = True
            Me.LabelControl128.Appearance.Options.UseFont = True
            Me.LabelControl128.Appearance.Options.UseTextOptions = True
            Me.LabelControl128.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl128.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl128.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl128.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl128.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl128.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl128.AppearanceHovered.Options.UseFont = True
            Me.LabelControl128.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl128.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl128.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl128.AppearancePressed.Options.UseFont = True
            Me.LabelControl128.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl128.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl128.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl128.Location = New System.Drawing.Point(20, 69)
            Me.LabelControl128.Name = "LabelControl128"
            Me.LabelControl128.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl128.TabIndex = 25
            Me.LabelControl128.Text = "Room 3"
            Me.LabelControl128.UseMnemonic = False
            '
            'LabelControl129
            '
            Me.LabelControl129.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl129.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl129.Appearance.Options.UseBackColor = True
            Me.LabelControl129.Appearance.Options.UseFont = True
            Me.LabelControl129.Appearance.Options.UseTextOptions = True
            Me.LabelControl129.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl129.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl129.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl129.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl129.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl129.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl129.AppearanceHovered.Options.UseFont = True
            Me.LabelControl129.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl129.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl129.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl129.AppearancePressed.Options.UseFont = True
            Me.LabelControl129.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl129.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl129.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl129.Location = New System.Drawing.Point(20, 49)
            Me.LabelControl129.Name = "LabelControl129"
            Me.LabelControl129.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl129.TabIndex = 24
            Me.LabelControl129.Text = "Room 2"
            Me.LabelControl129.UseMnemonic = False
            '
            'TextEdit121
            '
            Me.TextEdit121.EditValue = "????"
            Me.TextEdit121.Location = New System.Drawing.Point(104, 208)
            Me.TextEdit121.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit121.Name = "TextEdit121"
            Me.TextEdit121.Properties.AllowFocused = False
            Me.TextEdit121.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit121.Properties.Appearance.Options.UseFont = True
            Me.TextEdit121.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit121.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit121.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit121.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit121.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit121.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit121.Properties.ReadOnly = True
            Me.TextEdit121.Properties.UseReadOnlyAppearance = False
            Me.TextEdit121.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit121.TabIndex = 23
            Me.TextEdit121.ToolTip = "The Control Temperature."
            '
            'TextEdit122
            '
            Me.TextEdit122.EditValue = "????"
            Me.TextEdit122.Location = New System.Drawing.Point(104, 188)
            Me.TextEdit122.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit122.Name = "TextEdit122"
            Me.TextEdit122.Properties.AllowFocused = False
            Me.TextEdit122.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit122.Properties.Appearance.Options.UseFont = True
            Me.TextEdit122.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit122.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit122.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit122.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit122.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit122.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit122.Properties.ReadOnly = True
            Me.TextEdit122.Properties.UseReadOnlyAppearance = False
            Me.TextEdit122.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit122.TabIndex = 22
            Me.TextEdit122.ToolTip = "The Control Temperature."
            '
            'TextEdit123
            '
            Me.TextEdit123.EditValue = "????"
            Me.TextEdit123.Location = New System.Drawing.Point(104, 168)
            Me.TextEdit123.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit123.Name = "TextEdit123"
            Me.TextEdit123.Properties.AllowFocused = False
            Me.TextEdit123.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit123.Properties.Appearance.Options.UseFont = True
            Me.TextEdit123.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit123.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit123.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit123.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit123.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit123.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit123.Properties.ReadOnly = True
            Me.TextEdit123.Properties.UseReadOnlyAppearance = False
            Me.TextEdit123.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit123.TabIndex = 21
            Me.TextEdit123.ToolTip = "The Control Temperature."
            '
            'TextEdit124
            '
            Me.TextEdit124.EditValue = "????"
            Me.TextEdit124.Location = New System.Drawing.Point(104, 148)
            Me.TextEdit124.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit124.Name = "TextEdit124"
            Me.TextEdit124.Properties.AllowFocused = False
            Me.TextEdit124.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit124.Properties.Appearance.Options.UseFont = True
            Me.TextEdit124.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit124.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit124.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit124.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit124.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit124.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit124.Properties.ReadOnly = True
            Me.TextEdit124.Properties.UseReadOnlyAppearance = False
            Me.TextEdit124.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit124.TabIndex = 20
            Me.TextEdit124.ToolTip = "The Control Temperature."
            '
            'TextEdit125
            '
            Me.TextEdit125.EditValue = "????"
            Me.TextEdit125.Location = New System.Drawing.Point(104, 128)
            Me.TextEdit125.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit125.Name = "TextEdit125"
            Me.TextEdit125.Properties.AllowFocused = False
            Me.TextEdit125.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit125.Properties.Appearance.Options.UseFont = True
            Me.TextEdit125.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit125.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit125.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit125.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit125.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit125.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit125.Properties.ReadOnly = True
            Me.TextEdit125.Properties.UseReadOnlyAppearance = False
            Me.TextEdit125.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit125.TabIndex = 19
            Me.TextEdit125.ToolTip = "The Control Temperature."
            '
            'TextEdit126
            '
            Me.TextEdit126.EditValue = "????"
            Me.TextEdit126.Location = New System.Drawing.Point(104, 108)
            Me.TextEdit126.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit126.Name = "TextEdit126"
            Me.TextEdit126.Properties.AllowFocused = False
            Me.TextEdit126.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit126.Properties.Appearance.Options.UseFont = True
            Me.TextEdit126.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit126.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit126.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit126.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit126.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit126.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit126.Properties.ReadOnly = True
            Me.TextEdit126.Properties.UseReadOnlyAppearance = False
            Me.TextEdit126.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit126.TabIndex = 18
            Me.TextEdit126.ToolTip = "The Control Temperature."
            '
            'TextEdit127
            '
            Me.TextEdit127.EditValue = "????"
            Me.TextEdit127.Location = New System.Drawing.Point(104, 88)
            Me.TextEdit127.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit127.Name = "TextEdit127"
            Me.TextEdit127.Properties.AllowFocused = False
            Me.TextEdit127.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit127.Properties.Appearance.Options.UseFont = True
            Me.TextEdit127.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit127.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit127.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit127.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit127.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit127.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit127.Properties.ReadOnly = True
            Me.TextEdit127.Properties.UseReadOnlyAppearance = False
            Me.TextEdit127.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit127.TabIndex = 17
            Me.TextEdit127.ToolTip = "The Control Temperature."
            '
            'TextEdit128
            '
            Me.TextEdit128.EditValue = "????"
            Me.TextEdit128.Location = New System.Drawing.Point(104, 68)
            Me.TextEdit128.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit128.Name = "TextEdit128"
            Me.TextEdit128.Properties.AllowFocused = False
            Me.TextEdit128.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit128.Properties.Appearance.Options.UseFont = True
            Me.TextEdit128.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit128.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit128.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit128.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit128.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit128.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit128.Properties.ReadOnly = True
            Me.TextEdit128.Properties.UseReadOnlyAppearance = False
            Me.TextEdit128.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit128.TabIndex = 16
            Me.TextEdit128.ToolTip = "The Control Temperature."
            '
            'TextEdit129
            '
            Me.TextEdit129.EditValue = "????"
            Me.TextEdit129.Location = New System.Drawing.Point(104, 48)
            Me.TextEdit129.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit129.Name = "TextEdit129"
            Me.TextEdit129.Properties.AllowFocused = False
            Me.TextEdit129.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit129.Properties.Appearance.Options.UseFont = True
            Me.TextEdit129.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit129.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit129.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit129.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit129.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit129.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit129.Properties.ReadOnly = True
            Me.TextEdit129.Properties.UseReadOnlyAppearance = False
            Me.TextEdit129.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit129.TabIndex = 15
            Me.TextEdit129.ToolTip = "The Control Temperature."
            '
            'LabelControl130
            '
            Me.LabelControl130.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl130.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl130.Appearance.Options.UseBackColor = True
            Me.LabelControl130.Appearance.Options.UseFont = True
            Me.LabelControl130.Appearance.Options.UseTextOptions = True
            Me.LabelControl130.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl130.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl130.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl130.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl130.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl130.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl130.AppearanceHovered.Options.UseFont = True
            Me.LabelControl130.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl130.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl130.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl130.AppearancePressed.Options.UseFont = True
            Me.LabelControl130.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl130.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl130.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl130.Location = New System.Drawing.Point(20, 29)
            Me.LabelControl130.Name = "LabelControl130"
            Me.LabelControl130.Size = New System.Drawing.Size(72, 16)
            Me.LabelControl130.TabIndex = 14
            Me.LabelControl130.Text = "Room 1"
            Me.LabelControl130.UseMnemonic = False
            '
            'TextEdit130
            '
            Me.TextEdit130.EditValue = "????"
            Me.TextEdit130.Location = New System.Drawing.Point(104, 28)
            Me.TextEdit130.Margin = New System.Windows.Forms.Padding(0)
            Me.TextEdit130.Name = "TextEdit130"
            Me.TextEdit130.Properties.AllowFocused = False
            Me.TextEdit130.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextEdit130.Properties.Appearance.Options.UseFont = True
            Me.TextEdit130.Properties.Appearance.Options.UseTextOptions = True
            Me.TextEdit130.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit130.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.TextEdit130.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.TextEdit130.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.TextEdit130.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.TextEdit130.Properties.ReadOnly = True
            Me.TextEdit130.Properties.UseReadOnlyAppearance = False
            Me.TextEdit130.Size = New System.Drawing.Size(64, 18)
            Me.TextEdit130.TabIndex = 13
            Me.TextEdit130.ToolTip = "The Control Temperature."
            '
            'GroupControl12
            '
            Me.GroupControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupControl12.Appearance.Options.UseFont = True
            Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.GroupControl12.AppearanceCaption.Options.UseFont = True
            Me.GroupControl12.AppearanceCaption.Options.UseTextOptions = True
            Me.GroupControl12.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.GroupControl12.Controls.Add(Me.Label12)
            Me.GroupControl12.Controls.Add(Me.LabelControl111)
            Me.GroupControl12.Controls.Add(Me.LabelControl112)
            Me.GroupControl12.Controls.Add(Me.LabelControl113)
            Me.GroupControl12.Controls.Add(Me.LabelControl114)
            Me.GroupControl12.Controls.Add(Me.LabelControl115)
            Me.GroupControl12.Controls.Add(Me.LabelControl116)
            Me.GroupControl12.Controls.Add(Me.LabelControl117)
            Me.GroupControl12.Controls.Add(Me.LabelControl118)
            Me.GroupControl12.Controls.Add(Me.LabelControl119)
            Me.GroupControl12.Controls.Add(Me.TextEdit111)
            Me.GroupControl12.Controls.Add(Me.TextEdit112)
            Me.GroupControl12.Controls.Add(Me.TextEdit113)
            Me.GroupControl12.Controls.Add(Me.TextEdit114)
            Me.GroupControl12.Controls.Add(Me.TextEdit115)
            Me.GroupControl12.Controls.Add(Me.TextEdit116)
            Me.GroupControl12.Controls.Add(Me.TextEdit117)
            Me.GroupControl12.Controls.Add(Me.TextEdit118)
            Me.GroupControl12.Controls.Add(Me.TextEdit119)
            Me.GroupControl12.Controls.Add(Me.LabelControl120)
            Me.GroupControl12.Controls.Add(Me.TextEdit120)
            Me.GroupControl12.Location = New System.Drawing.Point(208, 16)
            Me.GroupControl12.Name = "GroupControl12"
            Me.GroupControl12.Size = New System.Drawing.Size(177, 234)
            Me.GroupControl12.TabIndex = 3
            Me.GroupControl12.Text = "Room 1  Bank 1"
            '
            'Label12
            '
            Me.Label12.AutoSize = True
            Me.Label12.Location = New System.Drawing.Point(0, 24)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(21, 15)
            Me.Label12.TabIndex = 33
            Me.Label12.Text = "L1"
            Me.Label12.Visible = False
            '
            'LabelControl111
            '
            Me.LabelControl111.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LabelControl111.Appearance.Options.UseBackColor = True
            Me.LabelControl111.Appearance.Options.UseFont = True
            Me.LabelControl111.Appearance.Options.UseTextOptions = True
            Me.LabelControl111.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl111.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl111.AppearanceDisabled.Options.UseFont = True
            Me.LabelControl111.AppearanceDisabled.Options.UseTextOptions = True
            Me.LabelControl111.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl111.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl111.AppearanceHovered.Options.UseFont = True
            Me.LabelControl111.AppearanceHovered.Options.UseTextOptions = True
            Me.LabelControl111.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl111.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
            Me.LabelControl111.AppearancePressed.Options.UseFont = True
            Me.LabelControl111.AppearancePressed.Options.UseTextOptions = True
            Me.LabelControl111.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.LabelControl111.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.LabelControl111.Location = New System.Drawing.Point(20, 209)
        End Sub
    End Class
