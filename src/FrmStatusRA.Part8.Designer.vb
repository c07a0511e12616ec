Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        'TextEdit61
        '
        Me.TextEdit61.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit61.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit61.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit61.Properties.ReadOnly = True
        Me.TextEdit61.Properties.UseReadOnlyAppearance = False
        Me.TextEdit61.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit61.TabIndex = 0
        Me.TextEdit61.ToolTip = "The Control Temperature."
        '
        'GroupControl09
        '
        Me.GroupControl09.Appearance.Options.UseTextOptions = True
        Me.GroupControl09.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl09.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl09.AppearanceCaption.Options.UseFont = True
        Me.GroupControl09.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl09.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl09.Controls.Add(Me.Label9)
        Me.GroupControl09.Controls.Add(Me.LabelControl68)
        Me.GroupControl09.Controls.Add(Me.LabelControl69)
        Me.GroupControl09.Controls.Add(Me.LabelControl70)
        Me.GroupControl09.Controls.Add(Me.LabelControl71)
        Me.GroupControl09.Controls.Add(Me.LabelControl72)
        Me.GroupControl09.Controls.Add(Me.LabelControl73)
        Me.GroupControl09.Controls.Add(Me.LabelControl74)
        Me.GroupControl09.Controls.Add(Me.TextEdit54)
        Me.GroupControl09.Controls.Add(Me.TextEdit55)
        Me.GroupControl09.Controls.Add(Me.TextEdit56)
        Me.GroupControl09.Controls.Add(Me.TextEdit57)
        Me.GroupControl09.Location = New System.Drawing.Point(1128, 16)
        Me.GroupControl09.Name = "GroupControl09"
        Me.GroupControl09.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl09.TabIndex = 150
        Me.GroupControl09.Text = "Room 1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "L1"
        Me.Label9.Visible = False
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl68.Appearance.Options.UseBackColor = True
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseForeColor = True
        Me.LabelControl68.Appearance.Options.UseTextOptions = True
        Me.LabelControl68.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl68.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl68.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearanceHovered.Options.UseFont = True
        Me.LabelControl68.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl68.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearancePressed.Options.UseFont = True
        Me.LabelControl68.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl68.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl68.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl68.TabIndex = 17
        Me.LabelControl68.Text = "Alarm"
        Me.LabelControl68.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is" &
    " OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is " &
    "red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl68.UseMnemonic = False
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl69.Appearance.Options.UseBackColor = True
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseForeColor = True
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl69.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl69.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearanceHovered.Options.UseFont = True
        Me.LabelControl69.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl69.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearancePressed.Options.UseFont = True
        Me.LabelControl69.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl69.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl69.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl69.TabIndex = 16
        Me.LabelControl69.Text = "PID 0 %"
        Me.LabelControl69.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" &
    "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl69.UseMnemonic = False
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl70.Appearance.Options.UseBackColor = True
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseForeColor = True
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl70.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl70.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearanceHovered.Options.UseFont = True
        Me.LabelControl70.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl70.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearancePressed.Options.UseFont = True
        Me.LabelControl70.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl70.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl70.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl70.TabIndex = 15
        Me.LabelControl70.Text = "Suction"
        Me.LabelControl70.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl70.UseMnemonic = False
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl71.Appearance.Options.UseBackColor = True
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseForeColor = True
        Me.LabelControl71.Appearance.Options.UseTextOptions = True
        Me.LabelControl71.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl71.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl71.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearanceHovered.Options.UseFont = True
        Me.LabelControl71.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl71.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearancePressed.Options.UseFont = True
        Me.LabelControl71.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl71.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl71.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl71.TabIndex = 14
        Me.LabelControl71.Text = "Defrost"
        Me.LabelControl71.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl71.UseMnemonic = False
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl72.Appearance.Options.UseBackColor = True
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseForeColor = True
        Me.LabelControl72.Appearance.Options.UseTextOptions = True
        Me.LabelControl72.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl72.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl72.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearanceHovered.Options.UseFont = True
        Me.LabelControl72.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl72.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearancePressed.Options.UseFont = True
        Me.LabelControl72.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl72.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl72.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl72.TabIndex = 13
        Me.LabelControl72.Text = "Fan 0 %"
        Me.LabelControl72.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl72.UseMnemonic = False
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl73.Appearance.Options.UseBackColor = True
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseForeColor = True
        Me.LabelControl73.Appearance.Options.UseTextOptions = True
        Me.LabelControl73.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl73.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl73.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearanceHovered.Options.UseFont = True
        Me.LabelControl73.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl73.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearancePressed.Options.UseFont = True
        Me.LabelControl73.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl73.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl73.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl73.TabIndex = 12
        Me.LabelControl73.Text = "Liquid"
        Me.LabelControl73.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back co" &
    "lour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl73.UseMnemonic = False
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseBackColor = True
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseTextOptions = True
        Me.LabelControl74.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl74.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl74.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearanceHovered.Options.UseFont = True
        Me.LabelControl74.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl74.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearancePressed.Options.UseFont = True
        Me.LabelControl74.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl74.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl74.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl74.TabIndex = 11
        Me.LabelControl74.Text = "Bank 1"
        Me.LabelControl74.UseMnemonic = False
        '
        'TextEdit54
        '
        Me.TextEdit54.EditValue = "????"
        Me.TextEdit54.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit54.Name = "TextEdit54"
        Me.TextEdit54.Properties.AllowFocused = False
        Me.TextEdit54.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit54.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit54.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit54.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit54.Properties.Appearance.Options.UseFont = True
        Me.TextEdit54.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit54.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit54.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit54.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit54.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit54.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit54.Properties.ReadOnly = True
        Me.TextEdit54.Properties.UseReadOnlyAppearance = False
        Me.TextEdit54.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit54.TabIndex = 3
        Me.TextEdit54.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit55
        '
        Me.TextEdit55.EditValue = "????"
        Me.TextEdit55.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit55.Name = "TextEdit55"
        Me.TextEdit55.Properties.AllowFocused = False
        Me.TextEdit55.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit55.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit55.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit55.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit55.Properties.Appearance.Options.UseFont = True
        Me.TextEdit55.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit55.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit55.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit55.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit55.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit55.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit55.Properties.ReadOnly = True
        Me.TextEdit55.Properties.UseReadOnlyAppearance = False
        Me.TextEdit55.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit55.TabIndex = 2
        Me.TextEdit55.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit56
        '
        Me.TextEdit56.EditValue = "????"
        Me.TextEdit56.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit56.Name = "TextEdit56"
        Me.TextEdit56.Properties.AllowFocused = False
        Me.TextEdit56.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit56.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit56.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit56.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit56.Properties.Appearance.Options.UseFont = True
        Me.TextEdit56.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit56.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit56.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit56.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit56.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit56.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit56.Properties.ReadOnly = True
        Me.TextEdit56.Properties.UseReadOnlyAppearance = False
        Me.TextEdit56.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit56.TabIndex = 1
        Me.TextEdit56.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit57
        '
        Me.TextEdit57.EditValue = "????"
        Me.TextEdit57.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit57.Name = "TextEdit57"
        Me.TextEdit57.Properties.AllowFocused = False
        Me.TextEdit57.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit57.Properties.Appearance.Options.UseFont = True
        Me.TextEdit57.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit57.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit57.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit57.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit57.Properties.ReadOnly = True
        Me.TextEdit57.Properties.UseReadOnlyAppearance = False
        Me.TextEdit57.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit57.TabIndex = 0
        Me.TextEdit57.ToolTip = "The Control Temperature."
        '
        'GroupControl08
        '
        Me.GroupControl08.Appearance.Options.UseTextOptions = True
        Me.GroupControl08.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl08.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl08.AppearanceCaption.Options.UseFont = True
        Me.GroupControl08.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl08.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl08.Controls.Add(Me.Label8)
        Me.GroupControl08.Controls.Add(Me.LabelControl61)
        Me.GroupControl08.Controls.Add(Me.LabelControl62)
        Me.GroupControl08.Controls.Add(Me.LabelControl63)
        Me.GroupControl08.Controls.Add(Me.LabelControl64)
        Me.GroupControl08.Controls.Add(Me.LabelControl65)
        Me.GroupControl08.Controls.Add(Me.LabelControl66)
        Me.GroupControl08.Controls.Add(Me.LabelControl67)
        Me.GroupControl08.Controls.Add(Me.TextEdit50)
        Me.GroupControl08.Controls.Add(Me.TextEdit51)
        Me.GroupControl08.Controls.Add(Me.TextEdit52)
        Me.GroupControl08.Controls.Add(Me.TextEdit53)
        Me.GroupControl08.Location = New System.Drawing.Point(1032, 16)
        Me.GroupControl08.Name = "GroupControl08"
        Me.GroupControl08.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl08.TabIndex = 150
        Me.GroupControl08.Text = "Room 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "L1"
        Me.Label8.Visible = False
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl61.Appearance.Options.UseBackColor = True
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl61.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl61.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearanceHovered.Options.UseFont = True
        Me.LabelControl61.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl61.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearancePressed.Options.UseFont = True
        Me.LabelControl61.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl61.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl61.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl61.TabIndex = 17
        Me.LabelControl61.Text = "Alarm"
        Me.LabelControl61.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is" &
    " OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is " &
    "red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl61.UseMnemonic = False
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl62.Appearance.Options.UseBackColor = True
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseForeColor = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl62.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl62.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearanceHovered.Options.UseFont = True
        Me.LabelControl62.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl62.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearancePressed.Options.UseFont = True
        Me.LabelControl62.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl62.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl62.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl62.TabIndex = 16
        Me.LabelControl62.Text = "PID 0 %"
        Me.LabelControl62.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" &
    "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl62.UseMnemonic = False
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl63.Appearance.Options.UseBackColor = True
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseForeColor = True
        Me.LabelControl63.Appearance.Options.UseTextOptions = True
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl63.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl63.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearanceHovered.Options.UseFont = True
        Me.LabelControl63.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl63.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearancePressed.Options.UseFont = True
        Me.LabelControl63.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl63.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl63.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl63.TabIndex = 15
        Me.LabelControl63.Text = "Suction"
        Me.LabelControl63.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl63.UseMnemonic = False
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl64.Appearance.Options.UseBackColor = True
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseForeColor = True
        Me.LabelControl64.Appearance.Options.UseTextOptions = True
        Me.LabelControl64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl64.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl64.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearanceHovered.Options.UseFont = True
        Me.LabelControl64.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl64.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearancePressed.Options.UseFont = True
        Me.LabelControl64.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl64.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl64.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl64.TabIndex = 14
        Me.LabelControl64.Text = "Defrost"
        Me.LabelControl64.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl64.UseMnemonic = False
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl65.Appearance.Options.UseBackColor = True
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseForeColor = True
        Me.LabelControl65.Appearance.Options.UseTextOptions = True
        Me.LabelControl65.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl65.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl65.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearanceHovered.Options.UseFont = True
        Me.LabelControl65.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl65.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearancePressed.Options.UseFont = True
        Me.LabelControl65.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl65.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl65.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl65.TabIndex = 13
        Me.LabelControl65.Text = "Fan 0 %"
        Me.LabelControl65.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl65.UseMnemonic = False
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl66.Appearance.Options.UseBackColor = True
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseForeColor = True
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl66.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl66.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearanceHovered.Options.UseFont = True
        Me.LabelControl66.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl66.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearancePressed.Options.UseFont = True
        Me.LabelControl66.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl66.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl66.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl66.TabIndex = 12
        Me.LabelControl66.Text = "Liquid"
        Me.LabelControl66.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back co" &
    "lour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl66.UseMnemonic = False
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseBackColor = True
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl67.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl67.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearanceHovered.Options.UseFont = True
        Me.LabelControl67.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl67.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearancePressed.Options.UseFont = True
        Me.LabelControl67.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl67.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl67.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl67.TabIndex = 11
        Me.LabelControl67.Text = "Bank 1"
        Me.LabelControl67.UseMnemonic = False
        '
        'TextEdit50
        '
        Me.TextEdit50.EditValue = "????"
        Me.TextEdit50.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit50.Name = "TextEdit50"
        Me.TextEdit50.Properties.AllowFocused = False
        Me.TextEdit50.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit50.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit50.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit50.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit50.Properties.Appearance.Options.UseFont = True
    End Sub

End Class
