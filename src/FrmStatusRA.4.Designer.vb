Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextEdit87.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit87.Properties.ReadOnly = True
        Me.TextEdit87.Properties.UseReadOnlyAppearance = False
        Me.TextEdit87.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit87.TabIndex = 2
        Me.TextEdit87.ToolTip = "The associated number 2 temperature."
        Me.TextEdit88.EditValue = "????"
        Me.TextEdit88.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit88.Name = "TextEdit88"
        Me.TextEdit88.Properties.AllowFocused = False
        Me.TextEdit88.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit88.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit88.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit88.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit88.Properties.Appearance.Options.UseFont = True
        Me.TextEdit88.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit88.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit88.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit88.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit88.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit88.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit88.Properties.ReadOnly = True
        Me.TextEdit88.Properties.UseReadOnlyAppearance = False
        Me.TextEdit88.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit88.TabIndex = 1
        Me.TextEdit88.ToolTip = "The associated number 1 temperature."
        Me.TextEdit89.EditValue = "????"
        Me.TextEdit89.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit89.Name = "TextEdit89"
        Me.TextEdit89.Properties.AllowFocused = False
        Me.TextEdit89.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit89.Properties.Appearance.Options.UseFont = True
        Me.TextEdit89.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit89.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit89.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit89.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit89.Properties.ReadOnly = True
        Me.TextEdit89.Properties.UseReadOnlyAppearance = False
        Me.TextEdit89.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit89.TabIndex = 0
        Me.TextEdit89.ToolTip = "The Control Temperature."
        Me.GroupControl16.Appearance.Options.UseTextOptions = True
        Me.GroupControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl16.Controls.Add(Me.Label16)
        Me.GroupControl16.Controls.Add(Me.LabelControl117)
        Me.GroupControl16.Controls.Add(Me.LabelControl118)
        Me.GroupControl16.Controls.Add(Me.LabelControl119)
        Me.GroupControl16.Controls.Add(Me.LabelControl120)
        Me.GroupControl16.Controls.Add(Me.LabelControl121)
        Me.GroupControl16.Controls.Add(Me.LabelControl122)
        Me.GroupControl16.Controls.Add(Me.LabelControl123)
        Me.GroupControl16.Controls.Add(Me.TextEdit82)
        Me.GroupControl16.Controls.Add(Me.TextEdit83)
        Me.GroupControl16.Controls.Add(Me.TextEdit84)
        Me.GroupControl16.Controls.Add(Me.TextEdit85)
        Me.GroupControl16.Location = New System.Drawing.Point(840, 288)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl16.TabIndex = 160
        Me.GroupControl16.Text = "Room 1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "L1"
        Me.Label16.Visible = False
        '
        'LabelControl117
        '
        Me.LabelControl117.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl117.Appearance.Options.UseBackColor = True
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Appearance.Options.UseForeColor = True
        Me.LabelControl117.Appearance.Options.UseTextOptions = True
        Me.LabelControl117.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl117.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl117.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl117.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl117.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl117.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl117.AppearanceHovered.Options.UseFont = True
        Me.LabelControl117.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl117.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl117.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl117.AppearancePressed.Options.UseFont = True
        Me.LabelControl117.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl117.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl117.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl117.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl117.TabIndex = 17
        Me.LabelControl117.Text = "Alarm"
        Me.LabelControl117.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl117.UseMnemonic = False
        '
        'LabelControl118
        '
        Me.LabelControl118.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl118.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl118.Appearance.Options.UseBackColor = True
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Appearance.Options.UseForeColor = True
        Me.LabelControl118.Appearance.Options.UseTextOptions = True
        Me.LabelControl118.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl118.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl118.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl118.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl118.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl118.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl118.AppearanceHovered.Options.UseFont = True
        Me.LabelControl118.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl118.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl118.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl118.AppearancePressed.Options.UseFont = True
        Me.LabelControl118.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl118.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl118.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl118.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl118.TabIndex = 16
        Me.LabelControl118.Text = "PID 0 %"
        Me.LabelControl118.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl118.UseMnemonic = False
        '
        'LabelControl119
        '
        Me.LabelControl119.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl119.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl119.Appearance.Options.UseBackColor = True
        Me.LabelControl119.Appearance.Options.UseFont = True
        Me.LabelControl119.Appearance.Options.UseForeColor = True
        Me.LabelControl119.Appearance.Options.UseTextOptions = True
        Me.LabelControl119.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl119.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl119.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl119.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl119.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl119.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl119.AppearanceHovered.Options.UseFont = True
        Me.LabelControl119.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl119.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl119.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl119.AppearancePressed.Options.UseFont = True
        Me.LabelControl119.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl119.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl119.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl119.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl119.TabIndex = 15
        Me.LabelControl119.Text = "Suction"
        Me.LabelControl119.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) o" & _
    "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl119.UseMnemonic = False
        '
        'LabelControl120
        '
        Me.LabelControl120.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl120.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl120.Appearance.Options.UseBackColor = True
        Me.LabelControl120.Appearance.Options.UseFont = True
        Me.LabelControl120.Appearance.Options.UseForeColor = True
        Me.LabelControl120.Appearance.Options.UseTextOptions = True
        Me.LabelControl120.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl120.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl120.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl120.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl120.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl120.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl120.AppearanceHovered.Options.UseFont = True
        Me.LabelControl120.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl120.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl120.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl120.AppearancePressed.Options.UseFont = True
        Me.LabelControl120.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl120.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl120.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl120.TabIndex = 14
        Me.LabelControl120.Text = "Defrost"
        Me.LabelControl120.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl120.UseMnemonic = False
        '
        'LabelControl121
        '
        Me.LabelControl121.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl121.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl121.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl121.Appearance.Options.UseBackColor = True
        Me.LabelControl121.Appearance.Options.UseFont = True
        Me.LabelControl121.Appearance.Options.UseForeColor = True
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
        Me.LabelControl121.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl121.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl121.TabIndex = 13
        Me.LabelControl121.Text = "Fan 0 %"
        Me.LabelControl121.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl121.UseMnemonic = False
        '
        'LabelControl122
        '
        Me.LabelControl122.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl122.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl122.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl122.Appearance.Options.UseBackColor = True
        Me.LabelControl122.Appearance.Options.UseFont = True
        Me.LabelControl122.Appearance.Options.UseForeColor = True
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
        Me.LabelControl122.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl122.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl122.TabIndex = 12
        Me.LabelControl122.Text = "Liquid"
        Me.LabelControl122.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) o" & _
    "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.LabelControl123.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl123.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl123.Name = "LabelControl123"
        Me.LabelControl123.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl123.TabIndex = 11
        Me.LabelControl123.Text = "Bank 1"
        Me.LabelControl123.UseMnemonic = False
        '
        'TextEdit82
        '
        Me.TextEdit82.EditValue = "????"
        Me.TextEdit82.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit82.Name = "TextEdit82"
        Me.TextEdit82.Properties.AllowFocused = False
        Me.TextEdit82.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit82.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit82.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit82.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit82.Properties.Appearance.Options.UseFont = True
        Me.TextEdit82.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit82.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit82.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit82.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit82.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit82.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit82.Properties.ReadOnly = True
        Me.TextEdit82.Properties.UseReadOnlyAppearance = False
        Me.TextEdit82.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit82.TabIndex = 3
        Me.TextEdit82.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit83
        '
        Me.TextEdit83.EditValue = "????"
        Me.TextEdit83.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit83.Name = "TextEdit83"
        Me.TextEdit83.Properties.AllowFocused = False
        Me.TextEdit83.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit83.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit83.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit83.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit83.Properties.Appearance.Options.UseFont = True
        Me.TextEdit83.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit83.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit83.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit83.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit83.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit83.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit83.Properties.ReadOnly = True
        Me.TextEdit83.Properties.UseReadOnlyAppearance = False
        Me.TextEdit83.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit83.TabIndex = 2
        Me.TextEdit83.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit84
        '
        Me.TextEdit84.EditValue = "????"
        Me.TextEdit84.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit84.Name = "TextEdit84"
        Me.TextEdit84.Properties.AllowFocused = False
        Me.TextEdit84.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit84.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit84.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit84.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit84.Properties.Appearance.Options.UseFont = True
        Me.TextEdit84.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit84.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit84.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit84.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit84.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit84.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit84.Properties.ReadOnly = True
        Me.TextEdit84.Properties.UseReadOnlyAppearance = False
        Me.TextEdit84.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit84.TabIndex = 1
        Me.TextEdit84.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit85
        '
        Me.TextEdit85.EditValue = "????"
        Me.TextEdit85.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit85.Name = "TextEdit85"
        Me.TextEdit85.Properties.AllowFocused = False
        Me.TextEdit85.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit85.Properties.Appearance.Options.UseFont = True
        Me.TextEdit85.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit85.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit85.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit85.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit85.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit85.Properties.ReadOnly = True
        Me.TextEdit85.Properties.UseReadOnlyAppearance = False
        Me.TextEdit85.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit85.TabIndex = 0
        Me.TextEdit85.ToolTip = "The Control Temperature."
        '
        'GroupControl15
        '
        Me.GroupControl15.Appearance.Options.UseTextOptions = True
        Me.GroupControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl15.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl15.Controls.Add(Me.Label15)
        Me.GroupControl15.Controls.Add(Me.LabelControl110)
        Me.GroupControl15.Controls.Add(Me.LabelControl111)
        Me.GroupControl15.Controls.Add(Me.LabelControl112)
        Me.GroupControl15.Controls.Add(Me.LabelControl113)
        Me.GroupControl15.Controls.Add(Me.LabelControl114)
        Me.GroupControl15.Controls.Add(Me.LabelControl115)
        Me.GroupControl15.Controls.Add(Me.LabelControl116)
        Me.GroupControl15.Controls.Add(Me.TextEdit78)
        Me.GroupControl15.Controls.Add(Me.TextEdit79)
        Me.GroupControl15.Controls.Add(Me.TextEdit80)
        Me.GroupControl15.Controls.Add(Me.TextEdit81)
        Me.GroupControl15.Location = New System.Drawing.Point(744, 288)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl15.TabIndex = 159
        Me.GroupControl15.Text = "Room 1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 13)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "L1"
        Me.Label15.Visible = False
        '
        'LabelControl110
        '
        Me.LabelControl110.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl110.Appearance.Options.UseBackColor = True
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Appearance.Options.UseForeColor = True
        Me.LabelControl110.Appearance.Options.UseTextOptions = True
        Me.LabelControl110.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl110.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl110.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl110.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl110.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl110.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl110.AppearanceHovered.Options.UseFont = True
        Me.LabelControl110.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl110.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl110.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl110.AppearancePressed.Options.UseFont = True
        Me.LabelControl110.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl110.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl110.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl110.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl110.TabIndex = 17
        Me.LabelControl110.Text = "Alarm"
        Me.LabelControl110.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl110.UseMnemonic = False
        '
        'LabelControl111
        '
        Me.LabelControl111.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl111.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl111.Appearance.Options.UseBackColor = True
        Me.LabelControl111.Appearance.Options.UseFont = True
        Me.LabelControl111.Appearance.Options.UseForeColor = True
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
        Me.LabelControl111.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl111.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl111.TabIndex = 16
        Me.LabelControl111.Text = "PID 0 %"
        Me.LabelControl111.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl111.UseMnemonic = False
        '
        'LabelControl112
        '
        Me.LabelControl112.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl112.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl112.Appearance.Options.UseBackColor = True
        Me.LabelControl112.Appearance.Options.UseFont = True
        Me.LabelControl112.Appearance.Options.UseForeColor = True
        Me.LabelControl112.Appearance.Options.UseTextOptions = True
        Me.LabelControl112.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl112.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl112.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl112.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl112.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl112.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl112.AppearanceHovered.Options.UseFont = True
        Me.LabelControl112.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl112.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl112.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl112.AppearancePressed.Options.UseFont = True
        Me.LabelControl112.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl112.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl112.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl112.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl112.TabIndex = 15
        Me.LabelControl112.Text = "Suction"
        Me.LabelControl112.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) o" & _
    "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl112.UseMnemonic = False
        '
        'LabelControl113
        '
        Me.LabelControl113.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl113.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl113.Appearance.Options.UseBackColor = True
        Me.LabelControl113.Appearance.Options.UseFont = True
        Me.LabelControl113.Appearance.Options.UseForeColor = True
        Me.LabelControl113.Appearance.Options.UseTextOptions = True
        Me.LabelControl113.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl113.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl113.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl113.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl113.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl113.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl113.AppearanceHovered.Options.UseFont = True
        Me.LabelControl113.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl113.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl113.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl113.AppearancePressed.Options.UseFont = True
        Me.LabelControl113.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl113.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl113.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl113.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl113.TabIndex = 14
        Me.LabelControl113.Text = "Defrost"
        Me.LabelControl113.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl113.UseMnemonic = False
        '
        'LabelControl114
        '
        Me.LabelControl114.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl114.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl114.Appearance.Options.UseBackColor = True
        Me.LabelControl114.Appearance.Options.UseFont = True
        Me.LabelControl114.Appearance.Options.UseForeColor = True
        Me.LabelControl114.Appearance.Options.UseTextOptions = True
        Me.LabelControl114.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl114.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl114.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl114.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl114.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl114.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl114.AppearanceHovered.Options.UseFont = True
        Me.LabelControl114.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl114.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl114.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl114.AppearancePressed.Options.UseFont = True
        Me.LabelControl114.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl114.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl114.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl114.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl114.TabIndex = 13
        Me.LabelControl114.Text = "Fan 0 %"
        Me.LabelControl114.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) " & _
    "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl114.UseMnemonic = False
        '
        'LabelControl115
        '
        Me.LabelControl115.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl115.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl115.Appearance.Options.UseBackColor = True
        Me.LabelControl115.Appearance.Options.UseFont = True
        Me.LabelControl115.Appearance.Options.UseForeColor = True
        Me.LabelControl115.Appearance.Options.UseTextOptions = True
        Me.LabelControl115.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl115.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl115.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl115.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl115.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl115.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl115.AppearanceHovered.Options.UseFont = True
        Me.LabelControl115.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl115.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl115.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl115.AppearancePressed.Options.UseFont = True
        Me.LabelControl115.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl115.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl115.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl115.Location = New System.Drawing.Point(8, 152)
    End Sub

End Class
