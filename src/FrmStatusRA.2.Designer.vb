Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.LabelControl147.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl147.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl147.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl147.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl147.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl147.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl147.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl147.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl147.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl147.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl147.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl147.TabIndex = 15
        Me.LabelControl147.Text = "Suction"
        Me.LabelControl147.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl147.UseMnemonic = False
        '
        'LabelControl148
        '
        CType(Me.LabelControl148.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl148.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl148.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl148.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl148.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl148.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl148.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl148.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl148.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl148.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl148.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl148.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl148.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl148.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl148.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl148.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl148.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl148.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl148.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl148.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl148.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl148.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl148.TabIndex = 14
        Me.LabelControl148.Text = "Defrost"
        Me.LabelControl148.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl148.UseMnemonic = False
        '
        'LabelControl149
        '
        CType(Me.LabelControl149.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl149.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl149.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl149.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl149.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl149.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl149.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl149.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl149.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl149.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl149.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl149.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl149.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl149.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl149.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl149.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl149.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl149.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl149.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl149.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl149.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl149.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl149.Name = "LabelControl149"
        Me.LabelControl149.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl149.TabIndex = 13
        Me.LabelControl149.Text = "Fan 0 %"
        Me.LabelControl149.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl149.UseMnemonic = False
        '
        'LabelControl150
        '
        CType(Me.LabelControl150.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl150.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl150.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl150.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl150.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl150.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl150.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl150.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl150.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl150.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl150.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl150.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl150.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl150.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl150.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl150.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl150.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl150.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl150.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl150.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl150.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl150.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl150.Name = "LabelControl150"
        Me.LabelControl150.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl150.TabIndex = 12
        Me.LabelControl150.Text = "Liquid"
        Me.LabelControl150.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl150.UseMnemonic = False
        '
        'LabelControl151
        '
        CType(Me.LabelControl151.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.Transparent
        CType(Me.LabelControl151.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl151.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl151.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl151.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl151.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl151.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl151.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl151.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl151.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl151.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl151.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl151.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl151.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl151.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl151.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl151.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl151.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl151.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl151.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl151.TabIndex = 11
        Me.LabelControl151.Text = "Bank 1"
        Me.LabelControl151.UseMnemonic = False
        '
        'TextEdit98
        '
        Me.TextEdit98.EditValue = "????"
        Me.TextEdit98.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit98.Name = "TextEdit98"
        Me.TextEdit98.Properties.AllowFocused = False
        Me.TextEdit98.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit98.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit98.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit98.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit98.Properties.Appearance.Options.UseFont = True
        Me.TextEdit98.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit98.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit98.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit98.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit98.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit98.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit98.Properties.ReadOnly = True
        Me.TextEdit98.Properties.UseReadOnlyAppearance = False
        Me.TextEdit98.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit98.TabIndex = 3
        Me.TextEdit98.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit99
        '
        Me.TextEdit99.EditValue = "????"
        Me.TextEdit99.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit99.Name = "TextEdit99"
        Me.TextEdit99.Properties.AllowFocused = False
        Me.TextEdit99.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit99.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit99.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit99.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit99.Properties.Appearance.Options.UseFont = True
        Me.TextEdit99.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit99.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit99.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit99.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit99.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit99.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit99.Properties.ReadOnly = True
        Me.TextEdit99.Properties.UseReadOnlyAppearance = False
        Me.TextEdit99.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit99.TabIndex = 2
        Me.TextEdit99.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit100
        '
        Me.TextEdit100.EditValue = "????"
        Me.TextEdit100.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit100.Name = "TextEdit100"
        Me.TextEdit100.Properties.AllowFocused = False
        Me.TextEdit100.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit100.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit100.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit100.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit100.Properties.Appearance.Options.UseFont = True
        Me.TextEdit100.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit100.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit100.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit100.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit100.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit100.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit100.Properties.ReadOnly = True
        Me.TextEdit100.Properties.UseReadOnlyAppearance = False
        Me.TextEdit100.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit100.TabIndex = 1
        Me.TextEdit100.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit101
        '
        Me.TextEdit101.EditValue = "????"
        Me.TextEdit101.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit101.Name = "TextEdit101"
        Me.TextEdit101.Properties.AllowFocused = False
        Me.TextEdit101.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit101.Properties.Appearance.Options.UseFont = True
        Me.TextEdit101.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit101.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit101.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit101.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit101.Properties.ReadOnly = True
        Me.TextEdit101.Properties.UseReadOnlyAppearance = False
        Me.TextEdit101.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit101.TabIndex = 0
        Me.TextEdit101.ToolTip = "The Control Temperature."
        '
        'GroupControl19
        '
        Me.GroupControl19.Appearance.Options.UseTextOptions = True
        Me.GroupControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl19.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl19.Controls.Add(Me.Label19)
        Me.GroupControl19.Controls.Add(Me.LabelControl138)
        Me.GroupControl19.Controls.Add(Me.LabelControl139)
        Me.GroupControl19.Controls.Add(Me.LabelControl140)
        Me.GroupControl19.Controls.Add(Me.LabelControl141)
        Me.GroupControl19.Controls.Add(Me.LabelControl142)
        Me.GroupControl19.Controls.Add(Me.LabelControl143)
        Me.GroupControl19.Controls.Add(Me.LabelControl144)
        Me.GroupControl19.Controls.Add(Me.TextEdit94)
        Me.GroupControl19.Controls.Add(Me.TextEdit95)
        Me.GroupControl19.Controls.Add(Me.TextEdit96)
        Me.GroupControl19.Controls.Add(Me.TextEdit97)
        Me.GroupControl19.Location = New System.Drawing.Point(1128, 288)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl19.TabIndex = 163
        Me.GroupControl19.Text = "Room 1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "L1"
        Me.Label19.Visible = False
        '
        'LabelControl138
        '
        CType(Me.LabelControl138.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl138.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl138.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl138.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl138.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl138.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl138.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl138.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl138.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl138.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl138.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl138.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl138.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl138.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl138.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl138.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl138.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl138.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl138.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl138.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl138.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl138.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl138.Name = "LabelControl138"
        Me.LabelControl138.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl138.TabIndex = 17
        Me.LabelControl138.Text = "Alarm"
        Me.LabelControl138.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl138.UseMnemonic = False
        '
        'LabelControl139
        '
        CType(Me.LabelControl139.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl139.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl139.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl139.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl139.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl139.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl139.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl139.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl139.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl139.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl139.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl139.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl139.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl139.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl139.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl139.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl139.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl139.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl139.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl139.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl139.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl139.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl139.Name = "LabelControl139"
        Me.LabelControl139.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl139.TabIndex = 16
        Me.LabelControl139.Text = "PID 0 %"
        Me.LabelControl139.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl139.UseMnemonic = False
        '
        'LabelControl140
        '
        CType(Me.LabelControl140.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl140.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl140.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl140.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl140.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl140.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl140.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl140.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl140.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl140.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl140.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl140.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl140.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl140.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl140.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl140.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl140.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl140.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl140.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl140.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl140.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl140.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl140.TabIndex = 15
        Me.LabelControl140.Text = "Suction"
        Me.LabelControl140.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl140.UseMnemonic = False
        '
        'LabelControl141
        '
        CType(Me.LabelControl141.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl141.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl141.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl141.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl141.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl141.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl141.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl141.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl141.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl141.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl141.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl141.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl141.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl141.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl141.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl141.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl141.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl141.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl141.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl141.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl141.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl141.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl141.TabIndex = 14
        Me.LabelControl141.Text = "Defrost"
        Me.LabelControl141.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl141.UseMnemonic = False
        '
        'LabelControl142
        '
        CType(Me.LabelControl142.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl142.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl142.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl142.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl142.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl142.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl142.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl142.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl142.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl142.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl142.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl142.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl142.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl142.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl142.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl142.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl142.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl142.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl142.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl142.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl142.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl142.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl142.TabIndex = 13
        Me.LabelControl142.Text = "Fan 0 %"
        Me.LabelControl142.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl142.UseMnemonic = False
        '
        'LabelControl143
        '
        CType(Me.LabelControl143.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.White
        CType(Me.LabelControl143.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl143.Appearance, DevExpress.Utils.AppearanceObject).ForeColor = System.Drawing.Color.Black
        CType(Me.LabelControl143.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl143.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl143.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseForeColor = True
        CType(Me.LabelControl143.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl143.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl143.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl143.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl143.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl143.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl143.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl143.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl143.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl143.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl143.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl143.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl143.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl143.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl143.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl143.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl143.TabIndex = 12
        Me.LabelControl143.Text = "Liquid"
        Me.LabelControl143.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl143.UseMnemonic = False
        '
        'LabelControl144
        '
        CType(Me.LabelControl144.Appearance, DevExpress.Utils.AppearanceObject).BackColor = System.Drawing.Color.Transparent
        CType(Me.LabelControl144.Appearance, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.LabelControl144.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseBackColor = True
        CType(Me.LabelControl144.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl144.Appearance.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl144.Appearance, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl144.AppearanceDisabled, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl144.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl144.AppearanceDisabled.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl144.AppearanceDisabled, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl144.AppearanceHovered, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl144.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl144.AppearanceHovered.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl144.AppearanceHovered, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.LabelControl144.AppearancePressed, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Arial", 9.0!)
        CType(Me.LabelControl144.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseFont = True
        CType(Me.LabelControl144.AppearancePressed.Options, DevExpress.Utils.AppearanceOptions).UseTextOptions = True
        CType(Me.LabelControl144.AppearancePressed, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl144.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl144.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl144.TabIndex = 11
        Me.LabelControl144.Text = "Bank 1"
        Me.LabelControl144.UseMnemonic = False
        '
        'TextEdit94
        '
        Me.TextEdit94.EditValue = "1111"
        Me.TextEdit94.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit94.Name = "TextEdit94"
        Me.TextEdit94.Properties.AllowFocused = False
        Me.TextEdit94.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit94.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit94.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit94.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit94.Properties.Appearance.Options.UseFont = True
        Me.TextEdit94.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit94.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit94.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit94.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit94.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit94.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit94.Properties.ReadOnly = True
        Me.TextEdit94.Properties.UseReadOnlyAppearance = False
        Me.TextEdit94.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit94.TabIndex = 3
        Me.TextEdit94.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit95
        '
        Me.TextEdit95.EditValue = "????"
        Me.TextEdit95.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit95.Name = "TextEdit95"
        Me.TextEdit95.Properties.AllowFocused = False
        Me.TextEdit95.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit95.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit95.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit95.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit95.Properties.Appearance.Options.UseFont = True
        Me.TextEdit95.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit95.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit95.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit95.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit95.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit95.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit95.Properties.ReadOnly = True
        Me.TextEdit95.Properties.UseReadOnlyAppearance = False
        Me.TextEdit95.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit95.TabIndex = 2
        Me.TextEdit95.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit96
        '
        Me.TextEdit96.EditValue = "????"
        Me.TextEdit96.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit96.Name = "TextEdit96"
        Me.TextEdit96.Properties.AllowFocused = False
        Me.TextEdit96.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit96.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit96.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit96.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit96.Properties.Appearance.Options.UseFont = True
        Me.TextEdit96.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit96.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit96.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit96.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit96.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit96.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit96.Properties.ReadOnly = True
        Me.TextEdit96.Properties.UseReadOnlyAppearance = False
        Me.TextEdit96.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit96.TabIndex = 1
        Me.TextEdit96.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit97
        '
        Me.TextEdit97.EditValue = "????"
        Me.TextEdit97.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit97.Name = "TextEdit97"
        Me.TextEdit97.Properties.AllowFocused = False
        Me.TextEdit97.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit97.Properties.Appearance.Options.UseFont = True
        Me.TextEdit97.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit97.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit97.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit97.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit97.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit97.Properties.ReadOnly = True
        Me.TextEdit97.Properties.UseReadOnlyAppearance = False
        Me.TextEdit97.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit97.TabIndex = 0
        Me.TextEdit97.ToolTip = "The Control Temperature."
        '
        'GroupControl18
        '
        Me.GroupControl18.Appearance.Options.UseTextOptions = True
        Me.GroupControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl18.Controls.Add(Me.Label18)
        Me.GroupControl18.Controls.Add(Me.LabelControl131)
        Me.GroupControl18.Controls.Add(Me.LabelControl132)
        Me.GroupControl18.Controls.Add(Me.LabelControl133)
        Me.GroupControl18.Controls.Add(Me.LabelControl134)
        Me.GroupControl18.Controls.Add(Me.LabelControl135)
        Me.GroupControl18.Controls.Add(Me.LabelControl136)
        Me.GroupControl18.Controls.Add(Me.LabelControl137)
        Me.GroupControl18.Controls.Add(Me.TextEdit90)
        Me.GroupControl18.Controls.Add(Me.TextEdit91)
        Me.GroupControl18.Controls.Add(Me.TextEdit92)
        Me.GroupControl18.Controls.Add(Me.TextEdit93)
        Me.GroupControl18.Location = New System.Drawing.Point(1032, 288)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl18.TabIndex = 162
        Me.GroupControl18.Text = "Room 1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "L1"
        Me.Label18.Visible = False
        '
    End Sub

End Class
