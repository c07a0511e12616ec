Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'Do not modify the method contents using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.TextEdit50.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit50.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit50.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit50.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit50.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit50.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit50.Properties.ReadOnly = True
        Me.TextEdit50.Properties.UseReadOnlyAppearance = False
        Me.TextEdit50.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit50.TabIndex = 3
        Me.TextEdit50.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit51
        '
        Me.TextEdit51.EditValue = "????"
        Me.TextEdit51.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit51.Name = "TextEdit51"
        Me.TextEdit51.Properties.AllowFocused = False
        Me.TextEdit51.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit51.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit51.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit51.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit51.Properties.Appearance.Options.UseFont = True
        Me.TextEdit51.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit51.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit51.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit51.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit51.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit51.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit51.Properties.ReadOnly = True
        Me.TextEdit51.Properties.UseReadOnlyAppearance = False
        Me.TextEdit51.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit51.TabIndex = 2
        Me.TextEdit51.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit52
        '
        Me.TextEdit52.EditValue = "????"
        Me.TextEdit52.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit52.Name = "TextEdit52"
        Me.TextEdit52.Properties.AllowFocused = False
        Me.TextEdit52.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit52.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit52.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit52.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit52.Properties.Appearance.Options.UseFont = True
        Me.TextEdit52.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit52.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit52.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit52.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit52.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit52.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit52.Properties.ReadOnly = True
        Me.TextEdit52.Properties.UseReadOnlyAppearance = False
        Me.TextEdit52.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit52.TabIndex = 1
        Me.TextEdit52.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit53
        '
        Me.TextEdit53.EditValue = "????"
        Me.TextEdit53.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit53.Name = "TextEdit53"
        Me.TextEdit53.Properties.AllowFocused = False
        Me.TextEdit53.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit53.Properties.Appearance.Options.UseFont = True
        Me.TextEdit53.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit53.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit53.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit53.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit53.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit53.Properties.ReadOnly = True
        Me.TextEdit53.Properties.UseReadOnlyAppearance = False
        Me.TextEdit53.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit53.TabIndex = 0
        Me.TextEdit53.ToolTip = "The Control Temperature."
        '
        'GroupControl07
        '
        Me.GroupControl07.Appearance.Options.UseTextOptions = True
        Me.GroupControl07.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl07.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl07.AppearanceCaption.Options.UseFont = True
        Me.GroupControl07.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl07.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl07.Controls.Add(Me.Label7)
        Me.GroupControl07.Controls.Add(Me.LabelControl54)
        Me.GroupControl07.Controls.Add(Me.LabelControl55)
        Me.GroupControl07.Controls.Add(Me.LabelControl56)
        Me.GroupControl07.Controls.Add(Me.LabelControl57)
        Me.GroupControl07.Controls.Add(Me.LabelControl58)
        Me.GroupControl07.Controls.Add(Me.LabelControl59)
        Me.GroupControl07.Controls.Add(Me.LabelControl60)
        Me.GroupControl07.Controls.Add(Me.TextEdit46)
        Me.GroupControl07.Controls.Add(Me.TextEdit47)
        Me.GroupControl07.Controls.Add(Me.TextEdit48)
        Me.GroupControl07.Controls.Add(Me.TextEdit49)
        Me.GroupControl07.Location = New System.Drawing.Point(936, 16)
        Me.GroupControl07.Name = "GroupControl07"
        Me.GroupControl07.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl07.TabIndex = 150
        Me.GroupControl07.Text = "Room 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "L1"
        Me.Label7.Visible = False
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl54.Appearance.Options.UseBackColor = True
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseForeColor = True
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl54.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl54.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearanceHovered.Options.UseFont = True
        Me.LabelControl54.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl54.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearancePressed.Options.UseFont = True
        Me.LabelControl54.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl54.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl54.TabIndex = 17
        Me.LabelControl54.Text = "Alarm"
        Me.LabelControl54.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colou" & _
        "r is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl54.UseMnemonic = False
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl55.Appearance.Options.UseBackColor = True
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseForeColor = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl55.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl55.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearanceHovered.Options.UseFont = True
        Me.LabelControl55.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl55.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearancePressed.Options.UseFont = True
        Me.LabelControl55.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl55.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl55.TabIndex = 16
        Me.LabelControl55.Text = "PID 0 %"
        Me.LabelControl55.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" & _
        "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl55.UseMnemonic = False
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl56.Appearance.Options.UseBackColor = True
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseForeColor = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl56.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl56.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearanceHovered.Options.UseFont = True
        Me.LabelControl56.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl56.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearancePressed.Options.UseFont = True
        Me.LabelControl56.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl56.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl56.TabIndex = 15
        Me.LabelControl56.Text = "Suction"
        Me.LabelControl56.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colou" & _
        "r is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl56.UseMnemonic = False
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl57.Appearance.Options.UseBackColor = True
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseForeColor = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl57.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl57.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearanceHovered.Options.UseFont = True
        Me.LabelControl57.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl57.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearancePressed.Options.UseFont = True
        Me.LabelControl57.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl57.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl57.TabIndex = 14
        Me.LabelControl57.Text = "Defrost"
        Me.LabelControl57.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" & _
        "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl57.UseMnemonic = False
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl58.Appearance.Options.UseBackColor = True
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseForeColor = True
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl58.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl58.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearanceHovered.Options.UseFont = True
        Me.LabelControl58.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl58.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearancePressed.Options.UseFont = True
        Me.LabelControl58.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl58.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl58.TabIndex = 13
        Me.LabelControl58.Text = "Fan 0 %"
        Me.LabelControl58.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour" & _
        " is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl58.UseMnemonic = False
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl59.Appearance.Options.UseBackColor = True
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseForeColor = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl59.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl59.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearanceHovered.Options.UseFont = True
        Me.LabelControl59.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl59.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearancePressed.Options.UseFont = True
        Me.LabelControl59.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl59.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl59.TabIndex = 12
        Me.LabelControl59.Text = "Liquid"
        Me.LabelControl59.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" & _
        "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl59.UseMnemonic = False
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseBackColor = True
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl60.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl60.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearanceHovered.Options.UseFont = True
        Me.LabelControl60.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl60.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearancePressed.Options.UseFont = True
        Me.LabelControl60.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl60.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl60.TabIndex = 11
        Me.LabelControl60.Text = "Bank 1"
        Me.LabelControl60.UseMnemonic = False
        '
        'TextEdit46
        '
        Me.TextEdit46.EditValue = "????"
        Me.TextEdit46.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit46.Name = "TextEdit46"
        Me.TextEdit46.Properties.AllowFocused = False
        Me.TextEdit46.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit46.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit46.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit46.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit46.Properties.Appearance.Options.UseFont = True
        Me.TextEdit46.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit46.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit46.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit46.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit46.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit46.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit46.Properties.ReadOnly = True
        Me.TextEdit46.Properties.UseReadOnlyAppearance = False
        Me.TextEdit46.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit46.TabIndex = 3
        Me.TextEdit46.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit47
        '
        Me.TextEdit47.EditValue = "????"
        Me.TextEdit47.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit47.Name = "TextEdit47"
        Me.TextEdit47.Properties.AllowFocused = False
        Me.TextEdit47.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit47.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit47.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit47.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit47.Properties.Appearance.Options.UseFont = True
        Me.TextEdit47.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit47.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit47.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit47.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit47.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit47.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit47.Properties.ReadOnly = True
        Me.TextEdit47.Properties.UseReadOnlyAppearance = False
        Me.TextEdit47.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit47.TabIndex = 2
        Me.TextEdit47.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit48
        '
        Me.TextEdit48.EditValue = "????"
        Me.TextEdit48.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit48.Name = "TextEdit48"
        Me.TextEdit48.Properties.AllowFocused = False
        Me.TextEdit48.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit48.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit48.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit48.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit48.Properties.Appearance.Options.UseFont = True
        Me.TextEdit48.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit48.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit48.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit48.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit48.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit48.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit48.Properties.ReadOnly = True
        Me.TextEdit48.Properties.UseReadOnlyAppearance = False
        Me.TextEdit48.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit48.TabIndex = 1
        Me.TextEdit48.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit49
        '
        Me.TextEdit49.EditValue = "????"
        Me.TextEdit49.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit49.Name = "TextEdit49"
        Me.TextEdit49.Properties.AllowFocused = False
        Me.TextEdit49.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit49.Properties.Appearance.Options.UseFont = True
        Me.TextEdit49.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit49.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit49.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit49.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit49.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit49.Properties.ReadOnly = True
        Me.TextEdit49.Properties.UseReadOnlyAppearance = False
        Me.TextEdit49.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit49.TabIndex = 0
        Me.TextEdit49.ToolTip = "The Control Temperature."
        '
        'GroupControl06
        '
        Me.GroupControl06.Appearance.Options.UseTextOptions = True
        Me.GroupControl06.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl06.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl06.AppearanceCaption.Options.UseFont = True
        Me.GroupControl06.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl06.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl06.Controls.Add(Me.Label6)
        Me.GroupControl06.Controls.Add(Me.LabelControl47)
        Me.GroupControl06.Controls.Add(Me.LabelControl48)
        Me.GroupControl06.Controls.Add(Me.LabelControl49)
        Me.GroupControl06.Controls.Add(Me.LabelControl50)
        Me.GroupControl06.Controls.Add(Me.LabelControl51)
        Me.GroupControl06.Controls.Add(Me.LabelControl52)
        Me.GroupControl06.Controls.Add(Me.LabelControl53)
        Me.GroupControl06.Controls.Add(Me.TextEdit42)
        Me.GroupControl06.Controls.Add(Me.TextEdit43)
        Me.GroupControl06.Controls.Add(Me.TextEdit44)
        Me.GroupControl06.Controls.Add(Me.TextEdit45)
        Me.GroupControl06.Location = New System.Drawing.Point(840, 16)
        Me.GroupControl06.Name = "GroupControl06"
        Me.GroupControl06.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl06.TabIndex = 154
        Me.GroupControl06.Text = "Room 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "L1"
        Me.Label6.Visible = False
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl47.Appearance.Options.UseBackColor = True
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseForeColor = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl47.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl47.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearanceHovered.Options.UseFont = True
        Me.LabelControl47.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl47.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearancePressed.Options.UseFont = True
        Me.LabelControl47.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl47.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl47.TabIndex = 17
        Me.LabelControl47.Text = "Alarm"
        Me.LabelControl47.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colou" & _
        "r is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl47.UseMnemonic = False
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl48.Appearance.Options.UseBackColor = True
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseForeColor = True
        Me.LabelControl48.Appearance.Options.UseTextOptions = True
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl48.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl48.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearanceHovered.Options.UseFont = True
        Me.LabelControl48.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl48.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearancePressed.Options.UseFont = True
        Me.LabelControl48.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl48.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl48.TabIndex = 16
        Me.LabelControl48.Text = "PID 0 %"
        Me.LabelControl48.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" & _
        "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl48.UseMnemonic = False
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl49.Appearance.Options.UseBackColor = True
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl49.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl49.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearanceHovered.Options.UseFont = True
        Me.LabelControl49.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl49.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearancePressed.Options.UseFont = True
        Me.LabelControl49.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl49.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl49.TabIndex = 15
        Me.LabelControl49.Text = "Suction"
        Me.LabelControl49.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colou" & _
        "r is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl49.UseMnemonic = False
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl50.Appearance.Options.UseBackColor = True
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Appearance.Options.UseTextOptions = True
        Me.LabelControl50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl50.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl50.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearanceHovered.Options.UseFont = True
        Me.LabelControl50.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl50.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearancePressed.Options.UseFont = True
        Me.LabelControl50.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl50.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl50.TabIndex = 14
        Me.LabelControl50.Text = "Defrost"
        Me.LabelControl50.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" & _
        "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl50.UseMnemonic = False
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl51.Appearance.Options.UseBackColor = True
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Appearance.Options.UseTextOptions = True
        Me.LabelControl51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl51.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl51.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl51.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl51.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearanceHovered.Options.UseFont = True
        Me.LabelControl51.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl51.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl51.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearancePressed.Options.UseFont = True
        Me.LabelControl51.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl51.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl51.TabIndex = 13
        Me.LabelControl51.Text = "Fan 0 %"
    End Sub
End Class
