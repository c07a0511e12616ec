Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseBackColor = True
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseTextOptions = True
        Me.LabelControl68.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl68.AppearanceDisabled
        '
        Me.LabelControl68.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl68.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl68.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl68.AppearanceHovered
        '
        Me.LabelControl68.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearanceHovered.Options.UseFont = True
        Me.LabelControl68.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl68.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl68.AppearancePressed
        '
        Me.LabelControl68.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl68.AppearancePressed.Options.UseFont = True
        Me.LabelControl68.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl68.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl68.TabIndex = 25
        Me.LabelControl68.Text = "Room 3"
        Me.LabelControl68.UseMnemonic = False
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.Options.UseBackColor = True
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl69.AppearanceDisabled
        '
        Me.LabelControl69.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl69.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl69.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl69.AppearanceHovered
        '
        Me.LabelControl69.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearanceHovered.Options.UseFont = True
        Me.LabelControl69.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl69.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl69.AppearancePressed
        '
        Me.LabelControl69.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl69.AppearancePressed.Options.UseFont = True
        Me.LabelControl69.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl69.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl69.TabIndex = 24
        Me.LabelControl69.Text = "Room 2"
        Me.LabelControl69.UseMnemonic = False
        '
        'TextEdit61
        '
        Me.TextEdit61.EditValue = "????"
        Me.TextEdit61.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit61.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit61.Name = "TextEdit61"
        Me.TextEdit61.Properties.AllowFocused = False
        Me.TextEdit61.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit61.Properties.Appearance.Options.UseFont = True
        Me.TextEdit61.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit61.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit61.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit61.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit61.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit61.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit61.Properties.ReadOnly = True
        Me.TextEdit61.Properties.UseReadOnlyAppearance = False
        Me.TextEdit61.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit61.TabIndex = 23
        Me.TextEdit61.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit62
        '
        Me.TextEdit62.EditValue = "????"
        Me.TextEdit62.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit62.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit62.Name = "TextEdit62"
        Me.TextEdit62.Properties.AllowFocused = False
        Me.TextEdit62.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit62.Properties.Appearance.Options.UseFont = True
        Me.TextEdit62.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit62.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit62.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit62.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit62.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit62.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit62.Properties.ReadOnly = True
        Me.TextEdit62.Properties.UseReadOnlyAppearance = False
        Me.TextEdit62.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit62.TabIndex = 22
        Me.TextEdit62.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit63
        '
        Me.TextEdit63.EditValue = "????"
        Me.TextEdit63.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit63.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit63.Name = "TextEdit63"
        Me.TextEdit63.Properties.AllowFocused = False
        Me.TextEdit63.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit63.Properties.Appearance.Options.UseFont = True
        Me.TextEdit63.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit63.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit63.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit63.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit63.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit63.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit63.Properties.ReadOnly = True
        Me.TextEdit63.Properties.UseReadOnlyAppearance = False
        Me.TextEdit63.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit63.TabIndex = 21
        Me.TextEdit63.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit64
        '
        Me.TextEdit64.EditValue = "????"
        Me.TextEdit64.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit64.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit64.Name = "TextEdit64"
        Me.TextEdit64.Properties.AllowFocused = False
        Me.TextEdit64.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit64.Properties.Appearance.Options.UseFont = True
        Me.TextEdit64.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit64.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit64.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit64.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit64.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit64.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit64.Properties.ReadOnly = True
        Me.TextEdit64.Properties.UseReadOnlyAppearance = False
        Me.TextEdit64.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit64.TabIndex = 20
        Me.TextEdit64.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit65
        '
        Me.TextEdit65.EditValue = "????"
        Me.TextEdit65.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit65.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit65.Name = "TextEdit65"
        Me.TextEdit65.Properties.AllowFocused = False
        Me.TextEdit65.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit65.Properties.Appearance.Options.UseFont = True
        Me.TextEdit65.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit65.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit65.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit65.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit65.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit65.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit65.Properties.ReadOnly = True
        Me.TextEdit65.Properties.UseReadOnlyAppearance = False
        Me.TextEdit65.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit65.TabIndex = 19
        Me.TextEdit65.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit66
        '
        Me.TextEdit66.EditValue = "????"
        Me.TextEdit66.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit66.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit66.Name = "TextEdit66"
        Me.TextEdit66.Properties.AllowFocused = False
        Me.TextEdit66.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit66.Properties.Appearance.Options.UseFont = True
        Me.TextEdit66.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit66.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit66.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit66.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit66.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit66.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit66.Properties.ReadOnly = True
        Me.TextEdit66.Properties.UseReadOnlyAppearance = False
        Me.TextEdit66.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit66.TabIndex = 18
        Me.TextEdit66.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit67
        '
        Me.TextEdit67.EditValue = "????"
        Me.TextEdit67.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit67.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit67.Name = "TextEdit67"
        Me.TextEdit67.Properties.AllowFocused = False
        Me.TextEdit67.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit67.Properties.Appearance.Options.UseFont = True
        Me.TextEdit67.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit67.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit67.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit67.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit67.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit67.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit67.Properties.ReadOnly = True
        Me.TextEdit67.Properties.UseReadOnlyAppearance = False
        Me.TextEdit67.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit67.TabIndex = 17
        Me.TextEdit67.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit68
        '
        Me.TextEdit68.EditValue = "????"
        Me.TextEdit68.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit68.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit68.Name = "TextEdit68"
        Me.TextEdit68.Properties.AllowFocused = False
        Me.TextEdit68.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit68.Properties.Appearance.Options.UseFont = True
        Me.TextEdit68.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit68.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit68.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit68.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit68.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit68.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit68.Properties.ReadOnly = True
        Me.TextEdit68.Properties.UseReadOnlyAppearance = False
        Me.TextEdit68.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit68.TabIndex = 16
        Me.TextEdit68.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit69
        '
        Me.TextEdit69.EditValue = "????"
        Me.TextEdit69.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit69.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit69.Name = "TextEdit69"
        Me.TextEdit69.Properties.AllowFocused = False
        Me.TextEdit69.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit69.Properties.Appearance.Options.UseFont = True
        Me.TextEdit69.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit69.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit69.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit69.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit69.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit69.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit69.Properties.ReadOnly = True
        Me.TextEdit69.Properties.UseReadOnlyAppearance = False
        Me.TextEdit69.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit69.TabIndex = 15
        Me.TextEdit69.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.Options.UseBackColor = True
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl70.AppearanceDisabled
        '
        Me.LabelControl70.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl70.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl70.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl70.AppearanceHovered
        '
        Me.LabelControl70.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearanceHovered.Options.UseFont = True
        Me.LabelControl70.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl70.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl70.AppearancePressed
        '
        Me.LabelControl70.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl70.AppearancePressed.Options.UseFont = True
        Me.LabelControl70.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl70.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl70.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl70.TabIndex = 14
        Me.LabelControl70.Text = "Room 1"
        Me.LabelControl70.UseMnemonic = False
        '
        'TextEdit70
        '
        Me.TextEdit70.EditValue = "????"
        Me.TextEdit70.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit70.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit70.Name = "TextEdit70"
        Me.TextEdit70.Properties.AllowFocused = False
        Me.TextEdit70.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit70.Properties.Appearance.Options.UseFont = True
        Me.TextEdit70.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit70.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit70.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit70.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit70.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit70.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit70.Properties.ReadOnly = True
        Me.TextEdit70.Properties.UseReadOnlyAppearance = False
        Me.TextEdit70.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit70.TabIndex = 13
        Me.TextEdit70.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl6
        '
        Me.GroupControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.Appearance.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl6.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl6.Controls.Add(Me.Label6)
        Me.GroupControl6.Controls.Add(Me.LabelControl51)
        Me.GroupControl6.Controls.Add(Me.LabelControl52)
        Me.GroupControl6.Controls.Add(Me.LabelControl53)
        Me.GroupControl6.Controls.Add(Me.LabelControl54)
        Me.GroupControl6.Controls.Add(Me.LabelControl55)
        Me.GroupControl6.Controls.Add(Me.LabelControl56)
        Me.GroupControl6.Controls.Add(Me.LabelControl57)
        Me.GroupControl6.Controls.Add(Me.LabelControl58)
        Me.GroupControl6.Controls.Add(Me.LabelControl59)
        Me.GroupControl6.Controls.Add(Me.TextEdit51)
        Me.GroupControl6.Controls.Add(Me.TextEdit52)
        Me.GroupControl6.Controls.Add(Me.TextEdit53)
        Me.GroupControl6.Controls.Add(Me.TextEdit54)
        Me.GroupControl6.Controls.Add(Me.TextEdit55)
        Me.GroupControl6.Controls.Add(Me.TextEdit56)
        Me.GroupControl6.Controls.Add(Me.TextEdit57)
        Me.GroupControl6.Controls.Add(Me.TextEdit58)
        Me.GroupControl6.Controls.Add(Me.TextEdit59)
        Me.GroupControl6.Controls.Add(Me.LabelControl60)
        Me.GroupControl6.Controls.Add(Me.TextEdit60)
        Me.GroupControl6.Location = New System.Drawing.Point(16, 264)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Room 1  Bank 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(0, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 15)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "L1"
        Me.Label6.Visible = False
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.Options.UseBackColor = True
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseTextOptions = True
        Me.LabelControl51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl51.AppearanceDisabled
        '
        Me.LabelControl51.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl51.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl51.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl51.AppearanceHovered
        '
        Me.LabelControl51.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearanceHovered.Options.UseFont = True
        Me.LabelControl51.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl51.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl51.AppearancePressed
        '
        Me.LabelControl51.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl51.AppearancePressed.Options.UseFont = True
        Me.LabelControl51.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl51.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl51.TabIndex = 32
        Me.LabelControl51.Text = "Room 10"
        Me.LabelControl51.UseMnemonic = False
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseBackColor = True
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseTextOptions = True
        Me.LabelControl52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl52.AppearanceDisabled
        '
        Me.LabelControl52.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl52.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl52.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl52.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl52.AppearanceHovered
        '
        Me.LabelControl52.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl52.AppearanceHovered.Options.UseFont = True
        Me.LabelControl52.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl52.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl52.AppearancePressed
        '
        Me.LabelControl52.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl52.AppearancePressed.Options.UseFont = True
        Me.LabelControl52.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl52.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl52.TabIndex = 31
        Me.LabelControl52.Text = "Room 9"
        Me.LabelControl52.UseMnemonic = False
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.Options.UseBackColor = True
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl53.AppearanceDisabled
        '
        Me.LabelControl53.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl53.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl53.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl53.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl53.AppearanceHovered
        '
        Me.LabelControl53.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl53.AppearanceHovered.Options.UseFont = True
        Me.LabelControl53.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl53.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl53.AppearancePressed
        '
        Me.LabelControl53.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl53.AppearancePressed.Options.UseFont = True
        Me.LabelControl53.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl53.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl53.TabIndex = 30
        Me.LabelControl53.Text = "Room 8"
        Me.LabelControl53.UseMnemonic = False
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseBackColor = True
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl54.AppearanceDisabled
        '
        Me.LabelControl54.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl54.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl54.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl54.AppearanceHovered
        '
        Me.LabelControl54.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearanceHovered.Options.UseFont = True
        Me.LabelControl54.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl54.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl54.AppearancePressed
        '
        Me.LabelControl54.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl54.AppearancePressed.Options.UseFont = True
        Me.LabelControl54.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl54.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl54.TabIndex = 29
        Me.LabelControl54.Text = "Room 7"
        Me.LabelControl54.UseMnemonic = False
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseBackColor = True
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl55.AppearanceDisabled
        '
        Me.LabelControl55.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl55.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl55.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl55.AppearanceHovered
        '
        Me.LabelControl55.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearanceHovered.Options.UseFont = True
        Me.LabelControl55.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl55.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl55.AppearancePressed
        '
        Me.LabelControl55.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl55.AppearancePressed.Options.UseFont = True
        Me.LabelControl55.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl55.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl55.TabIndex = 28
        Me.LabelControl55.Text = "Room 6"
        Me.LabelControl55.UseMnemonic = False
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseBackColor = True
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl56.AppearanceDisabled
        '
        Me.LabelControl56.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl56.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl56.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl56.AppearanceHovered
        '
        Me.LabelControl56.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearanceHovered.Options.UseFont = True
        Me.LabelControl56.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl56.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl56.AppearancePressed
        '
        Me.LabelControl56.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl56.AppearancePressed.Options.UseFont = True
        Me.LabelControl56.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl56.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl56.TabIndex = 27
        Me.LabelControl56.Text = "Room5"
        Me.LabelControl56.UseMnemonic = False
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseBackColor = True
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl57.AppearanceDisabled
        '
        Me.LabelControl57.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl57.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl57.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl57.AppearanceHovered
        '
        Me.LabelControl57.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearanceHovered.Options.UseFont = True
        Me.LabelControl57.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl57.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl57.AppearancePressed
        '
        Me.LabelControl57.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl57.AppearancePressed.Options.UseFont = True
        Me.LabelControl57.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl57.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl57.TabIndex = 26
        Me.LabelControl57.Text = "Room 4"
        Me.LabelControl57.UseMnemonic = False
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.Options.UseBackColor = True
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl58.AppearanceDisabled
        '
        Me.LabelControl58.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl58.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl58.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl58.AppearanceHovered
        '
        Me.LabelControl58.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearanceHovered.Options.UseFont = True
        Me.LabelControl58.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl58.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl58.AppearancePressed
        '
        Me.LabelControl58.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl58.AppearancePressed.Options.UseFont = True
        Me.LabelControl58.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl58.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl58.TabIndex = 25
        Me.LabelControl58.Text = "Room 3"
        Me.LabelControl58.UseMnemonic = False
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseBackColor = True
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl59.AppearanceDisabled
        '
        Me.LabelControl59.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl59.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl59.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl59.AppearanceHovered
        '
        Me.LabelControl59.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearanceHovered.Options.UseFont = True
        Me.LabelControl59.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl59.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        '
        'LabelControl59.AppearancePressed
        '
        Me.LabelControl59.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl59.AppearancePressed.Options.UseFont = True
        Me.LabelControl59.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl59.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl59.TabIndex = 24
        Me.LabelControl59.Text = "Room 2"
        Me.LabelControl59.UseMnemonic = False
        '
        'TextEdit51
        '
        Me.TextEdit51.EditValue = "????"
        Me.TextEdit51.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit51.Name = "TextEdit51"
        Me.TextEdit51.Properties.AllowFocused = False
        Me.TextEdit51.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit51.Properties.Appearance.Options.UseFont = True
        Me.TextEdit51.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit51.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit51.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit51.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit51.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

End Class
