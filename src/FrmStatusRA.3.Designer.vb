Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.LabelControl131.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl131.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl131.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl131.Appearance.Options.UseBackColor = True
        Me.LabelControl131.Appearance.Options.UseFont = True
        Me.LabelControl131.Appearance.Options.UseForeColor = True
        Me.LabelControl131.Appearance.Options.UseTextOptions = True
        Me.LabelControl131.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl131.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl131.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl131.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl131.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl131.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl131.AppearanceHovered.Options.UseFont = True
        Me.LabelControl131.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl131.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl131.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl131.AppearancePressed.Options.UseFont = True
        Me.LabelControl131.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl131.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl131.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl131.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl131.Name = "LabelControl131"
        Me.LabelControl131.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl131.TabIndex = 17
        Me.LabelControl131.Text = "Alarm"
        Me.LabelControl131.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colo" & _
        "ur is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl131.UseMnemonic = False
        '
        'LabelControl132
        '
        Me.LabelControl132.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl132.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl132.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl132.Appearance.Options.UseBackColor = True
        Me.LabelControl132.Appearance.Options.UseFont = True
        Me.LabelControl132.Appearance.Options.UseForeColor = True
        Me.LabelControl132.Appearance.Options.UseTextOptions = True
        Me.LabelControl132.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl132.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl132.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl132.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl132.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl132.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl132.AppearanceHovered.Options.UseFont = True
        Me.LabelControl132.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl132.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl132.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl132.AppearancePressed.Options.UseFont = True
        Me.LabelControl132.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl132.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl132.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl132.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl132.Name = "LabelControl132"
        Me.LabelControl132.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl132.TabIndex = 16
        Me.LabelControl132.Text = "PID 0 %"
        Me.LabelControl132.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colou" & _
        "r is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl132.UseMnemonic = False
        '
        'LabelControl133
        '
        Me.LabelControl133.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl133.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl133.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl133.Appearance.Options.UseBackColor = True
        Me.LabelControl133.Appearance.Options.UseFont = True
        Me.LabelControl133.Appearance.Options.UseForeColor = True
        Me.LabelControl133.Appearance.Options.UseTextOptions = True
        Me.LabelControl133.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl133.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl133.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl133.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl133.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl133.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl133.AppearanceHovered.Options.UseFont = True
        Me.LabelControl133.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl133.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl133.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl133.AppearancePressed.Options.UseFont = True
        Me.LabelControl133.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl133.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl133.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl133.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl133.TabIndex = 15
        Me.LabelControl133.Text = "Suction"
        Me.LabelControl133.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl133.UseMnemonic = False
        '
        'LabelControl134
        '
        Me.LabelControl134.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl134.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl134.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl134.Appearance.Options.UseBackColor = True
        Me.LabelControl134.Appearance.Options.UseFont = True
        Me.LabelControl134.Appearance.Options.UseForeColor = True
        Me.LabelControl134.Appearance.Options.UseTextOptions = True
        Me.LabelControl134.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl134.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl134.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl134.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl134.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl134.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl134.AppearanceHovered.Options.UseFont = True
        Me.LabelControl134.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl134.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl134.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl134.AppearancePressed.Options.UseFont = True
        Me.LabelControl134.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl134.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl134.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl134.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl134.TabIndex = 14
        Me.LabelControl134.Text = "Defrost"
        Me.LabelControl134.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl134.UseMnemonic = False
        '
        'LabelControl135
        '
        Me.LabelControl135.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl135.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl135.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl135.Appearance.Options.UseBackColor = True
        Me.LabelControl135.Appearance.Options.UseFont = True
        Me.LabelControl135.Appearance.Options.UseForeColor = True
        Me.LabelControl135.Appearance.Options.UseTextOptions = True
        Me.LabelControl135.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl135.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl135.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl135.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl135.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl135.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl135.AppearanceHovered.Options.UseFont = True
        Me.LabelControl135.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl135.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl135.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl135.AppearancePressed.Options.UseFont = True
        Me.LabelControl135.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl135.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl135.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl135.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl135.TabIndex = 13
        Me.LabelControl135.Text = "Fan 0 %"
        Me.LabelControl135.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON" & _
        " Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl135.UseMnemonic = False
        '
        'LabelControl136
        '
        Me.LabelControl136.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl136.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl136.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl136.Appearance.Options.UseBackColor = True
        Me.LabelControl136.Appearance.Options.UseFont = True
        Me.LabelControl136.Appearance.Options.UseForeColor = True
        Me.LabelControl136.Appearance.Options.UseTextOptions = True
        Me.LabelControl136.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl136.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl136.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl136.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl136.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl136.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl136.AppearanceHovered.Options.UseFont = True
        Me.LabelControl136.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl136.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl136.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl136.AppearancePressed.Options.UseFont = True
        Me.LabelControl136.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl136.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl136.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl136.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl136.TabIndex = 12
        Me.LabelControl136.Text = "Liquid"
        Me.LabelControl136.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl136.UseMnemonic = False
        '
        'LabelControl137
        '
        Me.LabelControl137.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl137.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl137.Appearance.Options.UseBackColor = True
        Me.LabelControl137.Appearance.Options.UseFont = True
        Me.LabelControl137.Appearance.Options.UseTextOptions = True
        Me.LabelControl137.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl137.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl137.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl137.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl137.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl137.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl137.AppearanceHovered.Options.UseFont = True
        Me.LabelControl137.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl137.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl137.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl137.AppearancePressed.Options.UseFont = True
        Me.LabelControl137.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl137.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl137.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl137.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl137.TabIndex = 11
        Me.LabelControl137.Text = "Bank 1"
        Me.LabelControl137.UseMnemonic = False
        '
        'TextEdit90
        '
        Me.TextEdit90.EditValue = "????"
        Me.TextEdit90.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit90.Name = "TextEdit90"
        Me.TextEdit90.Properties.AllowFocused = False
        Me.TextEdit90.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit90.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit90.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit90.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit90.Properties.Appearance.Options.UseFont = True
        Me.TextEdit90.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit90.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit90.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit90.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit90.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit90.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit90.Properties.ReadOnly = True
        Me.TextEdit90.Properties.UseReadOnlyAppearance = False
        Me.TextEdit90.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit90.TabIndex = 3
        Me.TextEdit90.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit91
        '
        Me.TextEdit91.EditValue = "????"
        Me.TextEdit91.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit91.Name = "TextEdit91"
        Me.TextEdit91.Properties.AllowFocused = False
        Me.TextEdit91.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit91.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit91.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit91.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit91.Properties.Appearance.Options.UseFont = True
        Me.TextEdit91.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit91.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit91.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit91.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit91.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit91.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit91.Properties.ReadOnly = True
        Me.TextEdit91.Properties.UseReadOnlyAppearance = False
        Me.TextEdit91.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit91.TabIndex = 2
        Me.TextEdit91.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit92
        '
        Me.TextEdit92.EditValue = "????"
        Me.TextEdit92.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit92.Name = "TextEdit92"
        Me.TextEdit92.Properties.AllowFocused = False
        Me.TextEdit92.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit92.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit92.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit92.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit92.Properties.Appearance.Options.UseFont = True
        Me.TextEdit92.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit92.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit92.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit92.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit92.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit92.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit92.Properties.ReadOnly = True
        Me.TextEdit92.Properties.UseReadOnlyAppearance = False
        Me.TextEdit92.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit92.TabIndex = 1
        Me.TextEdit92.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit93
        '
        Me.TextEdit93.EditValue = "????"
        Me.TextEdit93.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit93.Name = "TextEdit93"
        Me.TextEdit93.Properties.AllowFocused = False
        Me.TextEdit93.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit93.Properties.Appearance.Options.UseFont = True
        Me.TextEdit93.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit93.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit93.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit93.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit93.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit93.Properties.ReadOnly = True
        Me.TextEdit93.Properties.UseReadOnlyAppearance = False
        Me.TextEdit93.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit93.TabIndex = 0
        Me.TextEdit93.ToolTip = "The Control Temperature."
        '
        'GroupControl17
        '
        Me.GroupControl17.Appearance.Options.UseTextOptions = True
        Me.GroupControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl17.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl17.Controls.Add(Me.Label17)
        Me.GroupControl17.Controls.Add(Me.LabelControl124)
        Me.GroupControl17.Controls.Add(Me.LabelControl125)
        Me.GroupControl17.Controls.Add(Me.LabelControl126)
        Me.GroupControl17.Controls.Add(Me.LabelControl127)
        Me.GroupControl17.Controls.Add(Me.LabelControl128)
        Me.GroupControl17.Controls.Add(Me.LabelControl129)
        Me.GroupControl17.Controls.Add(Me.LabelControl130)
        Me.GroupControl17.Controls.Add(Me.TextEdit86)
        Me.GroupControl17.Controls.Add(Me.TextEdit87)
        Me.GroupControl17.Controls.Add(Me.TextEdit88)
        Me.GroupControl17.Controls.Add(Me.TextEdit89)
        Me.GroupControl17.Location = New System.Drawing.Point(936, 288)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl17.TabIndex = 161
        Me.GroupControl17.Text = "Room 1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "L1"
        Me.Label17.Visible = False
        '
        'LabelControl124
        '
        Me.LabelControl124.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl124.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl124.Appearance.Options.UseBackColor = True
        Me.LabelControl124.Appearance.Options.UseFont = True
        Me.LabelControl124.Appearance.Options.UseForeColor = True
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
        Me.LabelControl124.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl124.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl124.TabIndex = 17
        Me.LabelControl124.Text = "Alarm"
        Me.LabelControl124.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colo" & _
        "ur is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl124.UseMnemonic = False
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl125.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl125.Appearance.Options.UseBackColor = True
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Appearance.Options.UseForeColor = True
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
        Me.LabelControl125.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl125.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl125.TabIndex = 16
        Me.LabelControl125.Text = "PID 0 %"
        Me.LabelControl125.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colou" & _
        "r is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl125.UseMnemonic = False
        '
        'LabelControl126
        '
        Me.LabelControl126.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl126.Appearance.Options.UseBackColor = True
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Appearance.Options.UseForeColor = True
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
        Me.LabelControl126.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl126.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl126.TabIndex = 15
        Me.LabelControl126.Text = "Suction"
        Me.LabelControl126.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl126.UseMnemonic = False
        '
        'LabelControl127
        '
        Me.LabelControl127.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl127.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl127.Appearance.Options.UseBackColor = True
        Me.LabelControl127.Appearance.Options.UseFont = True
        Me.LabelControl127.Appearance.Options.UseForeColor = True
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
        Me.LabelControl127.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl127.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl127.TabIndex = 14
        Me.LabelControl127.Text = "Defrost"
        Me.LabelControl127.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl127.UseMnemonic = False
        '
        'LabelControl128
        '
        Me.LabelControl128.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl128.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl128.Appearance.Options.UseBackColor = True
        Me.LabelControl128.Appearance.Options.UseFont = True
        Me.LabelControl128.Appearance.Options.UseForeColor = True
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
        Me.LabelControl128.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl128.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl128.TabIndex = 13
        Me.LabelControl128.Text = "Fan 0 %"
        Me.LabelControl128.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON" & _
        " Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl128.UseMnemonic = False
        '
        'LabelControl129
        '
        Me.LabelControl129.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl129.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl129.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl129.Appearance.Options.UseBackColor = True
        Me.LabelControl129.Appearance.Options.UseFont = True
        Me.LabelControl129.Appearance.Options.UseForeColor = True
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
        Me.LabelControl129.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl129.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl129.TabIndex = 12
        Me.LabelControl129.Text = "Liquid"
        Me.LabelControl129.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & _
        "N Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl129.UseMnemonic = False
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
        Me.LabelControl130.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl130.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl130.TabIndex = 11
        Me.LabelControl130.Text = "Bank 1"
        Me.LabelControl130.UseMnemonic = False
        '
        'TextEdit86
        '
        Me.TextEdit86.EditValue = "????"
        Me.TextEdit86.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit86.Name = "TextEdit86"
        Me.TextEdit86.Properties.AllowFocused = False
        Me.TextEdit86.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit86.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit86.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit86.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit86.Properties.Appearance.Options.UseFont = True
        Me.TextEdit86.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit86.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit86.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit86.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit86.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit86.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit86.Properties.ReadOnly = True
        Me.TextEdit86.Properties.UseReadOnlyAppearance = False
        Me.TextEdit86.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit86.TabIndex = 3
        Me.TextEdit86.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit87
        '
        Me.TextEdit87.EditValue = "????"
        Me.TextEdit87.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit87.Name = "TextEdit87"
        Me.TextEdit87.Properties.AllowFocused = False
        Me.TextEdit87.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit87.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit87.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit87.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit87.Properties.Appearance.Options.UseFont = True
        Me.TextEdit87.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit87.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit87.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit87.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit87.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
End Class
