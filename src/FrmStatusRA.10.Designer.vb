Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.LabelControl35.AppearancePressed.Options.UseFont = True
        Me.LabelControl35.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl35.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl35.TabIndex = 15
        Me.LabelControl35.Text = "Suction"
        Me.LabelControl35.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl35.UseMnemonic = False
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl36.Appearance.Options.UseBackColor = True
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl36.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl36.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl36.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl36.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl36.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl36.AppearanceHovered.Options.UseFont = True
        Me.LabelControl36.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl36.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl36.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl36.AppearancePressed.Options.UseFont = True
        Me.LabelControl36.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl36.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl36.TabIndex = 14
        Me.LabelControl36.Text = "Defrost"
        Me.LabelControl36.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl36.UseMnemonic = False
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl37.Appearance.Options.UseBackColor = True
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl37.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl37.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl37.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl37.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl37.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl37.AppearanceHovered.Options.UseFont = True
        Me.LabelControl37.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl37.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl37.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl37.AppearancePressed.Options.UseFont = True
        Me.LabelControl37.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl37.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl37.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl37.TabIndex = 13
        Me.LabelControl37.Text = "Fan 0 %"
        Me.LabelControl37.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl37.UseMnemonic = False
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl38.Appearance.Options.UseBackColor = True
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl38.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl38.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl38.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl38.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl38.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl38.AppearanceHovered.Options.UseFont = True
        Me.LabelControl38.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl38.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl38.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl38.AppearancePressed.Options.UseFont = True
        Me.LabelControl38.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl38.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl38.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl38.TabIndex = 12
        Me.LabelControl38.Text = "Liquid"
        Me.LabelControl38.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl38.UseMnemonic = False
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseBackColor = True
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl39.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl39.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl39.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl39.AppearanceHovered.Options.UseFont = True
        Me.LabelControl39.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl39.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl39.AppearancePressed.Options.UseFont = True
        Me.LabelControl39.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl39.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl39.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl39.TabIndex = 11
        Me.LabelControl39.Text = "Bank 1"
        Me.LabelControl39.UseMnemonic = False
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "????"
        Me.TextEdit34.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.AllowFocused = False
        Me.TextEdit34.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit34.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit34.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit34.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseFont = True
        Me.TextEdit34.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit34.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit34.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit34.Properties.ReadOnly = True
        Me.TextEdit34.Properties.UseReadOnlyAppearance = False
        Me.TextEdit34.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit34.TabIndex = 3
        Me.TextEdit34.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "????"
        Me.TextEdit35.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.AllowFocused = False
        Me.TextEdit35.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit35.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit35.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit35.Properties.ReadOnly = True
        Me.TextEdit35.Properties.UseReadOnlyAppearance = False
        Me.TextEdit35.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit35.TabIndex = 2
        Me.TextEdit35.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit36
        '
        Me.TextEdit36.EditValue = "????"
        Me.TextEdit36.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.AllowFocused = False
        Me.TextEdit36.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit36.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit36.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit36.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit36.Properties.Appearance.Options.UseFont = True
        Me.TextEdit36.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit36.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit36.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit36.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit36.Properties.ReadOnly = True
        Me.TextEdit36.Properties.UseReadOnlyAppearance = False
        Me.TextEdit36.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit36.TabIndex = 1
        Me.TextEdit36.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit37
        '
        Me.TextEdit37.EditValue = "????"
        Me.TextEdit37.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Properties.AllowFocused = False
        Me.TextEdit37.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit37.Properties.Appearance.Options.UseFont = True
        Me.TextEdit37.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit37.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit37.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit37.Properties.ReadOnly = True
        Me.TextEdit37.Properties.UseReadOnlyAppearance = False
        Me.TextEdit37.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit37.TabIndex = 0
        Me.TextEdit37.ToolTip = "The Control Temperature."
        '
        'GroupControl03
        '
        Me.GroupControl03.Appearance.Options.UseTextOptions = True
        Me.GroupControl03.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl03.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl03.AppearanceCaption.Options.UseFont = True
        Me.GroupControl03.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl03.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl03.Controls.Add(Me.Label3)
        Me.GroupControl03.Controls.Add(Me.LabelControl26)
        Me.GroupControl03.Controls.Add(Me.LabelControl27)
        Me.GroupControl03.Controls.Add(Me.LabelControl28)
        Me.GroupControl03.Controls.Add(Me.LabelControl29)
        Me.GroupControl03.Controls.Add(Me.LabelControl30)
        Me.GroupControl03.Controls.Add(Me.LabelControl31)
        Me.GroupControl03.Controls.Add(Me.LabelControl32)
        Me.GroupControl03.Controls.Add(Me.TextEdit30)
        Me.GroupControl03.Controls.Add(Me.TextEdit31)
        Me.GroupControl03.Controls.Add(Me.TextEdit32)
        Me.GroupControl03.Controls.Add(Me.TextEdit33)
        Me.GroupControl03.Location = New System.Drawing.Point(552, 16)
        Me.GroupControl03.Name = "GroupControl03"
        Me.GroupControl03.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl03.TabIndex = 151
        Me.GroupControl03.Text = "Room 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "L1"
        Me.Label3.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl26.Appearance.Options.UseBackColor = True
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl26.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl26.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.AppearanceHovered.Options.UseFont = True
        Me.LabelControl26.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl26.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.AppearancePressed.Options.UseFont = True
        Me.LabelControl26.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl26.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl26.TabIndex = 17
        Me.LabelControl26.Text = "Alarm"
        Me.LabelControl26.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl26.UseMnemonic = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Appearance.Options.UseBackColor = True
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl27.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl27.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl27.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl27.AppearanceHovered.Options.UseFont = True
        Me.LabelControl27.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl27.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl27.AppearancePressed.Options.UseFont = True
        Me.LabelControl27.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl27.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl27.TabIndex = 16
        Me.LabelControl27.Text = "PID 0 %"
        Me.LabelControl27.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl27.UseMnemonic = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.Appearance.Options.UseBackColor = True
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl28.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl28.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl28.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl28.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl28.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl28.AppearanceHovered.Options.UseFont = True
        Me.LabelControl28.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl28.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl28.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl28.AppearancePressed.Options.UseFont = True
        Me.LabelControl28.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl28.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl28.TabIndex = 15
        Me.LabelControl28.Text = "Suction"
        Me.LabelControl28.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl28.UseMnemonic = False
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.Options.UseBackColor = True
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl29.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl29.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl29.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl29.AppearanceHovered.Options.UseFont = True
        Me.LabelControl29.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl29.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl29.AppearancePressed.Options.UseFont = True
        Me.LabelControl29.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl29.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl29.TabIndex = 14
        Me.LabelControl29.Text = "Defrost"
        Me.LabelControl29.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl29.UseMnemonic = False
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl30.Appearance.Options.UseBackColor = True
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl30.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl30.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl30.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl30.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl30.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl30.AppearanceHovered.Options.UseFont = True
        Me.LabelControl30.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl30.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl30.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl30.AppearancePressed.Options.UseFont = True
        Me.LabelControl30.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl30.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl30.TabIndex = 13
        Me.LabelControl30.Text = "Fan 0 %"
        Me.LabelControl30.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl30.UseMnemonic = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseBackColor = True
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl31.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl31.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl31.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl31.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl31.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl31.AppearanceHovered.Options.UseFont = True
        Me.LabelControl31.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl31.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl31.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl31.AppearancePressed.Options.UseFont = True
        Me.LabelControl31.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl31.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl31.TabIndex = 12
        Me.LabelControl31.Text = "Liquid"
        Me.LabelControl31.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl31.UseMnemonic = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseBackColor = True
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl32.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl32.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl32.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl32.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl32.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl32.AppearanceHovered.Options.UseFont = True
        Me.LabelControl32.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl32.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl32.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl32.AppearancePressed.Options.UseFont = True
        Me.LabelControl32.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl32.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl32.TabIndex = 11
        Me.LabelControl32.Text = "Bank 1"
        Me.LabelControl32.UseMnemonic = False
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "????"
        Me.TextEdit30.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.AllowFocused = False
        Me.TextEdit30.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit30.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit30.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit30.Properties.ReadOnly = True
        Me.TextEdit30.Properties.UseReadOnlyAppearance = False
        Me.TextEdit30.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit30.TabIndex = 3
        Me.TextEdit30.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "????"
        Me.TextEdit31.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.AllowFocused = False
        Me.TextEdit31.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit31.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit31.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit31.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit31.Properties.ReadOnly = True
        Me.TextEdit31.Properties.UseReadOnlyAppearance = False
        Me.TextEdit31.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit31.TabIndex = 2
        Me.TextEdit31.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "????"
        Me.TextEdit32.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.AllowFocused = False
        Me.TextEdit32.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit32.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit32.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit32.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit32.Properties.ReadOnly = True
        Me.TextEdit32.Properties.UseReadOnlyAppearance = False
        Me.TextEdit32.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit32.TabIndex = 1
        Me.TextEdit32.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "????"
        Me.TextEdit33.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.AllowFocused = False
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit33.Properties.ReadOnly = True
        Me.TextEdit33.Properties.UseReadOnlyAppearance = False
        Me.TextEdit33.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit33.TabIndex = 0
        Me.TextEdit33.ToolTip = "The Control Temperature."
        '
        'GroupControl02
        '
        Me.GroupControl02.Appearance.Options.UseTextOptions = True
        Me.GroupControl02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl02.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl02.AppearanceCaption.Options.UseFont = True
        Me.GroupControl02.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl02.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl02.Controls.Add(Me.Label2)
        Me.GroupControl02.Controls.Add(Me.LabelControl19)
        Me.GroupControl02.Controls.Add(Me.LabelControl20)
        Me.GroupControl02.Controls.Add(Me.LabelControl21)
        Me.GroupControl02.Controls.Add(Me.LabelControl22)
        Me.GroupControl02.Controls.Add(Me.LabelControl23)
        Me.GroupControl02.Controls.Add(Me.LabelControl24)
        Me.GroupControl02.Controls.Add(Me.LabelControl25)
        Me.GroupControl02.Controls.Add(Me.TextEdit26)
        Me.GroupControl02.Controls.Add(Me.TextEdit27)
        Me.GroupControl02.Controls.Add(Me.TextEdit28)
        Me.GroupControl02.Controls.Add(Me.TextEdit29)
        Me.GroupControl02.Location = New System.Drawing.Point(456, 16)
        Me.GroupControl02.Name = "GroupControl02"
        Me.GroupControl02.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl02.TabIndex = 150
        Me.GroupControl02.Text = "Room 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "L1"
        Me.Label2.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseBackColor = True
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl19.AppearanceDisabled.Options.UseFont = True
    End Sub
End Class
