Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        CType(Me.LabelControl19.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl19.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl19.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl19.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl19.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl19.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl19.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl19.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl19.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl19.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl19.TabIndex = 17
        Me.LabelControl19.Text = "Alarm"
        Me.LabelControl19.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl19.UseMnemonic = False
        '
        'LabelControl20
        '
        CType(Me.LabelControl20.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl20.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl20.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl20.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl20.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl20.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl20.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl20.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl20.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl20.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl20.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl20.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl20.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl20.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl20.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl20.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl20.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl20.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl20.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl20.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl20.TabIndex = 16
        Me.LabelControl20.Text = "PID 0 %"
        Me.LabelControl20.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl20.UseMnemonic = False
        '
        'LabelControl21
        '
        CType(Me.LabelControl21.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl21.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl21.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl21.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl21.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl21.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl21.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl21.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl21.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl21.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl21.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl21.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl21.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl21.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl21.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl21.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl21.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl21.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl21.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl21.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl21.TabIndex = 15
        Me.LabelControl21.Text = "Suction"
        Me.LabelControl21.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl21.UseMnemonic = False
        '
        'LabelControl22
        '
        CType(Me.LabelControl22.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl22.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl22.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl22.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl22.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl22.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl22.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl22.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl22.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl22.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl22.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl22.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl22.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl22.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl22.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl22.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl22.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl22.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl22.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl22.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl22.TabIndex = 14
        Me.LabelControl22.Text = "Defrost"
        Me.LabelControl22.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl22.UseMnemonic = False
        '
        'LabelControl23
        '
        CType(Me.LabelControl23.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl23.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl23.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl23.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl23.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl23.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl23.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl23.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl23.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl23.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl23.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl23.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl23.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl23.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl23.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl23.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl23.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl23.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl23.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl23.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl23.TabIndex = 13
        Me.LabelControl23.Text = "Fan 0 %"
        Me.LabelControl23.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl23.UseMnemonic = False
        '
        'LabelControl24
        '
        CType(Me.LabelControl24.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl24.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl24.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl24.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl24.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl24.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl24.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl24.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl24.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl24.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl24.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl24.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl24.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl24.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl24.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl24.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl24.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl24.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl24.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl24.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl24.TabIndex = 12
        Me.LabelControl24.Text = "Liquid"
        Me.LabelControl24.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl24.UseMnemonic = False
        '
        'LabelControl25
        '
        CType(Me.LabelControl25.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.Transparent
        CType(Me.LabelControl25.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl25.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl25.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl25.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl25.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl25.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl25.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl25.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl25.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl25.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl25.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl25.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl25.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl25.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl25.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl25.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl25.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl25.TabIndex = 11
        Me.LabelControl25.Text = "Bank 1"
        Me.LabelControl25.UseMnemonic = False
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "????"
        Me.TextEdit26.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.AllowFocused = False
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit26.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit26.Properties.ReadOnly = True
        Me.TextEdit26.Properties.UseReadOnlyAppearance = False
        Me.TextEdit26.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit26.TabIndex = 3
        Me.TextEdit26.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "????"
        Me.TextEdit27.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.AllowFocused = False
        Me.TextEdit27.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit27.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit27.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit27.Properties.ReadOnly = True
        Me.TextEdit27.Properties.UseReadOnlyAppearance = False
        Me.TextEdit27.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit27.TabIndex = 2
        Me.TextEdit27.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "????"
        Me.TextEdit28.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.AllowFocused = False
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit28.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit28.Properties.ReadOnly = True
        Me.TextEdit28.Properties.UseReadOnlyAppearance = False
        Me.TextEdit28.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit28.TabIndex = 1
        Me.TextEdit28.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit29
        '
        Me.TextEdit29.EditValue = "????"
        Me.TextEdit29.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.AllowFocused = False
        Me.TextEdit29.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit29.Properties.Appearance.Options.UseFont = True
        Me.TextEdit29.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit29.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit29.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit29.Properties.ReadOnly = True
        Me.TextEdit29.Properties.UseReadOnlyAppearance = False
        Me.TextEdit29.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit29.TabIndex = 0
        Me.TextEdit29.ToolTip = "The Control Temperature."
        '
        'GroupControl01
        '
        Me.GroupControl01.Appearance.Options.UseTextOptions = True
        Me.GroupControl01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl01.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl01.AppearanceCaption.Options.UseFont = True
        Me.GroupControl01.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl01.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl01.Controls.Add(Me.Label1)
        Me.GroupControl01.Controls.Add(Me.LabelControl18)
        Me.GroupControl01.Controls.Add(Me.LabelControl17)
        Me.GroupControl01.Controls.Add(Me.LabelControl16)
        Me.GroupControl01.Controls.Add(Me.LabelControl15)
        Me.GroupControl01.Controls.Add(Me.LabelControl14)
        Me.GroupControl01.Controls.Add(Me.LabelControl13)
        Me.GroupControl01.Controls.Add(Me.LabelControl12)
        Me.GroupControl01.Controls.Add(Me.TextEdit25)
        Me.GroupControl01.Controls.Add(Me.TextEdit24)
        Me.GroupControl01.Controls.Add(Me.TextEdit23)
        Me.GroupControl01.Controls.Add(Me.TextEdit22)
        Me.GroupControl01.Location = New System.Drawing.Point(360, 16)
        Me.GroupControl01.Name = "GroupControl01"
        Me.GroupControl01.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl01.TabIndex = 149
        Me.GroupControl01.Text = "Room 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "L1"
        Me.Label1.Visible = False
        '
        'LabelControl18
        '
        CType(Me.LabelControl18.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl18.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl18.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl18.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl18.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl18.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl18.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl18.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl18.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl18.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl18.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl18.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl18.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl18.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl18.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl18.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl18.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl18.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl18.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl18.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl18.TabIndex = 17
        Me.LabelControl18.Text = "Alarm"
        Me.LabelControl18.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl18.UseMnemonic = False
        '
        'LabelControl17
        '
        CType(Me.LabelControl17.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl17.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl17.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl17.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl17.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl17.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl17.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl17.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl17.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl17.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl17.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl17.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl17.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl17.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl17.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl17.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl17.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl17.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl17.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl17.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl17.TabIndex = 16
        Me.LabelControl17.Text = "PID 0 %"
        Me.LabelControl17.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl17.UseMnemonic = False
        '
        'LabelControl16
        '
        CType(Me.LabelControl16.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl16.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl16.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl16.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl16.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl16.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl16.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl16.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl16.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl16.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl16.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl16.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl16.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl16.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl16.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl16.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl16.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl16.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl16.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl16.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "Suction"
        Me.LabelControl16.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl16.UseMnemonic = False
        '
        'LabelControl15
        '
        CType(Me.LabelControl15.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl15.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl15.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl15.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl15.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl15.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl15.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl15.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl15.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl15.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl15.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl15.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl15.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl15.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl15.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl15.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl15.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl15.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl15.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl15.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl15.TabIndex = 14
        Me.LabelControl15.Text = "Defrost"
        Me.LabelControl15.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl15.UseMnemonic = False
        '
        'LabelControl14
        '
        CType(Me.LabelControl14.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl14.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl14.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl14.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl14.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl14.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl14.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl14.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl14.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl14.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl14.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl14.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl14.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl14.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl14.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl14.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl14.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl14.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl14.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl14.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "Fan 0 %"
        Me.LabelControl14.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl14.UseMnemonic = False
        '
        'LabelControl13
        '
        CType(Me.LabelControl13.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl13.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl13.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl13.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl13.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl13.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl13.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl13.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl13.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl13.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl13.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl13.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl13.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl13.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl13.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl13.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl13.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl13.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl13.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl13.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Liquid"
        Me.LabelControl13.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "is OFF (back colour is white) or" &
            Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10)
        Me.LabelControl13.UseMnemonic = False
        '
        'LabelControl12
        '
        CType(Me.LabelControl12.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.Transparent
        CType(Me.LabelControl12.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl12.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl12.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl12.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl12.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl12.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl12.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl12.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl12.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl12.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl12.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl12.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl12.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl12.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl12.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl12.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl12.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl12.TabIndex = 11
        Me.LabelControl12.Text = "Bank 1"
        Me.LabelControl12.UseMnemonic = False
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "????"
        Me.TextEdit25.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.AllowFocused = False
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit25.Properties.ReadOnly = True
        Me.TextEdit25.Properties.UseReadOnlyAppearance = False
        Me.TextEdit25.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit25.TabIndex = 3
        Me.TextEdit25.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "????"
        Me.TextEdit24.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.AllowFocused = False
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit24.Properties.ReadOnly = True
        Me.TextEdit24.Properties.UseReadOnlyAppearance = False
        Me.TextEdit24.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit24.TabIndex = 2
        Me.TextEdit24.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "????"
        Me.TextEdit23.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.AllowFocused = False
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
    End Sub

End Class
