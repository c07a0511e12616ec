Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'TextEdit38
        '
        Me.TextEdit38.Properties.Appearance.Options.UseFont = True
        Me.TextEdit38.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit38.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit38.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit38.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit38.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit38.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit38.Properties.ReadOnly = True
        Me.TextEdit38.Properties.UseReadOnlyAppearance = False
        Me.TextEdit38.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit38.TabIndex = 16
        Me.TextEdit38.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit39
        '
        Me.TextEdit39.EditValue = "????"
        Me.TextEdit39.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit39.Name = "TextEdit39"
        Me.TextEdit39.Properties.AllowFocused = False
        Me.TextEdit39.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit39.Properties.Appearance.Options.UseFont = True
        Me.TextEdit39.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit39.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit39.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit39.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit39.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit39.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit39.Properties.ReadOnly = True
        Me.TextEdit39.Properties.UseReadOnlyAppearance = False
        Me.TextEdit39.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit39.TabIndex = 15
        Me.TextEdit39.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseBackColor = True
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl40.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl40.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl40.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl40.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl40.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl40.AppearanceHovered.Options.UseFont = True
        Me.LabelControl40.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl40.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl40.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl40.AppearancePressed.Options.UseFont = True
        Me.LabelControl40.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl40.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl40.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl40.TabIndex = 14
        Me.LabelControl40.Text = "Room 1"
        Me.LabelControl40.UseMnemonic = False
        '
        'TextEdit40
        '
        Me.TextEdit40.EditValue = "????"
        Me.TextEdit40.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit40.Name = "TextEdit40"
        Me.TextEdit40.Properties.AllowFocused = False
        Me.TextEdit40.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit40.Properties.Appearance.Options.UseFont = True
        Me.TextEdit40.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit40.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit40.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit40.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit40.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit40.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit40.Properties.ReadOnly = True
        Me.TextEdit40.Properties.UseReadOnlyAppearance = False
        Me.TextEdit40.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit40.TabIndex = 13
        Me.TextEdit40.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Controls.Add(Me.LabelControl26)
        Me.GroupControl3.Controls.Add(Me.LabelControl27)
        Me.GroupControl3.Controls.Add(Me.LabelControl28)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.TextEdit21)
        Me.GroupControl3.Controls.Add(Me.TextEdit22)
        Me.GroupControl3.Controls.Add(Me.TextEdit23)
        Me.GroupControl3.Controls.Add(Me.TextEdit24)
        Me.GroupControl3.Controls.Add(Me.TextEdit25)
        Me.GroupControl3.Controls.Add(Me.TextEdit26)
        Me.GroupControl3.Controls.Add(Me.TextEdit27)
        Me.GroupControl3.Controls.Add(Me.TextEdit28)
        Me.GroupControl3.Controls.Add(Me.TextEdit29)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Controls.Add(Me.TextEdit30)
        Me.GroupControl3.Location = New System.Drawing.Point(400, 16)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Room 1  Bank 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(0, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 15)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "L1"
        Me.Label3.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl21.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl21.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl21.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl21.AppearanceHovered.Options.UseFont = True
        Me.LabelControl21.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl21.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl21.AppearancePressed.Options.UseFont = True
        Me.LabelControl21.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl21.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl21.TabIndex = 32
        Me.LabelControl21.Text = "Room 10"
        Me.LabelControl21.UseMnemonic = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl22.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl22.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.AppearanceHovered.Options.UseFont = True
        Me.LabelControl22.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl22.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.AppearancePressed.Options.UseFont = True
        Me.LabelControl22.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl22.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl22.TabIndex = 31
        Me.LabelControl22.Text = "Room 9"
        Me.LabelControl22.UseMnemonic = False
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl23.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl23.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.AppearanceHovered.Options.UseFont = True
        Me.LabelControl23.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl23.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.AppearancePressed.Options.UseFont = True
        Me.LabelControl23.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl23.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl23.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl23.TabIndex = 30
        Me.LabelControl23.Text = "Room 8"
        Me.LabelControl23.UseMnemonic = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseBackColor = True
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl24.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl24.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl24.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl24.AppearanceHovered.Options.UseFont = True
        Me.LabelControl24.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl24.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl24.AppearancePressed.Options.UseFont = True
        Me.LabelControl24.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl24.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl24.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl24.TabIndex = 29
        Me.LabelControl24.Text = "Room 7"
        Me.LabelControl24.UseMnemonic = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseBackColor = True
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl25.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl25.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl25.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl25.AppearanceHovered.Options.UseFont = True
        Me.LabelControl25.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl25.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl25.AppearancePressed.Options.UseFont = True
        Me.LabelControl25.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl25.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl25.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl25.TabIndex = 28
        Me.LabelControl25.Text = "Room 6"
        Me.LabelControl25.UseMnemonic = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseBackColor = True
        Me.LabelControl26.Appearance.Options.UseFont = True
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
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl26.TabIndex = 27
        Me.LabelControl26.Text = "Room5"
        Me.LabelControl26.UseMnemonic = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseBackColor = True
        Me.LabelControl27.Appearance.Options.UseFont = True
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
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl27.TabIndex = 26
        Me.LabelControl27.Text = "Room 4"
        Me.LabelControl27.UseMnemonic = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseBackColor = True
        Me.LabelControl28.Appearance.Options.UseFont = True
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
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl28.TabIndex = 25
        Me.LabelControl28.Text = "Room 3"
        Me.LabelControl28.UseMnemonic = False
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseBackColor = True
        Me.LabelControl29.Appearance.Options.UseFont = True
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
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl29.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl29.TabIndex = 24
        Me.LabelControl29.Text = "Room 2"
        Me.LabelControl29.UseMnemonic = False
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "????"
        Me.TextEdit21.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.AllowFocused = False
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit21.Properties.Appearance.Options.UseFont = True
        Me.TextEdit21.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit21.Properties.ReadOnly = True
        Me.TextEdit21.Properties.UseReadOnlyAppearance = False
        Me.TextEdit21.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit21.TabIndex = 23
        Me.TextEdit21.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "????"
        Me.TextEdit22.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.AllowFocused = False
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit22.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit22.Properties.ReadOnly = True
        Me.TextEdit22.Properties.UseReadOnlyAppearance = False
        Me.TextEdit22.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit22.TabIndex = 22
        Me.TextEdit22.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "????"
        Me.TextEdit23.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.AllowFocused = False
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit23.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit23.Properties.ReadOnly = True
        Me.TextEdit23.Properties.UseReadOnlyAppearance = False
        Me.TextEdit23.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit23.TabIndex = 21
        Me.TextEdit23.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "????"
        Me.TextEdit24.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.AllowFocused = False
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit24.Properties.ReadOnly = True
        Me.TextEdit24.Properties.UseReadOnlyAppearance = False
        Me.TextEdit24.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit24.TabIndex = 20
        Me.TextEdit24.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "????"
        Me.TextEdit25.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.AllowFocused = False
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit25.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit25.Properties.ReadOnly = True
        Me.TextEdit25.Properties.UseReadOnlyAppearance = False
        Me.TextEdit25.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit25.TabIndex = 19
        Me.TextEdit25.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "????"
        Me.TextEdit26.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.AllowFocused = False
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit26.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit26.Properties.ReadOnly = True
        Me.TextEdit26.Properties.UseReadOnlyAppearance = False
        Me.TextEdit26.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit26.TabIndex = 18
        Me.TextEdit26.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "????"
        Me.TextEdit27.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.AllowFocused = False
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit27.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit27.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit27.Properties.ReadOnly = True
        Me.TextEdit27.Properties.UseReadOnlyAppearance = False
        Me.TextEdit27.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit27.TabIndex = 17
        Me.TextEdit27.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "????"
        Me.TextEdit28.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.AllowFocused = False
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit28.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit28.Properties.ReadOnly = True
        Me.TextEdit28.Properties.UseReadOnlyAppearance = False
        Me.TextEdit28.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit28.TabIndex = 16
        Me.TextEdit28.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit29
        '
        Me.TextEdit29.EditValue = "????"
        Me.TextEdit29.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.AllowFocused = False
        Me.TextEdit29.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit29.Properties.Appearance.Options.UseFont = True
        Me.TextEdit29.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit29.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit29.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit29.Properties.ReadOnly = True
        Me.TextEdit29.Properties.UseReadOnlyAppearance = False
        Me.TextEdit29.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit29.TabIndex = 15
        Me.TextEdit29.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseBackColor = True
        Me.LabelControl30.Appearance.Options.UseFont = True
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
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl30.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl30.TabIndex = 14
        Me.LabelControl30.Text = "Room 1"
        Me.LabelControl30.UseMnemonic = False
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "????"
        Me.TextEdit30.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.AllowFocused = False
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
