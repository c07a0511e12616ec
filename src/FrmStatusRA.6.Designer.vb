Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'LabelControl99.AppearanceHovered
        '
        Me.LabelControl99.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearanceHovered.Options.UseFont = True
        Me.LabelControl99.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl99.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl99.AppearancePressed
        '
        Me.LabelControl99.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearancePressed.Options.UseFont = True
        Me.LabelControl99.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl99.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl99.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl99.TabIndex = 14
        Me.LabelControl99.Text = "Defrost"
        Me.LabelControl99.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl99.UseMnemonic = False
        '
        'LabelControl100
        '
        Me.LabelControl100.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl100.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl100.Appearance.Options.UseBackColor = True
        Me.LabelControl100.Appearance.Options.UseFont = True
        Me.LabelControl100.Appearance.Options.UseForeColor = True
        Me.LabelControl100.Appearance.Options.UseTextOptions = True
        Me.LabelControl100.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl100.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl100.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl100.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl100.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl100.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl100.AppearanceHovered.Options.UseFont = True
        Me.LabelControl100.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl100.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl100.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl100.AppearancePressed.Options.UseFont = True
        Me.LabelControl100.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl100.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl100.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl100.TabIndex = 13
        Me.LabelControl100.Text = "Fan 0 %"
        Me.LabelControl100.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" &
    "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl100.UseMnemonic = False
        '
        'LabelControl101
        '
        Me.LabelControl101.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl101.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl101.Appearance.Options.UseBackColor = True
        Me.LabelControl101.Appearance.Options.UseFont = True
        Me.LabelControl101.Appearance.Options.UseForeColor = True
        Me.LabelControl101.Appearance.Options.UseTextOptions = True
        Me.LabelControl101.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl101.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl101.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl101.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl101.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl101.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl101.AppearanceHovered.Options.UseFont = True
        Me.LabelControl101.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl101.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl101.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl101.AppearancePressed.Options.UseFont = True
        Me.LabelControl101.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl101.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl101.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl101.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl101.TabIndex = 12
        Me.LabelControl101.Text = "Liquid"
        Me.LabelControl101.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl101.UseMnemonic = False
        '
        'LabelControl102
        '
        Me.LabelControl102.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl102.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl102.Appearance.Options.UseBackColor = True
        Me.LabelControl102.Appearance.Options.UseFont = True
        Me.LabelControl102.Appearance.Options.UseTextOptions = True
        Me.LabelControl102.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl102.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl102.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl102.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl102.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl102.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl102.AppearanceHovered.Options.UseFont = True
        Me.LabelControl102.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl102.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl102.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl102.AppearancePressed.Options.UseFont = True
        Me.LabelControl102.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl102.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl102.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl102.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl102.TabIndex = 11
        Me.LabelControl102.Text = "Bank 1"
        Me.LabelControl102.UseMnemonic = False
        '
        'TextEdit70
        '
        Me.TextEdit70.EditValue = "????"
        Me.TextEdit70.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit70.Name = "TextEdit70"
        Me.TextEdit70.Properties.AllowFocused = False
        Me.TextEdit70.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit70.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit70.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit70.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit70.Properties.Appearance.Options.UseFont = True
        Me.TextEdit70.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit70.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit70.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit70.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit70.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit70.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit70.Properties.ReadOnly = True
        Me.TextEdit70.Properties.UseReadOnlyAppearance = False
        Me.TextEdit70.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit70.TabIndex = 3
        Me.TextEdit70.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit71
        '
        Me.TextEdit71.EditValue = "????"
        Me.TextEdit71.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit71.Name = "TextEdit71"
        Me.TextEdit71.Properties.AllowFocused = False
        Me.TextEdit71.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit71.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit71.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit71.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit71.Properties.Appearance.Options.UseFont = True
        Me.TextEdit71.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit71.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit71.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit71.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit71.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit71.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit71.Properties.ReadOnly = True
        Me.TextEdit71.Properties.UseReadOnlyAppearance = False
        Me.TextEdit71.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit71.TabIndex = 2
        Me.TextEdit71.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit72
        '
        Me.TextEdit72.EditValue = "????"
        Me.TextEdit72.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit72.Name = "TextEdit72"
        Me.TextEdit72.Properties.AllowFocused = False
        Me.TextEdit72.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit72.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit72.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit72.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit72.Properties.Appearance.Options.UseFont = True
        Me.TextEdit72.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit72.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit72.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit72.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit72.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit72.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit72.Properties.ReadOnly = True
        Me.TextEdit72.Properties.UseReadOnlyAppearance = False
        Me.TextEdit72.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit72.TabIndex = 1
        Me.TextEdit72.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit73
        '
        Me.TextEdit73.EditValue = "????"
        Me.TextEdit73.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit73.Name = "TextEdit73"
        Me.TextEdit73.Properties.AllowFocused = False
        Me.TextEdit73.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit73.Properties.Appearance.Options.UseFont = True
        Me.TextEdit73.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit73.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit73.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit73.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit73.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit73.Properties.ReadOnly = True
        Me.TextEdit73.Properties.UseReadOnlyAppearance = False
        Me.TextEdit73.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit73.TabIndex = 0
        Me.TextEdit73.ToolTip = "The Control Temperature."
        '
        'GroupControl12
        '
        Me.GroupControl12.Appearance.Options.UseTextOptions = True
        Me.GroupControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl12.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl12.Controls.Add(Me.Label12)
        Me.GroupControl12.Controls.Add(Me.LabelControl89)
        Me.GroupControl12.Controls.Add(Me.LabelControl90)
        Me.GroupControl12.Controls.Add(Me.LabelControl91)
        Me.GroupControl12.Controls.Add(Me.LabelControl92)
        Me.GroupControl12.Controls.Add(Me.LabelControl93)
        Me.GroupControl12.Controls.Add(Me.LabelControl94)
        Me.GroupControl12.Controls.Add(Me.LabelControl95)
        Me.GroupControl12.Controls.Add(Me.TextEdit66)
        Me.GroupControl12.Controls.Add(Me.TextEdit67)
        Me.GroupControl12.Controls.Add(Me.TextEdit68)
        Me.GroupControl12.Controls.Add(Me.TextEdit69)
        Me.GroupControl12.Location = New System.Drawing.Point(456, 288)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl12.TabIndex = 156
        Me.GroupControl12.Text = "Room 1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "L1"
        Me.Label12.Visible = False
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl89.Appearance.Options.UseBackColor = True
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.Appearance.Options.UseTextOptions = True
        Me.LabelControl89.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl89.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl89.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl89.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl89.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl89.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl89.AppearanceHovered.Options.UseFont = True
        Me.LabelControl89.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl89.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl89.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl89.AppearancePressed.Options.UseFont = True
        Me.LabelControl89.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl89.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl89.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl89.TabIndex = 17
        Me.LabelControl89.Text = "Alarm"
        Me.LabelControl89.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl89.UseMnemonic = False
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl90.Appearance.Options.UseBackColor = True
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Appearance.Options.UseForeColor = True
        Me.LabelControl90.Appearance.Options.UseTextOptions = True
        Me.LabelControl90.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl90.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl90.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl90.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl90.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl90.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl90.AppearanceHovered.Options.UseFont = True
        Me.LabelControl90.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl90.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl90.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl90.AppearancePressed.Options.UseFont = True
        Me.LabelControl90.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl90.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl90.Location = New System.Drawing.Point(8, 216)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl90.TabIndex = 16
        Me.LabelControl90.Text = "PID 0 %"
        Me.LabelControl90.ToolTip = "Displays wether the PID Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" &
    "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl90.UseMnemonic = False
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl91.Appearance.Options.UseBackColor = True
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Appearance.Options.UseForeColor = True
        Me.LabelControl91.Appearance.Options.UseTextOptions = True
        Me.LabelControl91.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl91.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl91.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl91.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl91.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl91.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl91.AppearanceHovered.Options.UseFont = True
        Me.LabelControl91.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl91.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl91.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl91.AppearancePressed.Options.UseFont = True
        Me.LabelControl91.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl91.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl91.Location = New System.Drawing.Point(8, 200)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl91.TabIndex = 15
        Me.LabelControl91.Text = "Suction"
        Me.LabelControl91.ToolTip = "Displays wether the Suction Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl91.UseMnemonic = False
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl92.Appearance.Options.UseBackColor = True
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Appearance.Options.UseForeColor = True
        Me.LabelControl92.Appearance.Options.UseTextOptions = True
        Me.LabelControl92.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl92.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl92.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl92.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl92.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl92.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl92.AppearanceHovered.Options.UseFont = True
        Me.LabelControl92.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl92.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl92.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl92.AppearancePressed.Options.UseFont = True
        Me.LabelControl92.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl92.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl92.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl92.Location = New System.Drawing.Point(8, 184)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl92.TabIndex = 14
        Me.LabelControl92.Text = "Defrost"
        Me.LabelControl92.ToolTip = "Displays wether the Defrost Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is yellow)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl92.UseMnemonic = False
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl93.Appearance.Options.UseBackColor = True
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.Appearance.Options.UseForeColor = True
        Me.LabelControl93.Appearance.Options.UseTextOptions = True
        Me.LabelControl93.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl93.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl93.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl93.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl93.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl93.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl93.AppearanceHovered.Options.UseFont = True
        Me.LabelControl93.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl93.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl93.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl93.AppearancePressed.Options.UseFont = True
        Me.LabelControl93.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl93.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl93.Location = New System.Drawing.Point(8, 168)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl93.TabIndex = 13
        Me.LabelControl93.Text = "Fan 0 %"
        Me.LabelControl93.ToolTip = "Displays wether the Fans Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back colo" &
    "ur is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is green)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl93.UseMnemonic = False
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl94.Appearance.Options.UseBackColor = True
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.Appearance.Options.UseForeColor = True
        Me.LabelControl94.Appearance.Options.UseTextOptions = True
        Me.LabelControl94.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl94.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl94.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl94.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl94.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl94.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl94.AppearanceHovered.Options.UseFont = True
        Me.LabelControl94.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl94.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl94.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl94.AppearancePressed.Options.UseFont = True
        Me.LabelControl94.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl94.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl94.Location = New System.Drawing.Point(8, 152)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl94.TabIndex = 12
        Me.LabelControl94.Text = "Liquid"
        Me.LabelControl94.ToolTip = "Displays wether the Liquid Solenoid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back col" &
    "our is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl94.UseMnemonic = False
        '
        'LabelControl95
        '
        Me.LabelControl95.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl95.Appearance.Options.UseBackColor = True
        Me.LabelControl95.Appearance.Options.UseFont = True
        Me.LabelControl95.Appearance.Options.UseTextOptions = True
        Me.LabelControl95.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl95.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl95.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl95.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl95.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl95.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl95.AppearanceHovered.Options.UseFont = True
        Me.LabelControl95.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl95.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl95.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl95.AppearancePressed.Options.UseFont = True
        Me.LabelControl95.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl95.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl95.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl95.TabIndex = 11
        Me.LabelControl95.Text = "Bank 1"
        Me.LabelControl95.UseMnemonic = False
        '
        'TextEdit66
        '
        Me.TextEdit66.EditValue = "????"
        Me.TextEdit66.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit66.Name = "TextEdit66"
        Me.TextEdit66.Properties.AllowFocused = False
        Me.TextEdit66.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit66.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit66.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit66.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit66.Properties.Appearance.Options.UseFont = True
        Me.TextEdit66.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit66.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit66.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit66.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit66.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit66.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit66.Properties.ReadOnly = True
        Me.TextEdit66.Properties.UseReadOnlyAppearance = False
        Me.TextEdit66.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit66.TabIndex = 3
        Me.TextEdit66.ToolTip = "The associated number 3 temperature."
        '
        'TextEdit67
        '
        Me.TextEdit67.EditValue = "????"
        Me.TextEdit67.Location = New System.Drawing.Point(8, 96)
        Me.TextEdit67.Name = "TextEdit67"
        Me.TextEdit67.Properties.AllowFocused = False
        Me.TextEdit67.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit67.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit67.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit67.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit67.Properties.Appearance.Options.UseFont = True
        Me.TextEdit67.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit67.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit67.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit67.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit67.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit67.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit67.Properties.ReadOnly = True
        Me.TextEdit67.Properties.UseReadOnlyAppearance = False
        Me.TextEdit67.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit67.TabIndex = 2
        Me.TextEdit67.ToolTip = "The associated number 2 temperature."
        '
        'TextEdit68
        '
        Me.TextEdit68.EditValue = "????"
        Me.TextEdit68.Location = New System.Drawing.Point(8, 72)
        Me.TextEdit68.Name = "TextEdit68"
        Me.TextEdit68.Properties.AllowFocused = False
        Me.TextEdit68.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit68.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit68.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit68.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit68.Properties.Appearance.Options.UseFont = True
        Me.TextEdit68.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit68.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit68.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit68.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit68.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit68.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit68.Properties.ReadOnly = True
        Me.TextEdit68.Properties.UseReadOnlyAppearance = False
        Me.TextEdit68.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit68.TabIndex = 1
        Me.TextEdit68.ToolTip = "The associated number 1 temperature."
        '
        'TextEdit69
        '
        Me.TextEdit69.EditValue = "????"
        Me.TextEdit69.Location = New System.Drawing.Point(8, 48)
        Me.TextEdit69.Name = "TextEdit69"
        Me.TextEdit69.Properties.AllowFocused = False
        Me.TextEdit69.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit69.Properties.Appearance.Options.UseFont = True
        Me.TextEdit69.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit69.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit69.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit69.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit69.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit69.Properties.ReadOnly = True
        Me.TextEdit69.Properties.UseReadOnlyAppearance = False
        Me.TextEdit69.Size = New System.Drawing.Size(72, 22)
        Me.TextEdit69.TabIndex = 0
        Me.TextEdit69.ToolTip = "The Control Temperature."
        '
        'GroupControl11
        '
        Me.GroupControl11.Appearance.Options.UseTextOptions = True
        Me.GroupControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl11.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl11.Controls.Add(Me.Label11)
        Me.GroupControl11.Controls.Add(Me.LabelControl82)
        Me.GroupControl11.Controls.Add(Me.LabelControl83)
        Me.GroupControl11.Controls.Add(Me.LabelControl84)
        Me.GroupControl11.Controls.Add(Me.LabelControl85)
        Me.GroupControl11.Controls.Add(Me.LabelControl86)
        Me.GroupControl11.Controls.Add(Me.LabelControl87)
        Me.GroupControl11.Controls.Add(Me.LabelControl88)
        Me.GroupControl11.Controls.Add(Me.TextEdit62)
        Me.GroupControl11.Controls.Add(Me.TextEdit63)
        Me.GroupControl11.Controls.Add(Me.TextEdit64)
        Me.GroupControl11.Controls.Add(Me.TextEdit65)
        Me.GroupControl11.Location = New System.Drawing.Point(360, 288)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(88, 256)
        Me.GroupControl11.TabIndex = 155
        Me.GroupControl11.Text = "Room 1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "L1"
        Me.Label11.Visible = False
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl82.Appearance.Options.UseBackColor = True
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseForeColor = True
        Me.LabelControl82.Appearance.Options.UseTextOptions = True
        Me.LabelControl82.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl82.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl82.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl82.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl82.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl82.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl82.AppearanceHovered.Options.UseFont = True
        Me.LabelControl82.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl82.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl82.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl82.AppearancePressed.Options.UseFont = True
        Me.LabelControl82.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl82.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl82.Location = New System.Drawing.Point(8, 232)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl82.TabIndex = 17
        Me.LabelControl82.Text = "Alarm"
        Me.LabelControl82.ToolTip = "Displays wether the Alarm is Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is OFF (back c" &
    "olour is white) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON Back colour is red)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl82.UseMnemonic = False
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
