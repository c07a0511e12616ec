Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.LabelControl155.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.AppearanceHovered.Options.UseFont = True
        Me.LabelControl155.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.AppearancePressed.Options.UseFont = True
        Me.LabelControl155.LineVisible = True
        Me.LabelControl155.Location = New System.Drawing.Point(200, 40)
        Me.LabelControl155.Name = "LabelControl155"
        Me.LabelControl155.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl155.TabIndex = 49
        Me.LabelControl155.Text = "Control :"
        '
        'LabelControl153
        '
        Me.LabelControl153.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.Appearance.Options.UseFont = True
        Me.LabelControl153.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl153.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.AppearanceHovered.Options.UseFont = True
        Me.LabelControl153.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.AppearancePressed.Options.UseFont = True
        Me.LabelControl153.Location = New System.Drawing.Point(200, 266)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl153.TabIndex = 48
        Me.LabelControl153.Text = "Fans Split."
        '
        'LabelControl152
        '
        Me.LabelControl152.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.Appearance.Options.UseFont = True
        Me.LabelControl152.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl152.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.AppearanceHovered.Options.UseFont = True
        Me.LabelControl152.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.AppearancePressed.Options.UseFont = True
        Me.LabelControl152.Location = New System.Drawing.Point(200, 242)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl152.TabIndex = 47
        Me.LabelControl152.Text = "Evap Split."
        '
        'LabelControl027
        '
        Me.LabelControl027.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl027.Appearance.Options.UseFont = True
        Me.LabelControl027.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl027.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl027.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl027.AppearanceHovered.Options.UseFont = True
        Me.LabelControl027.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl027.AppearancePressed.Options.UseFont = True
        Me.LabelControl027.Location = New System.Drawing.Point(280, 208)
        Me.LabelControl027.Name = "LabelControl027"
        Me.LabelControl027.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl027.TabIndex = 46
        Me.LabelControl027.Text = "8 - 10:00"
        '
        'LabelControl026
        '
        Me.LabelControl026.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl026.Appearance.Options.UseFont = True
        Me.LabelControl026.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl026.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl026.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl026.AppearanceHovered.Options.UseFont = True
        Me.LabelControl026.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl026.AppearancePressed.Options.UseFont = True
        Me.LabelControl026.Location = New System.Drawing.Point(200, 208)
        Me.LabelControl026.Name = "LabelControl026"
        Me.LabelControl026.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl026.TabIndex = 45
        Me.LabelControl026.Text = "7 - 10:00"
        '
        'LabelControl025
        '
        Me.LabelControl025.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl025.Appearance.Options.UseFont = True
        Me.LabelControl025.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl025.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl025.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl025.AppearanceHovered.Options.UseFont = True
        Me.LabelControl025.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl025.AppearancePressed.Options.UseFont = True
        Me.LabelControl025.Location = New System.Drawing.Point(280, 192)
        Me.LabelControl025.Name = "LabelControl025"
        Me.LabelControl025.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl025.TabIndex = 44
        Me.LabelControl025.Text = "6 - 10:00"
        '
        'LabelControl024
        '
        Me.LabelControl024.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl024.Appearance.Options.UseFont = True
        Me.LabelControl024.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl024.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl024.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl024.AppearanceHovered.Options.UseFont = True
        Me.LabelControl024.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl024.AppearancePressed.Options.UseFont = True
        Me.LabelControl024.Location = New System.Drawing.Point(200, 192)
        Me.LabelControl024.Name = "LabelControl024"
        Me.LabelControl024.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl024.TabIndex = 43
        Me.LabelControl024.Text = "5 - 10:00"
        '
        'LabelControl023
        '
        Me.LabelControl023.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl023.Appearance.Options.UseFont = True
        Me.LabelControl023.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl023.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl023.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl023.AppearanceHovered.Options.UseFont = True
        Me.LabelControl023.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl023.AppearancePressed.Options.UseFont = True
        Me.LabelControl023.Location = New System.Drawing.Point(280, 176)
        Me.LabelControl023.Name = "LabelControl023"
        Me.LabelControl023.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl023.TabIndex = 42
        Me.LabelControl023.Text = "4 - 10:00"
        '
        'LabelControl022
        '
        Me.LabelControl022.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl022.Appearance.Options.UseFont = True
        Me.LabelControl022.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl022.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl022.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl022.AppearanceHovered.Options.UseFont = True
        Me.LabelControl022.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl022.AppearancePressed.Options.UseFont = True
        Me.LabelControl022.Location = New System.Drawing.Point(200, 176)
        Me.LabelControl022.Name = "LabelControl022"
        Me.LabelControl022.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl022.TabIndex = 41
        Me.LabelControl022.Text = "3 - 10:00"
        '
        'LabelControl021
        '
        Me.LabelControl021.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl021.Appearance.Options.UseFont = True
        Me.LabelControl021.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl021.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl021.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl021.AppearanceHovered.Options.UseFont = True
        Me.LabelControl021.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl021.AppearancePressed.Options.UseFont = True
        Me.LabelControl021.Location = New System.Drawing.Point(280, 160)
        Me.LabelControl021.Name = "LabelControl021"
        Me.LabelControl021.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl021.TabIndex = 40
        Me.LabelControl021.Text = "2 - 10:00"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.AppearanceHovered.Options.UseFont = True
        Me.LabelControl1.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.AppearancePressed.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(128, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(128, 18)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Current Set Point."
        '
        'TextEdit015
        '
        Me.TextEdit015.Location = New System.Drawing.Point(272, 240)
        Me.TextEdit015.Name = "TextEdit015"
        Me.TextEdit015.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit015.Properties.Appearance.Options.UseFont = True
        Me.TextEdit015.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit015.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit015.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit015.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit015.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit015.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit015.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit015.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit015.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit015.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit015.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit015.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit015.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit015.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit015.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit015.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit015.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit015.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit015.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit015.TabIndex = 38
        '
        'TextEdit014
        '
        Me.TextEdit014.Location = New System.Drawing.Point(272, 264)
        Me.TextEdit014.Name = "TextEdit014"
        Me.TextEdit014.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit014.Properties.Appearance.Options.UseFont = True
        Me.TextEdit014.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit014.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit014.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit014.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit014.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit014.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit014.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit014.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit014.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit014.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit014.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit014.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit014.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit014.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit014.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit014.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit014.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit014.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit014.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit014.TabIndex = 37
        '
        'TextEdit013
        '
        Me.TextEdit013.Location = New System.Drawing.Point(120, 272)
        Me.TextEdit013.Name = "TextEdit013"
        Me.TextEdit013.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit013.Properties.Appearance.Options.UseFont = True
        Me.TextEdit013.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit013.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit013.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit013.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit013.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit013.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit013.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit013.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit013.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit013.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit013.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit013.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit013.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit013.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit013.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit013.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit013.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit013.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit013.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit013.TabIndex = 36
        '
        'TextEdit012
        '
        Me.TextEdit012.Location = New System.Drawing.Point(120, 248)
        Me.TextEdit012.Name = "TextEdit012"
        Me.TextEdit012.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit012.Properties.Appearance.Options.UseFont = True
        Me.TextEdit012.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit012.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit012.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit012.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit012.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit012.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit012.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit012.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit012.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit012.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit012.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit012.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit012.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit012.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit012.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit012.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit012.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit012.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit012.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit012.TabIndex = 35
        '
        'TextEdit010
        '
        Me.TextEdit010.Location = New System.Drawing.Point(120, 188)
        Me.TextEdit010.Name = "TextEdit010"
        Me.TextEdit010.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit010.Properties.Appearance.Options.UseFont = True
        Me.TextEdit010.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit010.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit010.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit010.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit010.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit010.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit010.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit010.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit010.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit010.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit010.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit010.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit010.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit010.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit010.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit010.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit010.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit010.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit010.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit010.TabIndex = 33
        '
        'TextEdit009
        '
        Me.TextEdit009.Location = New System.Drawing.Point(120, 224)
        Me.TextEdit009.Name = "TextEdit009"
        Me.TextEdit009.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit009.Properties.Appearance.Options.UseFont = True
        Me.TextEdit009.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit009.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit009.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit009.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit009.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit009.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit009.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit009.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit009.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit009.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit009.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit009.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit009.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit009.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit009.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit009.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit009.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit009.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit009.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit009.TabIndex = 32
        '
        'TextEdit008
        '
        Me.TextEdit008.Location = New System.Drawing.Point(120, 200)
        Me.TextEdit008.Name = "TextEdit008"
        Me.TextEdit008.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit008.Properties.Appearance.Options.UseFont = True
        Me.TextEdit008.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit008.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit008.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit008.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit008.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit008.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit008.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit008.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit008.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit008.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit008.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit008.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit008.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit008.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit008.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit008.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit008.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit008.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit008.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit008.TabIndex = 31
        '
        'TextEdit007
        '
        Me.TextEdit007.Location = New System.Drawing.Point(120, 176)
        Me.TextEdit007.Name = "TextEdit007"
        Me.TextEdit007.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit007.Properties.Appearance.Options.UseFont = True
        Me.TextEdit007.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit007.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit007.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit007.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit007.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit007.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit007.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit007.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit007.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit007.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit007.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit007.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit007.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit007.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit007.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit007.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit007.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit007.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit007.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit007.TabIndex = 30
        '
        'TextEdit006
        '
        Me.TextEdit006.Location = New System.Drawing.Point(120, 152)
        Me.TextEdit006.Name = "TextEdit006"
        Me.TextEdit006.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit006.Properties.Appearance.Options.UseFont = True
        Me.TextEdit006.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit006.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit006.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit006.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit006.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit006.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit006.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit006.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit006.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit006.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit006.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit006.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit006.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit006.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit006.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit006.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit006.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit006.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit006.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit006.TabIndex = 29
        '
        'TextEdit003
        '
        Me.TextEdit003.Location = New System.Drawing.Point(120, 104)
        Me.TextEdit003.Name = "TextEdit003"
        Me.TextEdit003.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit003.Properties.Appearance.Options.UseFont = True
        Me.TextEdit003.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit003.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit003.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit003.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit003.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit003.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit003.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit003.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit003.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit003.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit003.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit003.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit003.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit003.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit003.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit003.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit003.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit003.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit003.Size = New System.Drawing.Size(56, 20)
        Me.TextEdit003.TabIndex = 27
        '
        'TextEdit002
        '
        Me.TextEdit002.Location = New System.Drawing.Point(16, 80)
        Me.TextEdit002.Name = "TextEdit002"
        Me.TextEdit002.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit002.Properties.Appearance.Options.UseFont = True
        Me.TextEdit002.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit002.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit002.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit002.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit002.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit002.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit002.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit002.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit002.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit002.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit002.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit002.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit002.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit002.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit002.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit002.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit002.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit002.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit002.Size = New System.Drawing.Size(160, 20)
        Me.TextEdit002.TabIndex = 26
        '
        'LabelControl020
        '
        Me.LabelControl020.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl020.Appearance.Options.UseFont = True
        Me.LabelControl020.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl020.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl020.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl020.AppearanceHovered.Options.UseFont = True
        Me.LabelControl020.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
