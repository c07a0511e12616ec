Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit23.Properties.ReadOnly = True
        Me.TextEdit23.Properties.UseReadOnlyAppearance = False
        Me.TextEdit23.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit23.TabIndex = 1
        Me.TextEdit23.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "????"
        Me.TextEdit22.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.AllowFocused = False
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit22.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit22.Properties.ReadOnly = True
        Me.TextEdit22.Properties.UseReadOnlyAppearance = False
        Me.TextEdit22.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit22.TabIndex = 0
        Me.TextEdit22.ToolTip = "The Control Temperature."
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "????"
        Me.TextEdit21.Location = New System.Drawing.Point(104, 528)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit21.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseFont = True
        Me.TextEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit21.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit21.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit21.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit21.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AutoHeight = False
        Me.TextEdit21.Properties.ReadOnly = True
        Me.TextEdit21.Properties.UseReadOnlyAppearance = False
        Me.TextEdit21.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit21.TabIndex = 148
        Me.TextEdit21.ToolTip = "Indicates the level of the liquid drum if fitted."
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "????"
        Me.TextEdit16.Location = New System.Drawing.Point(104, 504)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit16.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit16.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AutoHeight = False
        Me.TextEdit16.Properties.ReadOnly = True
        Me.TextEdit16.Properties.UseReadOnlyAppearance = False
        Me.TextEdit16.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit16.TabIndex = 147
        Me.TextEdit16.ToolTip = "Liquid Pump Pressure/The Liquid Pump pressure pressure of this bank."
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "????"
        Me.TextEdit17.Location = New System.Drawing.Point(152, 504)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit17.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit17.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AutoHeight = False
        Me.TextEdit17.Properties.ReadOnly = True
        Me.TextEdit17.Properties.UseReadOnlyAppearance = False
        Me.TextEdit17.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit17.TabIndex = 146
        Me.TextEdit17.ToolTip = "Liquid Pump Pressure/The Liquid Pump pressure pressure of this bank."
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "????"
        Me.TextEdit18.Location = New System.Drawing.Point(200, 504)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit18.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit18.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AutoHeight = False
        Me.TextEdit18.Properties.ReadOnly = True
        Me.TextEdit18.Properties.UseReadOnlyAppearance = False
        Me.TextEdit18.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit18.TabIndex = 145
        Me.TextEdit18.ToolTip = "Liquid Pump Pressure/The Liquid Pump pressure pressure of this bank."
        '
        'TextEdit19
        '
        Me.TextEdit19.EditValue = "????"
        Me.TextEdit19.Location = New System.Drawing.Point(248, 504)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit19.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit19.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit19.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit19.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit19.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AutoHeight = False
        Me.TextEdit19.Properties.ReadOnly = True
        Me.TextEdit19.Properties.UseReadOnlyAppearance = False
        Me.TextEdit19.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit19.TabIndex = 144
        Me.TextEdit19.ToolTip = "Liquid Pump Pressure/The Liquid Pump pressure pressure of this bank."
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "????"
        Me.TextEdit20.Location = New System.Drawing.Point(296, 504)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit20.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit20.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit20.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AutoHeight = False
        Me.TextEdit20.Properties.ReadOnly = True
        Me.TextEdit20.Properties.UseReadOnlyAppearance = False
        Me.TextEdit20.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit20.TabIndex = 143
        Me.TextEdit20.ToolTip = "Liquid Pump Pressure/The Liquid Pump pressure pressure of this bank."
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "????"
        Me.TextEdit11.Location = New System.Drawing.Point(104, 480)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit11.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit11.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AutoHeight = False
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Properties.UseReadOnlyAppearance = False
        Me.TextEdit11.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit11.TabIndex = 142
        Me.TextEdit11.ToolTip = "The discharge pressure of this bank for commpreesors."
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "????"
        Me.TextEdit12.Location = New System.Drawing.Point(152, 480)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit12.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit12.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AutoHeight = False
        Me.TextEdit12.Properties.ReadOnly = True
        Me.TextEdit12.Properties.UseReadOnlyAppearance = False
        Me.TextEdit12.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit12.TabIndex = 141
        Me.TextEdit12.ToolTip = "The discharge pressure of this bank for commpreesors."
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "????"
        Me.TextEdit13.Location = New System.Drawing.Point(200, 480)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit13.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit13.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AutoHeight = False
        Me.TextEdit13.Properties.ReadOnly = True
        Me.TextEdit13.Properties.UseReadOnlyAppearance = False
        Me.TextEdit13.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit13.TabIndex = 140
        Me.TextEdit13.ToolTip = "The discharge pressure of this bank for commpreesors."
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "????"
        Me.TextEdit14.Location = New System.Drawing.Point(248, 480)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit14.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit14.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AutoHeight = False
        Me.TextEdit14.Properties.ReadOnly = True
        Me.TextEdit14.Properties.UseReadOnlyAppearance = False
        Me.TextEdit14.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit14.TabIndex = 139
        Me.TextEdit14.ToolTip = "The discharge pressure of this bank for commpreesors."
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "????"
        Me.TextEdit15.Location = New System.Drawing.Point(296, 480)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit15.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit15.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AutoHeight = False
        Me.TextEdit15.Properties.ReadOnly = True
        Me.TextEdit15.Properties.UseReadOnlyAppearance = False
        Me.TextEdit15.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit15.TabIndex = 138
        Me.TextEdit15.ToolTip = "The discharge pressure of this bank for commpreesors."
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "????"
        Me.TextEdit6.Location = New System.Drawing.Point(104, 456)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AutoHeight = False
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Properties.UseReadOnlyAppearance = False
        Me.TextEdit6.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit6.TabIndex = 137
        Me.TextEdit6.ToolTip = "The suction pressure of this bank for commpreesor control if controlled on sucti" &
    "on pressure."
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "????"
        Me.TextEdit7.Location = New System.Drawing.Point(152, 456)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AutoHeight = False
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Properties.UseReadOnlyAppearance = False
        Me.TextEdit7.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit7.TabIndex = 136
        Me.TextEdit7.ToolTip = "The suction pressure of this bank for commpreesor control if controlled on sucti" &
    "on pressure."
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "????"
        Me.TextEdit8.Location = New System.Drawing.Point(200, 456)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit8.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AutoHeight = False
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Properties.UseReadOnlyAppearance = False
        Me.TextEdit8.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit8.TabIndex = 135
        Me.TextEdit8.ToolTip = "The suction pressure of this bank for commpreesor control if controlled on sucti" &
    "on pressure."
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "????"
        Me.TextEdit9.Location = New System.Drawing.Point(248, 456)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit9.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AutoHeight = False
        Me.TextEdit9.Properties.ReadOnly = True
        Me.TextEdit9.Properties.UseReadOnlyAppearance = False
        Me.TextEdit9.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit9.TabIndex = 134
        Me.TextEdit9.ToolTip = "The suction pressure of this bank for commpreesor control if controlled on sucti" &
    "on pressure."
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "????"
        Me.TextEdit10.Location = New System.Drawing.Point(296, 456)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit10.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AutoHeight = False
        Me.TextEdit10.Properties.ReadOnly = True
        Me.TextEdit10.Properties.UseReadOnlyAppearance = False
        Me.TextEdit10.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit10.TabIndex = 133
        Me.TextEdit10.ToolTip = "The suction pressure of this bank for commpreesor control if controlled on sucti" &
    "on pressure."
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "????"
        Me.TextEdit5.Location = New System.Drawing.Point(296, 432)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
