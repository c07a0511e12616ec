Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.LabelControl020.AppearancePressed.Options.UseFont = True
        Me.LabelControl020.Location = New System.Drawing.Point(200, 160)
        Me.LabelControl020.Name = "LabelControl020"
        Me.LabelControl020.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl020.TabIndex = 25
        Me.LabelControl020.Text = "1 - 10:00"
        Me.LabelControl019.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl019.Appearance.Options.UseFont = True
        Me.LabelControl019.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl019.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl019.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl019.AppearanceHovered.Options.UseFont = True
        Me.LabelControl019.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl019.AppearancePressed.Options.UseFont = True
        Me.LabelControl019.Location = New System.Drawing.Point(224, 144)
        Me.LabelControl019.Name = "LabelControl019"
        Me.LabelControl019.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl019.TabIndex = 24
        Me.LabelControl019.Text = "Defrost Times."
        Me.LabelControl018.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl018.Appearance.Options.UseFont = True
        Me.LabelControl018.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl018.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl018.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl018.AppearanceHovered.Options.UseFont = True
        Me.LabelControl018.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl018.AppearancePressed.Options.UseFont = True
        Me.LabelControl018.Location = New System.Drawing.Point(200, 120)
        Me.LabelControl018.Name = "LabelControl018"
        Me.LabelControl018.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl018.TabIndex = 23
        Me.LabelControl018.Text = "Auto Defrost :"
        Me.LabelControl017.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl017.Appearance.Options.UseFont = True
        Me.LabelControl017.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl017.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl017.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl017.AppearanceHovered.Options.UseFont = True
        Me.LabelControl017.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl017.AppearancePressed.Options.UseFont = True
        Me.LabelControl017.Location = New System.Drawing.Point(200, 104)
        Me.LabelControl017.Name = "LabelControl017"
        Me.LabelControl017.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl017.TabIndex = 22
        Me.LabelControl017.Text = "Load Shed Only :"
        Me.LabelControl016.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl016.Appearance.Options.UseFont = True
        Me.LabelControl016.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl016.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl016.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl016.AppearanceHovered.Options.UseFont = True
        Me.LabelControl016.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl016.AppearancePressed.Options.UseFont = True
        Me.LabelControl016.Location = New System.Drawing.Point(200, 88)
        Me.LabelControl016.Name = "LabelControl016"
        Me.LabelControl016.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl016.TabIndex = 21
        Me.LabelControl016.Text = "Long Term Store :"
        Me.LabelControl015.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl015.Appearance.Options.UseFont = True
        Me.LabelControl015.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl015.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl015.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl015.AppearanceHovered.Options.UseFont = True
        Me.LabelControl015.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl015.AppearancePressed.Options.UseFont = True
        Me.LabelControl015.Location = New System.Drawing.Point(200, 72)
        Me.LabelControl015.Name = "LabelControl015"
        Me.LabelControl015.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl015.TabIndex = 20
        Me.LabelControl015.Text = "Function :"
        Me.LabelControl014.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl014.Appearance.Options.UseFont = True
        Me.LabelControl014.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl014.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl014.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl014.AppearanceHovered.Options.UseFont = True
        Me.LabelControl014.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl014.AppearancePressed.Options.UseFont = True
        Me.LabelControl014.LineVisible = True
        Me.LabelControl014.Location = New System.Drawing.Point(200, 56)
        Me.LabelControl014.Name = "LabelControl014"
        Me.LabelControl014.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl014.TabIndex = 19
        Me.LabelControl014.Text = "Fans :"
        Me.LabelControl013.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl013.Appearance.Options.UseFont = True
        Me.LabelControl013.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl013.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl013.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl013.AppearanceHovered.Options.UseFont = True
        Me.LabelControl013.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl013.AppearancePressed.Options.UseFont = True
        Me.LabelControl013.Location = New System.Drawing.Point(8, 274)
        Me.LabelControl013.Name = "LabelControl013"
        Me.LabelControl013.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl013.TabIndex = 18
        Me.LabelControl013.Text = "Current Low Alm."
        Me.LabelControl012.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl012.Appearance.Options.UseFont = True
        Me.LabelControl012.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl012.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl012.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl012.AppearanceHovered.Options.UseFont = True
        Me.LabelControl012.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl012.AppearancePressed.Options.UseFont = True
        Me.LabelControl012.Location = New System.Drawing.Point(8, 250)
        Me.LabelControl012.Name = "LabelControl012"
        Me.LabelControl012.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl012.TabIndex = 17
        Me.LabelControl012.Text = "Current High Alm."
        Me.LabelControl007.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl007.Appearance.Options.UseFont = True
        Me.LabelControl007.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl007.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl007.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl007.AppearanceHovered.Options.UseFont = True
        Me.LabelControl007.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl007.AppearancePressed.Options.UseFont = True
        Me.LabelControl007.Location = New System.Drawing.Point(8, 202)
        Me.LabelControl007.Name = "LabelControl007"
        Me.LabelControl007.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl007.TabIndex = 12
        Me.LabelControl007.Text = "Fan Speed Offset."
        Me.LabelControl006.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl006.Appearance.Options.UseFont = True
        Me.LabelControl006.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl006.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl006.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl006.AppearanceHovered.Options.UseFont = True
        Me.LabelControl006.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl006.AppearancePressed.Options.UseFont = True
        Me.LabelControl006.Location = New System.Drawing.Point(8, 178)
        Me.LabelControl006.Name = "LabelControl006"
        Me.LabelControl006.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl006.TabIndex = 11
        Me.LabelControl006.Text = "Evap Split Temp."
        Me.LabelControl005.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl005.Appearance.Options.UseFont = True
        Me.LabelControl005.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl005.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl005.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl005.AppearanceHovered.Options.UseFont = True
        Me.LabelControl005.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl005.AppearancePressed.Options.UseFont = True
        Me.LabelControl005.Location = New System.Drawing.Point(8, 154)
        Me.LabelControl005.Name = "LabelControl005"
        Me.LabelControl005.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl005.TabIndex = 10
        Me.LabelControl005.Text = "Check Delay Sec."
        Me.LabelControl003.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl003.Appearance.Options.UseFont = True
        Me.LabelControl003.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl003.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl003.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl003.AppearanceHovered.Options.UseFont = True
        Me.LabelControl003.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl003.AppearancePressed.Options.UseFont = True
        Me.LabelControl003.Location = New System.Drawing.Point(8, 106)
        Me.LabelControl003.Name = "LabelControl003"
        Me.LabelControl003.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl003.TabIndex = 8
        Me.LabelControl003.Text = "Temp Differential."
        Me.LabelControl002.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl002.Appearance.Options.UseFont = True
        Me.LabelControl002.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl002.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl002.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl002.AppearanceHovered.Options.UseFont = True
        Me.LabelControl002.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl002.AppearancePressed.Options.UseFont = True
        Me.LabelControl002.Location = New System.Drawing.Point(32, 62)
        Me.LabelControl002.Name = "LabelControl002"
        Me.LabelControl002.Size = New System.Drawing.Size(127, 16)
        Me.LabelControl002.TabIndex = 7
        Me.LabelControl002.Text = "Channel Control Type."
        Me.LabelControl154.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.Appearance.Options.UseFont = True
        Me.LabelControl154.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl154.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.AppearanceHovered.Options.UseFont = True
        Me.LabelControl154.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.AppearancePressed.Options.UseFont = True
        Me.LabelControl154.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(4, 16)
        Me.LabelControl154.TabIndex = 6
        Me.LabelControl154.Text = " "
        Me.LabelControl001.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl001.Appearance.Options.UseFont = True
        Me.LabelControl001.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl001.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl001.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl001.AppearanceHovered.Options.UseFont = True
        Me.LabelControl001.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl001.AppearancePressed.Options.UseFont = True
        Me.LabelControl001.Location = New System.Drawing.Point(8, 42)
        Me.LabelControl001.Name = "LabelControl001"
        Me.LabelControl001.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl001.TabIndex = 1
        Me.LabelControl001.Text = "Current Set Point."
        Me.TextEdit001.EditValue = ""
        Me.TextEdit001.Location = New System.Drawing.Point(120, 40)
        Me.TextEdit001.Name = "TextEdit001"
        Me.TextEdit001.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit001.Properties.Appearance.Options.UseFont = True
        Me.TextEdit001.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit001.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit001.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit001.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit001.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit001.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit001.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit001.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit001.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit001.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit001.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit001.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit001.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit001.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit001.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit001.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit001.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit001.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit001.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit001.TabIndex = 0
        Me.LabelControl010.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl010.Appearance.Options.UseFont = True
        Me.LabelControl010.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl010.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl010.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl010.AppearanceHovered.Options.UseFont = True
        Me.LabelControl010.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl010.AppearancePressed.Options.UseFont = True
        Me.LabelControl010.Location = New System.Drawing.Point(8, 190)
        Me.LabelControl010.Name = "LabelControl010"
        Me.LabelControl010.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl010.TabIndex = 15
        Me.LabelControl010.Text = "PID Differential."
        Me.TextEdit011.Location = New System.Drawing.Point(120, 224)
        Me.TextEdit011.Name = "TextEdit011"
        Me.TextEdit011.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit011.Properties.Appearance.Options.UseFont = True
        Me.TextEdit011.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit011.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit011.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit011.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit011.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit011.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit011.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit011.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit011.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit011.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit011.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit011.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit011.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit011.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit011.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit011.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit011.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit011.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit011.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit011.TabIndex = 34
        Me.LabelControl011.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl011.Appearance.Options.UseFont = True
        Me.LabelControl011.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl011.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl011.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl011.AppearanceHovered.Options.UseFont = True
        Me.LabelControl011.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl011.AppearancePressed.Options.UseFont = True
        Me.LabelControl011.Location = New System.Drawing.Point(8, 226)
        Me.LabelControl011.Name = "LabelControl011"
        Me.LabelControl011.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl011.TabIndex = 16
        Me.LabelControl011.Text = "PID Low Finish."
        Me.LabelControl156.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.Appearance.Options.UseFont = True
        Me.LabelControl156.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl156.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.AppearanceHovered.Options.UseFont = True
        Me.LabelControl156.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.AppearancePressed.Options.UseFont = True
        Me.LabelControl156.LineVisible = True
        Me.LabelControl156.Location = New System.Drawing.Point(8, 130)
        Me.LabelControl156.Name = "LabelControl156"
        Me.LabelControl156.Size = New System.Drawing.Size(158, 16)
        Me.LabelControl156.TabIndex = 57
        Me.LabelControl156.Text = "Temp Set Point at BOTTOM"
        Me.LabelControl004.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl004.Appearance.Options.UseFont = True
        Me.LabelControl004.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl004.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl004.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl004.AppearanceHovered.Options.UseFont = True
        Me.LabelControl004.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl004.AppearancePressed.Options.UseFont = True
        Me.LabelControl004.Location = New System.Drawing.Point(8, 130)
        Me.LabelControl004.Name = "LabelControl004"
        Me.LabelControl004.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl004.TabIndex = 9
        Me.LabelControl004.Text = "Set Point Position."
        Me.TextEdit004.Location = New System.Drawing.Point(120, 128)
        Me.TextEdit004.Name = "TextEdit004"
        Me.TextEdit004.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit004.Properties.Appearance.Options.UseFont = True
        Me.TextEdit004.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit004.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit004.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit004.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit004.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit004.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit004.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit004.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit004.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit004.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit004.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit004.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit004.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit004.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit004.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit004.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit004.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit004.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit004.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit004.TabIndex = 28
        Me.LabelControl009.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl009.Appearance.Options.UseFont = True
        Me.LabelControl009.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl009.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl009.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl009.AppearanceHovered.Options.UseFont = True
        Me.LabelControl009.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl009.AppearancePressed.Options.UseFont = True
        Me.LabelControl009.Location = New System.Drawing.Point(8, 226)
        Me.LabelControl009.Name = "LabelControl009"
        Me.LabelControl009.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl009.TabIndex = 14
        Me.LabelControl009.Text = "Pulldown Temp."
        Me.datain.Location = New System.Drawing.Point(632, 568)
        Me.datain.Multiline = True
        Me.datain.Name = "datain"
        Me.datain.Size = New System.Drawing.Size(664, 104)
        Me.datain.TabIndex = 165
        Me.datain.Visible = False
        Me.StatusRoomGraphicA.Controls.Add(Me.XtraTabControl1)
        Me.StatusRoomGraphicA.Location = New System.Drawing.Point(0, 0)
        Me.StatusRoomGraphicA.Name = "StatusRoomGraphicA"
        Me.StatusRoomGraphicA.Size = New System.Drawing.Size(1357, 560)
        Me.StatusRoomGraphicA.TabIndex = 1
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 9)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1340, 542)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DiagramControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1334, 512)
        Me.XtraTabPage1.Text = "1 of 5 Room Panels"
        'DiagramControl1
        '
        Me.DiagramControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DiagramControl1.Location = New System.Drawing.Point(12, 9)
        Me.DiagramControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl1.Name = "DiagramControl1"
        Me.DiagramControl1.OptionsBehavior.SelectedStencils = New DevExpress.Diagram.Core.StencilCollection(New String() {"BasicShapes", "BasicFlowchartShapes"})
        Me.DiagramControl1.OptionsView.CanvasSizeMode = CType(0, DevExpress.Diagram.Core.CanvasSizeMode)
        Me.DiagramControl1.OptionsView.PageMargin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl1.OptionsView.PageSize = New System.Drawing.SizeF(1285.0!, 470.0!)
        Me.DiagramControl1.OptionsView.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.DiagramControl1.OptionsView.ScrollMargin = New System.Windows.Forms.Padding(1350, 550, 1350, 550)
        Me.DiagramControl1.OptionsView.ShowPageBreaks = False
        Me.DiagramControl1.OptionsView.ShowRulers = False
        Me.DiagramControl1.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl1.Size = New System.Drawing.Size(1310, 495)
        Me.DiagramControl1.TabIndex = 0
        Me.DiagramControl1.TabStop = False
        Me.DiagramControl1.Text = "DiagramControl1"
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.DiagramControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1334, 512)
        Me.XtraTabPage2.Text = "2 of 5 Room Panels"
        'DiagramControl2
        '
        Me.DiagramControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DiagramControl2.Location = New System.Drawing.Point(12, 9)
        Me.DiagramControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl2.Name = "DiagramControl2"
        Me.DiagramControl2.OptionsBehavior.SelectedStencils = New DevExpress.Diagram.Core.StencilCollection(New String() {"BasicShapes", "BasicFlowchartShapes"})
        Me.DiagramControl2.OptionsView.CanvasSizeMode = CType(0, DevExpress.Diagram.Core.CanvasSizeMode)
        Me.DiagramControl2.OptionsView.PageMargin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl2.OptionsView.PageSize = New System.Drawing.SizeF(1285.0!, 470.0!)
        Me.DiagramControl2.OptionsView.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.DiagramControl2.OptionsView.ScrollMargin = New System.Windows.Forms.Padding(1350, 550, 1350, 550)
        Me.DiagramControl2.OptionsView.ShowPageBreaks = False
        Me.DiagramControl2.OptionsView.ShowRulers = False
        Me.DiagramControl2.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl2.Size = New System.Drawing.Size(1310, 495)
        Me.DiagramControl2.TabIndex = 1
        Me.DiagramControl2.TabStop = False
        Me.DiagramControl2.Text = "DiagramControl2"
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DiagramControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1334, 512)
        Me.XtraTabPage3.Text = "3 of 5 Room Panels"
        'DiagramControl3
        '
        Me.DiagramControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DiagramControl3.Location = New System.Drawing.Point(12, 9)
        Me.DiagramControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl3.Name = "DiagramControl3"
        Me.DiagramControl3.OptionsBehavior.SelectedStencils = New DevExpress.Diagram.Core.StencilCollection(New String() {"BasicShapes", "BasicFlowchartShapes"})
        Me.DiagramControl3.OptionsView.CanvasSizeMode = CType(0, DevExpress.Diagram.Core.CanvasSizeMode)
        Me.DiagramControl3.OptionsView.PageMargin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl3.OptionsView.PageSize = New System.Drawing.SizeF(1285.0!, 470.0!)
        Me.DiagramControl3.OptionsView.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.DiagramControl3.OptionsView.ScrollMargin = New System.Windows.Forms.Padding(1350, 550, 1350, 550)
        Me.DiagramControl3.OptionsView.ShowPageBreaks = False
        Me.DiagramControl3.OptionsView.ShowRulers = False
        Me.DiagramControl3.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl3.Size = New System.Drawing.Size(1310, 495)
        Me.DiagramControl3.TabIndex = 1
        Me.DiagramControl3.TabStop = False
        Me.DiagramControl3.Text = "DiagramControl3"
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.DiagramControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1334, 512)
        Me.XtraTabPage4.Text = "4 of 5 Room Panels"
        'DiagramControl4
        '
        Me.DiagramControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DiagramControl4.Location = New System.Drawing.Point(12, 9)
        Me.DiagramControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl4.Name = "DiagramControl4"
        Me.DiagramControl4.OptionsBehavior.SelectedStencils = New DevExpress.Diagram.Core.StencilCollection(New String() {"BasicShapes", "BasicFlowchartShapes"})
        Me.DiagramControl4.OptionsView.CanvasSizeMode = CType(0, DevExpress.Diagram.Core.CanvasSizeMode)
        Me.DiagramControl4.OptionsView.PageMargin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl4.OptionsView.PageSize = New System.Drawing.SizeF(1285.0!, 470.0!)
        Me.DiagramControl4.OptionsView.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.DiagramControl4.OptionsView.ScrollMargin = New System.Windows.Forms.Padding(1350, 550, 1350, 550)
        Me.DiagramControl4.OptionsView.ShowPageBreaks = False
        Me.DiagramControl4.OptionsView.ShowRulers = False
        Me.DiagramControl4.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl4.Size = New System.Drawing.Size(1310, 495)
        Me.DiagramControl4.TabIndex = 1
        Me.DiagramControl4.TabStop = False
        Me.DiagramControl4.Text = "DiagramControl4"
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.DiagramControl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1334, 512)
        Me.XtraTabPage5.Text = "5 of 5 Room Panels"
        'DiagramControl5
        '
        Me.DiagramControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.DiagramControl5.Location = New System.Drawing.Point(12, 9)
        Me.DiagramControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl5.Name = "DiagramControl5"
        Me.DiagramControl5.OptionsBehavior.SelectedStencils = New DevExpress.Diagram.Core.StencilCollection(New String() {"BasicShapes", "BasicFlowchartShapes"})
        Me.DiagramControl5.OptionsView.CanvasSizeMode = CType(0, DevExpress.Diagram.Core.CanvasSizeMode)
        Me.DiagramControl5.OptionsView.PageMargin = New System.Windows.Forms.Padding(0)
        Me.DiagramControl5.OptionsView.PageSize = New System.Drawing.SizeF(1285.0!, 470.0!)
        Me.DiagramControl5.OptionsView.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.DiagramControl5.OptionsView.ScrollMargin = New System.Windows.Forms.Padding(1350, 550, 1350, 550)
        Me.DiagramControl5.OptionsView.ShowPageBreaks = False
        Me.DiagramControl5.OptionsView.ShowRulers = False
        Me.DiagramControl5.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl5.Size = New System.Drawing.Size(1310, 495)
        Me.DiagramControl5.TabIndex = 1
        Me.DiagramControl5.TabStop = False
        Me.DiagramControl5.Text = "DiagramControl5"
        Me.Status_Stopped.Interval = 200000
        Me.SimpleButton2.Location = New System.Drawing.Point(400, 584)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(192, 24)
        Me.SimpleButton2.TabIndex = 166
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Visible = False
        Me.TextEdit102.Location = New System.Drawing.Point(256, 560)
        Me.TextEdit102.Name = "TextEdit102"
        Me.TextEdit102.Size = New System.Drawing.Size(112, 20)
        Me.TextEdit102.TabIndex = 167
        '
        'FrmStatusRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 923)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextEdit102)
        Me.Controls.Add(Me.PopupStatusRoom)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.datain)
        Me.Controls.Add(Me.StatusRoomStandardA)
        Me.Controls.Add(Me.StatusRoomGraphicA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmStatusRA"
        Me.Text = "Room Status Engirneering"
        CType(Me.StatusRoomStandardA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusRoomStandardA.ResumeLayout(False)
        Me.StatusRoomStandardA.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        Me.GroupControl20.PerformLayout()
        CType(Me.TextEdit98.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit99.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
