Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.LabelControl10.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl10.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl10.TabIndex = 32
        Me.LabelControl10.Text = "Room 10"
        Me.LabelControl10.UseMnemonic = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl9.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl9.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl9.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl9.AppearanceHovered.Options.UseFont = True
        Me.LabelControl9.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl9.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl9.AppearancePressed.Options.UseFont = True
        Me.LabelControl9.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl9.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl9.TabIndex = 31
        Me.LabelControl9.Text = "Room 9"
        Me.LabelControl9.UseMnemonic = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl8.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl8.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl8.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl8.AppearanceHovered.Options.UseFont = True
        Me.LabelControl8.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl8.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl8.AppearancePressed.Options.UseFont = True
        Me.LabelControl8.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl8.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl8.TabIndex = 30
        Me.LabelControl8.Text = "Room 8"
        Me.LabelControl8.UseMnemonic = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl7.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl7.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.AppearanceHovered.Options.UseFont = True
        Me.LabelControl7.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl7.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.AppearancePressed.Options.UseFont = True
        Me.LabelControl7.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl7.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl7.TabIndex = 29
        Me.LabelControl7.Text = "Room 7"
        Me.LabelControl7.UseMnemonic = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl6.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl6.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl6.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl6.AppearanceHovered.Options.UseFont = True
        Me.LabelControl6.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl6.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl6.AppearancePressed.Options.UseFont = True
        Me.LabelControl6.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl6.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl6.TabIndex = 28
        Me.LabelControl6.Text = "Room 6"
        Me.LabelControl6.UseMnemonic = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl5.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl5.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl5.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl5.AppearanceHovered.Options.UseFont = True
        Me.LabelControl5.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl5.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl5.AppearancePressed.Options.UseFont = True
        Me.LabelControl5.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl5.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl5.TabIndex = 27
        Me.LabelControl5.Text = "Room5"
        Me.LabelControl5.UseMnemonic = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl4.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl4.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.AppearanceHovered.Options.UseFont = True
        Me.LabelControl4.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl4.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.AppearancePressed.Options.UseFont = True
        Me.LabelControl4.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl4.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 26
        Me.LabelControl4.Text = "Room 4"
        Me.LabelControl4.UseMnemonic = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl3.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl3.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.AppearanceHovered.Options.UseFont = True
        Me.LabelControl3.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl3.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.AppearancePressed.Options.UseFont = True
        Me.LabelControl3.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl3.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl3.TabIndex = 25
        Me.LabelControl3.Text = "Room 3"
        Me.LabelControl3.UseMnemonic = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.AppearanceHovered.Options.UseFont = True
        Me.LabelControl1.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl1.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.AppearancePressed.Options.UseFont = True
        Me.LabelControl1.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl1.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Room 1"
        Me.LabelControl1.UseMnemonic = False
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "????"
        Me.TextEdit10.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.AllowFocused = False
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit10.Properties.ReadOnly = True
        Me.TextEdit10.Properties.UseReadOnlyAppearance = False
        Me.TextEdit10.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit10.TabIndex = 23
        Me.TextEdit10.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "????"
        Me.TextEdit9.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.AllowFocused = False
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit9.Properties.ReadOnly = True
        Me.TextEdit9.Properties.UseReadOnlyAppearance = False
        Me.TextEdit9.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit9.TabIndex = 22
        Me.TextEdit9.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "????"
        Me.TextEdit8.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.AllowFocused = False
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Properties.UseReadOnlyAppearance = False
        Me.TextEdit8.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit8.TabIndex = 21
        Me.TextEdit8.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "????"
        Me.TextEdit7.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.AllowFocused = False
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Properties.UseReadOnlyAppearance = False
        Me.TextEdit7.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit7.TabIndex = 20
        Me.TextEdit7.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "????"
        Me.TextEdit6.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.AllowFocused = False
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Properties.UseReadOnlyAppearance = False
        Me.TextEdit6.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit6.TabIndex = 19
        Me.TextEdit6.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "????"
        Me.TextEdit5.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.AllowFocused = False
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Properties.UseReadOnlyAppearance = False
        Me.TextEdit5.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit5.TabIndex = 18
        Me.TextEdit5.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "????"
        Me.TextEdit4.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.AllowFocused = False
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Properties.UseReadOnlyAppearance = False
        Me.TextEdit4.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit4.TabIndex = 17
        Me.TextEdit4.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "????"
        Me.TextEdit3.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.AllowFocused = False
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Properties.UseReadOnlyAppearance = False
        Me.TextEdit3.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit3.TabIndex = 16
        Me.TextEdit3.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "????"
        Me.TextEdit2.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AllowFocused = False
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Properties.UseReadOnlyAppearance = False
        Me.TextEdit2.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit2.TabIndex = 15
        Me.TextEdit2.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl2.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl2.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.AppearanceHovered.Options.UseFont = True
        Me.LabelControl2.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl2.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.AppearancePressed.Options.UseFont = True
        Me.LabelControl2.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl2.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Room 2"
        Me.LabelControl2.UseMnemonic = False
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "????"
        Me.TextEdit1.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AllowFocused = False
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Properties.UseReadOnlyAppearance = False
        Me.TextEdit1.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit1.TabIndex = 13
        Me.TextEdit1.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl19)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl18)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl17)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl14)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(978, 505)
        Me.XtraTabPage2.Text = "Second of 10 Rooms"
        '
        'GroupControl20
        '
        Me.GroupControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.Appearance.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl20.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl20.Controls.Add(Me.Label20)
        Me.GroupControl20.Controls.Add(Me.LabelControl191)
        Me.GroupControl20.Controls.Add(Me.LabelControl192)
        Me.GroupControl20.Controls.Add(Me.LabelControl193)
        Me.GroupControl20.Controls.Add(Me.LabelControl194)
        Me.GroupControl20.Controls.Add(Me.LabelControl195)
        Me.GroupControl20.Controls.Add(Me.LabelControl196)
        Me.GroupControl20.Controls.Add(Me.LabelControl197)
        Me.GroupControl20.Controls.Add(Me.LabelControl198)
        Me.GroupControl20.Controls.Add(Me.LabelControl199)
        Me.GroupControl20.Controls.Add(Me.TextEdit191)
        Me.GroupControl20.Controls.Add(Me.TextEdit192)
        Me.GroupControl20.Controls.Add(Me.TextEdit193)
        Me.GroupControl20.Controls.Add(Me.TextEdit194)
        Me.GroupControl20.Controls.Add(Me.TextEdit195)
        Me.GroupControl20.Controls.Add(Me.TextEdit196)
        Me.GroupControl20.Controls.Add(Me.TextEdit197)
        Me.GroupControl20.Controls.Add(Me.TextEdit198)
        Me.GroupControl20.Controls.Add(Me.TextEdit199)
        Me.GroupControl20.Controls.Add(Me.LabelControl200)
        Me.GroupControl20.Controls.Add(Me.TextEdit200)
        Me.GroupControl20.Location = New System.Drawing.Point(784, 264)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl20.TabIndex = 11
        Me.GroupControl20.Text = "Room 1  Bank 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(0, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 15)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "L1"
        Me.Label20.Visible = False
        '
        'LabelControl191
        '
        Me.LabelControl191.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl191.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl191.Appearance.Options.UseBackColor = True
        Me.LabelControl191.Appearance.Options.UseFont = True
        Me.LabelControl191.Appearance.Options.UseTextOptions = True
        Me.LabelControl191.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl191.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl191.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl191.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl191.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl191.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl191.AppearanceHovered.Options.UseFont = True
        Me.LabelControl191.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl191.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl191.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl191.AppearancePressed.Options.UseFont = True
        Me.LabelControl191.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl191.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl191.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl191.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl191.Name = "LabelControl191"
        Me.LabelControl191.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl191.TabIndex = 32
        Me.LabelControl191.Text = "Room 10"
        Me.LabelControl191.UseMnemonic = False
        '
        'LabelControl192
        '
        Me.LabelControl192.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl192.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl192.Appearance.Options.UseBackColor = True
        Me.LabelControl192.Appearance.Options.UseFont = True
        Me.LabelControl192.Appearance.Options.UseTextOptions = True
        Me.LabelControl192.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl192.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl192.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl192.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl192.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl192.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl192.AppearanceHovered.Options.UseFont = True
        Me.LabelControl192.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl192.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl192.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl192.AppearancePressed.Options.UseFont = True
        Me.LabelControl192.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl192.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl192.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl192.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl192.Name = "LabelControl192"
        Me.LabelControl192.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl192.TabIndex = 31
        Me.LabelControl192.Text = "Room 9"
        Me.LabelControl192.UseMnemonic = False
        '
        'LabelControl193
        '
        Me.LabelControl193.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl193.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl193.Appearance.Options.UseBackColor = True
        Me.LabelControl193.Appearance.Options.UseFont = True
        Me.LabelControl193.Appearance.Options.UseTextOptions = True
        Me.LabelControl193.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl193.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl193.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl193.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl193.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl193.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl193.AppearanceHovered.Options.UseFont = True
        Me.LabelControl193.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl193.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl193.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl193.AppearancePressed.Options.UseFont = True
        Me.LabelControl193.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl193.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
End Class
