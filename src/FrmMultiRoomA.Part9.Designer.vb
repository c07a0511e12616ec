Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit30.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit30.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit30.Properties.ReadOnly = True
        Me.TextEdit30.Properties.UseReadOnlyAppearance = False
        Me.TextEdit30.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit30.TabIndex = 13
        Me.TextEdit30.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.TextEdit11)
        Me.GroupControl2.Controls.Add(Me.TextEdit12)
        Me.GroupControl2.Controls.Add(Me.TextEdit13)
        Me.GroupControl2.Controls.Add(Me.TextEdit14)
        Me.GroupControl2.Controls.Add(Me.TextEdit15)
        Me.GroupControl2.Controls.Add(Me.TextEdit16)
        Me.GroupControl2.Controls.Add(Me.TextEdit17)
        Me.GroupControl2.Controls.Add(Me.TextEdit18)
        Me.GroupControl2.Controls.Add(Me.TextEdit19)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.TextEdit20)
        Me.GroupControl2.Location = New System.Drawing.Point(208, 16)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Room 1  Bank 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 15)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "L1"
        Me.Label2.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl11.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl11.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl11.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl11.AppearanceHovered.Options.UseFont = True
        Me.LabelControl11.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl11.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl11.AppearancePressed.Options.UseFont = True
        Me.LabelControl11.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl11.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl11.TabIndex = 32
        Me.LabelControl11.Text = "Room 10"
        Me.LabelControl11.UseMnemonic = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl12.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl12.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl12.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl12.AppearanceHovered.Options.UseFont = True
        Me.LabelControl12.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl12.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl12.AppearancePressed.Options.UseFont = True
        Me.LabelControl12.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl12.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl12.TabIndex = 31
        Me.LabelControl12.Text = "Room 9"
        Me.LabelControl12.UseMnemonic = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl13.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl13.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl13.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl13.AppearanceHovered.Options.UseFont = True
        Me.LabelControl13.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl13.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl13.AppearancePressed.Options.UseFont = True
        Me.LabelControl13.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl13.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl13.TabIndex = 30
        Me.LabelControl13.Text = "Room 8"
        Me.LabelControl13.UseMnemonic = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl14.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl14.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl14.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl14.AppearanceHovered.Options.UseFont = True
        Me.LabelControl14.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl14.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl14.AppearancePressed.Options.UseFont = True
        Me.LabelControl14.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl14.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl14.TabIndex = 29
        Me.LabelControl14.Text = "Room 7"
        Me.LabelControl14.UseMnemonic = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl15.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl15.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl15.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl15.AppearanceHovered.Options.UseFont = True
        Me.LabelControl15.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl15.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl15.AppearancePressed.Options.UseFont = True
        Me.LabelControl15.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl15.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl15.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "Room 6"
        Me.LabelControl15.UseMnemonic = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl16.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl16.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl16.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl16.AppearanceHovered.Options.UseFont = True
        Me.LabelControl16.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl16.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl16.AppearancePressed.Options.UseFont = True
        Me.LabelControl16.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl16.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl16.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl16.TabIndex = 27
        Me.LabelControl16.Text = "Room5"
        Me.LabelControl16.UseMnemonic = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl17.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl17.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl17.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl17.AppearanceHovered.Options.UseFont = True
        Me.LabelControl17.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl17.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl17.AppearancePressed.Options.UseFont = True
        Me.LabelControl17.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl17.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl17.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl17.TabIndex = 26
        Me.LabelControl17.Text = "Room 4"
        Me.LabelControl17.UseMnemonic = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseBackColor = True
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl18.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl18.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl18.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl18.AppearanceHovered.Options.UseFont = True
        Me.LabelControl18.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl18.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl18.AppearancePressed.Options.UseFont = True
        Me.LabelControl18.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl18.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl18.TabIndex = 25
        Me.LabelControl18.Text = "Room 3"
        Me.LabelControl18.UseMnemonic = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseBackColor = True
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl19.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl19.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl19.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl19.AppearanceHovered.Options.UseFont = True
        Me.LabelControl19.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl19.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl19.AppearancePressed.Options.UseFont = True
        Me.LabelControl19.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl19.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl19.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl19.TabIndex = 24
        Me.LabelControl19.Text = "Room 2"
        Me.LabelControl19.UseMnemonic = False
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "????"
        Me.TextEdit11.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.AllowFocused = False
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Properties.UseReadOnlyAppearance = False
        Me.TextEdit11.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit11.TabIndex = 23
        Me.TextEdit11.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "????"
        Me.TextEdit12.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.AllowFocused = False
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit12.Properties.ReadOnly = True
        Me.TextEdit12.Properties.UseReadOnlyAppearance = False
        Me.TextEdit12.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit12.TabIndex = 22
        Me.TextEdit12.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "????"
        Me.TextEdit13.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.AllowFocused = False
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit13.Properties.ReadOnly = True
        Me.TextEdit13.Properties.UseReadOnlyAppearance = False
        Me.TextEdit13.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit13.TabIndex = 21
        Me.TextEdit13.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "????"
        Me.TextEdit14.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.AllowFocused = False
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit14.Properties.ReadOnly = True
        Me.TextEdit14.Properties.UseReadOnlyAppearance = False
        Me.TextEdit14.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit14.TabIndex = 20
        Me.TextEdit14.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "????"
        Me.TextEdit15.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.AllowFocused = False
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit15.Properties.ReadOnly = True
        Me.TextEdit15.Properties.UseReadOnlyAppearance = False
        Me.TextEdit15.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit15.TabIndex = 19
        Me.TextEdit15.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "????"
        Me.TextEdit16.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.AllowFocused = False
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit16.Properties.ReadOnly = True
        Me.TextEdit16.Properties.UseReadOnlyAppearance = False
        Me.TextEdit16.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit16.TabIndex = 18
        Me.TextEdit16.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "????"
        Me.TextEdit17.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.AllowFocused = False
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit17.Properties.ReadOnly = True
        Me.TextEdit17.Properties.UseReadOnlyAppearance = False
        Me.TextEdit17.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit17.TabIndex = 17
        Me.TextEdit17.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "????"
        Me.TextEdit18.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.AllowFocused = False
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit18.Properties.ReadOnly = True
        Me.TextEdit18.Properties.UseReadOnlyAppearance = False
        Me.TextEdit18.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit18.TabIndex = 16
        Me.TextEdit18.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit19
        '
        Me.TextEdit19.EditValue = "????"
        Me.TextEdit19.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.AllowFocused = False
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit19.Properties.ReadOnly = True
        Me.TextEdit19.Properties.UseReadOnlyAppearance = False
        Me.TextEdit19.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit19.TabIndex = 15
        Me.TextEdit19.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl20.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl20.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl20.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl20.AppearanceHovered.Options.UseFont = True
        Me.LabelControl20.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl20.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl20.AppearancePressed.Options.UseFont = True
        Me.LabelControl20.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl20.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl20.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl20.TabIndex = 14
        Me.LabelControl20.Text = "Room 1"
        Me.LabelControl20.UseMnemonic = False
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "????"
        Me.TextEdit20.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.AllowFocused = False
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit20.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit20.Properties.ReadOnly = True
        Me.TextEdit20.Properties.UseReadOnlyAppearance = False
        Me.TextEdit20.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit20.TabIndex = 13
        Me.TextEdit20.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selec" &
    "ted channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TextEdit10)
        Me.GroupControl1.Controls.Add(Me.TextEdit9)
        Me.GroupControl1.Controls.Add(Me.TextEdit8)
        Me.GroupControl1.Controls.Add(Me.TextEdit7)
        Me.GroupControl1.Controls.Add(Me.TextEdit6)
        Me.GroupControl1.Controls.Add(Me.TextEdit5)
        Me.GroupControl1.Controls.Add(Me.TextEdit4)
        Me.GroupControl1.Controls.Add(Me.TextEdit3)
        Me.GroupControl1.Controls.Add(Me.TextEdit2)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TextEdit1)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Room 1  Bank 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 15)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "L1"
        Me.Label1.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl10.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl10.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl10.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl10.AppearanceHovered.Options.UseFont = True
        Me.LabelControl10.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl10.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl10.AppearancePressed.Options.UseFont = True
    End Sub

End Class
