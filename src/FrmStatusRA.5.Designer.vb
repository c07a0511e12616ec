Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl115.TabIndex = 12
        Me.LabelControl115.Text = "Liquid"
        Me.LabelControl115.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl115.UseMnemonic = False
        '
        'LabelControl116
        '
        Me.LabelControl116.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl116.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl116.Appearance.Options.UseBackColor = True
        Me.LabelControl116.Appearance.Options.UseFont = True
        Me.LabelControl116.Appearance.Options.UseTextOptions = True
        Me.LabelControl116.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl116.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl116.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl116.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl116.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl116.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl116.AppearanceHovered.Options.UseFont = True
        Me.LabelControl116.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl116.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl116.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl116.AppearancePressed.Options.UseFont = True
        Me.LabelControl116.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl116.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl116.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl116.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl116.TabIndex = 11
        Me.LabelControl116.Text = "Bank 1"
        Me.LabelControl116.UseMnemonic = False
        '
        'TextEdit78
        '
        Me.TextEdit78.EditValue = "????"
        Me.TextEdit78.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit78.Name = "TextEdit78"
        Me.TextEdit78.Properties.AllowFocused = False
        Me.TextEdit78.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit78.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit78.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit78.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit78.Properties.Appearance.Options.UseFont = True
        Me.TextEdit78.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit78.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit78.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit78.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit78.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit78.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit78.Properties.ReadOnly = True
        Me.TextEdit78.Properties.UseReadOnlyAppearance = False
        Me.TextEdit78.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit78.TabIndex = 3
        Me.TextEdit78.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit79
        '
        Me.TextEdit79.EditValue = "????"
        Me.TextEdit79.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit79.Name = "TextEdit79"
        Me.TextEdit79.Properties.AllowFocused = False
        Me.TextEdit79.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit79.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit79.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit79.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit79.Properties.Appearance.Options.UseFont = True
        Me.TextEdit79.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit79.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit79.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit79.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit79.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit79.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit79.Properties.ReadOnly = True
        Me.TextEdit79.Properties.UseReadOnlyAppearance = False
        Me.TextEdit79.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit79.TabIndex = 2
        Me.TextEdit79.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit80
        '
        Me.TextEdit80.EditValue = "????"
        Me.TextEdit80.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit80.Name = "TextEdit80"
        Me.TextEdit80.Properties.AllowFocused = False
        Me.TextEdit80.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit80.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit80.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit80.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit80.Properties.Appearance.Options.UseFont = True
        Me.TextEdit80.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit80.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit80.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit80.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit80.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit80.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit80.Properties.ReadOnly = True
        Me.TextEdit80.Properties.UseReadOnlyAppearance = False
        Me.TextEdit80.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit80.TabIndex = 1
        Me.TextEdit80.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit81
        '
        Me.TextEdit81.EditValue = "????"
        Me.TextEdit81.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit81.Name = "TextEdit81"
        Me.TextEdit81.Properties.AllowFocused = False
        Me.TextEdit81.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit81.Properties.Appearance.Options.UseFont = True
        Me.TextEdit81.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit81.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit81.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit81.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit81.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit81.Properties.ReadOnly = True
        Me.TextEdit81.Properties.UseReadOnlyAppearance = False
        Me.TextEdit81.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit81.TabIndex = 0
        Me.TextEdit81.ToolTip = "The Control Temperature."
        '
        'GroupControl14
        '
        Me.GroupControl14.Appearance.Options.UseTextOptions = True
        Me.GroupControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl14.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl14.Controls.Add(Me.Label14)
        Me.GroupControl14.Controls.Add(Me.LabelControl103)
        Me.GroupControl14.Controls.Add(Me.LabelControl104)
        Me.GroupControl14.Controls.Add(Me.LabelControl105)
        Me.GroupControl14.Controls.Add(Me.LabelControl106)
        Me.GroupControl14.Controls.Add(Me.LabelControl107)
        Me.GroupControl14.Controls.Add(Me.LabelControl108)
        Me.GroupControl14.Controls.Add(Me.LabelControl109)
        Me.GroupControl14.Controls.Add(Me.TextEdit74)
        Me.GroupControl14.Controls.Add(Me.TextEdit75)
        Me.GroupControl14.Controls.Add(Me.TextEdit76)
        Me.GroupControl14.Controls.Add(Me.TextEdit77)
        Me.GroupControl14.Location = New System.Drawing.Point(648, 288)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl14.TabIndex = 158
        Me.GroupControl14.Text = "Room 1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "L1"
        Me.Label14.Visible = False
        '
        'LabelControl103
        '
        Me.LabelControl103.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl103.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl103.Appearance.Options.UseBackColor = True
        Me.LabelControl103.Appearance.Options.UseFont = True
        Me.LabelControl103.Appearance.Options.UseForeColor = True
        Me.LabelControl103.Appearance.Options.UseTextOptions = True
        Me.LabelControl103.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl103.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl103.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl103.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl103.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl103.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl103.AppearanceHovered.Options.UseFont = True
        Me.LabelControl103.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl103.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl103.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl103.AppearancePressed.Options.UseFont = True
        Me.LabelControl103.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl103.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl103.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl103.TabIndex = 17
        Me.LabelControl103.Text = "Alarm"
        Me.LabelControl103.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl103.UseMnemonic = False
        '
        'LabelControl104
        '
        Me.LabelControl104.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl104.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl104.Appearance.Options.UseBackColor = True
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Appearance.Options.UseForeColor = True
        Me.LabelControl104.Appearance.Options.UseTextOptions = True
        Me.LabelControl104.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl104.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl104.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl104.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl104.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl104.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl104.AppearanceHovered.Options.UseFont = True
        Me.LabelControl104.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl104.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl104.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl104.AppearancePressed.Options.UseFont = True
        Me.LabelControl104.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl104.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl104.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl104.TabIndex = 16
        Me.LabelControl104.Text = "PID 0 %"
        Me.LabelControl104.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl104.UseMnemonic = False
        '
        'LabelControl105
        '
        Me.LabelControl105.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl105.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl105.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl105.Appearance.Options.UseBackColor = True
        Me.LabelControl105.Appearance.Options.UseFont = True
        Me.LabelControl105.Appearance.Options.UseForeColor = True
        Me.LabelControl105.Appearance.Options.UseTextOptions = True
        Me.LabelControl105.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl105.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl105.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl105.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl105.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl105.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl105.AppearanceHovered.Options.UseFont = True
        Me.LabelControl105.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl105.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl105.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl105.AppearancePressed.Options.UseFont = True
        Me.LabelControl105.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl105.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl105.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl105.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl105.TabIndex = 15
        Me.LabelControl105.Text = "Suction"
        Me.LabelControl105.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl105.UseMnemonic = False
        '
        'LabelControl106
        '
        Me.LabelControl106.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl106.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl106.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl106.Appearance.Options.UseBackColor = True
        Me.LabelControl106.Appearance.Options.UseFont = True
        Me.LabelControl106.Appearance.Options.UseForeColor = True
        Me.LabelControl106.Appearance.Options.UseTextOptions = True
        Me.LabelControl106.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl106.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl106.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl106.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl106.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl106.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl106.AppearanceHovered.Options.UseFont = True
        Me.LabelControl106.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl106.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl106.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl106.AppearancePressed.Options.UseFont = True
        Me.LabelControl106.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl106.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl106.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl106.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl106.TabIndex = 14
        Me.LabelControl106.Text = "Defrost"
        Me.LabelControl106.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl106.UseMnemonic = False
        '
        'LabelControl107
        '
        Me.LabelControl107.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl107.Appearance.Options.UseBackColor = True
        Me.LabelControl107.Appearance.Options.UseFont = True
        Me.LabelControl107.Appearance.Options.UseForeColor = True
        Me.LabelControl107.Appearance.Options.UseTextOptions = True
        Me.LabelControl107.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl107.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl107.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl107.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl107.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl107.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl107.AppearanceHovered.Options.UseFont = True
        Me.LabelControl107.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl107.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl107.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl107.AppearancePressed.Options.UseFont = True
        Me.LabelControl107.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl107.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl107.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl107.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl107.TabIndex = 13
        Me.LabelControl107.Text = "Fan 0 %"
        Me.LabelControl107.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl107.UseMnemonic = False
        '
        'LabelControl108
        '
        Me.LabelControl108.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl108.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl108.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl108.Appearance.Options.UseBackColor = True
        Me.LabelControl108.Appearance.Options.UseFont = True
        Me.LabelControl108.Appearance.Options.UseForeColor = True
        Me.LabelControl108.Appearance.Options.UseTextOptions = True
        Me.LabelControl108.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl108.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl108.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl108.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl108.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl108.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl108.AppearanceHovered.Options.UseFont = True
        Me.LabelControl108.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl108.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl108.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl108.AppearancePressed.Options.UseFont = True
        Me.LabelControl108.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl108.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl108.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl108.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl108.TabIndex = 12
        Me.LabelControl108.Text = "Liquid"
        Me.LabelControl108.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl108.UseMnemonic = False
        '
        'LabelControl109
        '
        Me.LabelControl109.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl109.Appearance.Options.UseBackColor = True
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Appearance.Options.UseTextOptions = True
        Me.LabelControl109.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl109.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl109.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl109.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl109.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl109.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl109.AppearanceHovered.Options.UseFont = True
        Me.LabelControl109.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl109.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl109.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl109.AppearancePressed.Options.UseFont = True
        Me.LabelControl109.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl109.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl109.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl109.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl109.TabIndex = 11
        Me.LabelControl109.Text = "Bank 1"
        Me.LabelControl109.UseMnemonic = False
        '
        'TextEdit74
        '
        Me.TextEdit74.EditValue = "????"
        Me.TextEdit74.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit74.Name = "TextEdit74"
        Me.TextEdit74.Properties.AllowFocused = False
        Me.TextEdit74.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit74.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit74.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit74.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit74.Properties.Appearance.Options.UseFont = True
        Me.TextEdit74.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit74.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit74.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit74.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit74.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit74.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit74.Properties.ReadOnly = True
        Me.TextEdit74.Properties.UseReadOnlyAppearance = False
        Me.TextEdit74.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit74.TabIndex = 3
        Me.TextEdit74.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit75
        '
        Me.TextEdit75.EditValue = "????"
        Me.TextEdit75.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit75.Name = "TextEdit75"
        Me.TextEdit75.Properties.AllowFocused = False
        Me.TextEdit75.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit75.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit75.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit75.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit75.Properties.Appearance.Options.UseFont = True
        Me.TextEdit75.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit75.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit75.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit75.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit75.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit75.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit75.Properties.ReadOnly = True
        Me.TextEdit75.Properties.UseReadOnlyAppearance = False
        Me.TextEdit75.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit75.TabIndex = 2
        Me.TextEdit75.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit76
        '
        Me.TextEdit76.EditValue = "????"
        Me.TextEdit76.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit76.Name = "TextEdit76"
        Me.TextEdit76.Properties.AllowFocused = False
        Me.TextEdit76.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit76.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit76.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit76.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit76.Properties.Appearance.Options.UseFont = True
        Me.TextEdit76.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit76.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit76.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit76.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit76.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit76.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit76.Properties.ReadOnly = True
        Me.TextEdit76.Properties.UseReadOnlyAppearance = False
        Me.TextEdit76.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit76.TabIndex = 1
        Me.TextEdit76.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit77
        '
        Me.TextEdit77.EditValue = "????"
        Me.TextEdit77.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit77.Name = "TextEdit77"
        Me.TextEdit77.Properties.AllowFocused = False
        Me.TextEdit77.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit77.Properties.Appearance.Options.UseFont = True
        Me.TextEdit77.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit77.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit77.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit77.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit77.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit77.Properties.ReadOnly = True
        Me.TextEdit77.Properties.UseReadOnlyAppearance = False
        Me.TextEdit77.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit77.TabIndex = 0
        Me.TextEdit77.ToolTip = "The Control Temperature."
        '
        'GroupControl13
        '
        Me.GroupControl13.Appearance.Options.UseTextOptions = True
        Me.GroupControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl13.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl13.Controls.Add(Me.Label13)
        Me.GroupControl13.Controls.Add(Me.LabelControl96)
        Me.GroupControl13.Controls.Add(Me.LabelControl97)
        Me.GroupControl13.Controls.Add(Me.LabelControl98)
        Me.GroupControl13.Controls.Add(Me.LabelControl99)
        Me.GroupControl13.Controls.Add(Me.LabelControl100)
        Me.GroupControl13.Controls.Add(Me.LabelControl101)
        Me.GroupControl13.Controls.Add(Me.LabelControl102)
        Me.GroupControl13.Controls.Add(Me.TextEdit70)
        Me.GroupControl13.Controls.Add(Me.TextEdit71)
        Me.GroupControl13.Controls.Add(Me.TextEdit72)
        Me.GroupControl13.Controls.Add(Me.TextEdit73)
        Me.GroupControl13.Location = New System.Drawing.Point(552, 288)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl13.TabIndex = 157
        Me.GroupControl13.Text = "Room 1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "L1"
        Me.Label13.Visible = False
        '
        'LabelControl96
        '
        Me.LabelControl96.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl96.Appearance.Options.UseBackColor = True
        Me.LabelControl96.Appearance.Options.UseFont = True
        Me.LabelControl96.Appearance.Options.UseForeColor = True
        Me.LabelControl96.Appearance.Options.UseTextOptions = True
        Me.LabelControl96.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl96.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl96.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl96.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl96.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl96.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl96.AppearanceHovered.Options.UseFont = True
        Me.LabelControl96.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl96.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl96.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl96.AppearancePressed.Options.UseFont = True
        Me.LabelControl96.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl96.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl96.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl96.TabIndex = 17
        Me.LabelControl96.Text = "Alarm"
        Me.LabelControl96.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl96.UseMnemonic = False
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl97.Appearance.Options.UseBackColor = True
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.Appearance.Options.UseForeColor = True
        Me.LabelControl97.Appearance.Options.UseTextOptions = True
        Me.LabelControl97.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl97.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl97.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl97.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl97.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl97.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl97.AppearanceHovered.Options.UseFont = True
        Me.LabelControl97.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl97.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl97.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl97.AppearancePressed.Options.UseFont = True
        Me.LabelControl97.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl97.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl97.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl97.TabIndex = 16
        Me.LabelControl97.Text = "PID 0 %"
        Me.LabelControl97.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl97.UseMnemonic = False
        '
        'LabelControl98
        '
        Me.LabelControl98.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl98.Appearance.Options.UseBackColor = True
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.Appearance.Options.UseForeColor = True
        Me.LabelControl98.Appearance.Options.UseTextOptions = True
        Me.LabelControl98.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl98.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl98.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl98.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl98.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl98.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl98.AppearanceHovered.Options.UseFont = True
        Me.LabelControl98.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl98.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl98.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl98.AppearancePressed.Options.UseFont = True
        Me.LabelControl98.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl98.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl98.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl98.TabIndex = 15
        Me.LabelControl98.Text = "Suction"
        Me.LabelControl98.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl98.UseMnemonic = False
        '
        'LabelControl99
        '
        Me.LabelControl99.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl99.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl99.Appearance.Options.UseBackColor = True
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Appearance.Options.UseForeColor = True
        Me.LabelControl99.Appearance.Options.UseTextOptions = True
        Me.LabelControl99.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl99.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl99.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

End Class
