Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextEdit45.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit45.Name = "TextEdit45"
        Me.TextEdit45.Properties.AllowFocused = False
        Me.TextEdit45.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit45.Properties.Appearance.Options.UseFont = True
        Me.TextEdit45.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit45.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit45.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit45.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit45.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit45.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit45.Properties.ReadOnly = True
        Me.TextEdit45.Properties.UseReadOnlyAppearance = False
        Me.TextEdit45.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit45.TabIndex = 19
        Me.TextEdit45.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit46
        '
        Me.TextEdit46.EditValue = "????"
        Me.TextEdit46.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit46.Name = "TextEdit46"
        Me.TextEdit46.Properties.AllowFocused = False
        Me.TextEdit46.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit46.Properties.Appearance.Options.UseFont = True
        Me.TextEdit46.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit46.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit46.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit46.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit46.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit46.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit46.Properties.ReadOnly = True
        Me.TextEdit46.Properties.UseReadOnlyAppearance = False
        Me.TextEdit46.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit46.TabIndex = 18
        Me.TextEdit46.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit47
        '
        Me.TextEdit47.EditValue = "????"
        Me.TextEdit47.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit47.Name = "TextEdit47"
        Me.TextEdit47.Properties.AllowFocused = False
        Me.TextEdit47.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit47.Properties.Appearance.Options.UseFont = True
        Me.TextEdit47.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit47.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit47.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit47.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit47.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit47.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit47.Properties.ReadOnly = True
        Me.TextEdit47.Properties.UseReadOnlyAppearance = False
        Me.TextEdit47.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit47.TabIndex = 17
        Me.TextEdit47.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit48
        '
        Me.TextEdit48.EditValue = "????"
        Me.TextEdit48.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit48.Name = "TextEdit48"
        Me.TextEdit48.Properties.AllowFocused = False
        Me.TextEdit48.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit48.Properties.Appearance.Options.UseFont = True
        Me.TextEdit48.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit48.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit48.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit48.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit48.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit48.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit48.Properties.ReadOnly = True
        Me.TextEdit48.Properties.UseReadOnlyAppearance = False
        Me.TextEdit48.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit48.TabIndex = 16
        Me.TextEdit48.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit49
        '
        Me.TextEdit49.EditValue = "????"
        Me.TextEdit49.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit49.Name = "TextEdit49"
        Me.TextEdit49.Properties.AllowFocused = False
        Me.TextEdit49.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit49.Properties.Appearance.Options.UseFont = True
        Me.TextEdit49.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit49.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit49.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit49.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit49.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit49.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit49.Properties.ReadOnly = True
        Me.TextEdit49.Properties.UseReadOnlyAppearance = False
        Me.TextEdit49.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit49.TabIndex = 15
        Me.TextEdit49.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseBackColor = True
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseTextOptions = True
        Me.LabelControl50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl50.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl50.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearanceHovered.Options.UseFont = True
        Me.LabelControl50.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl50.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl50.AppearancePressed.Options.UseFont = True
        Me.LabelControl50.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl50.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl50.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl50.TabIndex = 14
        Me.LabelControl50.Text = "Room 1"
        Me.LabelControl50.UseMnemonic = False
        '
        'TextEdit50
        '
        Me.TextEdit50.EditValue = "????"
        Me.TextEdit50.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit50.Name = "TextEdit50"
        Me.TextEdit50.Properties.AllowFocused = False
        Me.TextEdit50.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit50.Properties.Appearance.Options.UseFont = True
        Me.TextEdit50.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit50.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit50.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit50.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit50.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit50.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit50.Properties.ReadOnly = True
        Me.TextEdit50.Properties.UseReadOnlyAppearance = False
        Me.TextEdit50.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit50.TabIndex = 13
        Me.TextEdit50.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.Appearance.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl4.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Controls.Add(Me.LabelControl31)
        Me.GroupControl4.Controls.Add(Me.LabelControl32)
        Me.GroupControl4.Controls.Add(Me.LabelControl33)
        Me.GroupControl4.Controls.Add(Me.LabelControl34)
        Me.GroupControl4.Controls.Add(Me.LabelControl35)
        Me.GroupControl4.Controls.Add(Me.LabelControl36)
        Me.GroupControl4.Controls.Add(Me.LabelControl37)
        Me.GroupControl4.Controls.Add(Me.LabelControl38)
        Me.GroupControl4.Controls.Add(Me.LabelControl39)
        Me.GroupControl4.Controls.Add(Me.TextEdit31)
        Me.GroupControl4.Controls.Add(Me.TextEdit32)
        Me.GroupControl4.Controls.Add(Me.TextEdit33)
        Me.GroupControl4.Controls.Add(Me.TextEdit34)
        Me.GroupControl4.Controls.Add(Me.TextEdit35)
        Me.GroupControl4.Controls.Add(Me.TextEdit36)
        Me.GroupControl4.Controls.Add(Me.TextEdit37)
        Me.GroupControl4.Controls.Add(Me.TextEdit38)
        Me.GroupControl4.Controls.Add(Me.TextEdit39)
        Me.GroupControl4.Controls.Add(Me.LabelControl40)
        Me.GroupControl4.Controls.Add(Me.TextEdit40)
        Me.GroupControl4.Location = New System.Drawing.Point(592, 16)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Room 1  Bank 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 15)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "L1"
        Me.Label4.Visible = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseBackColor = True
        Me.LabelControl31.Appearance.Options.UseFont = True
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
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl31.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl31.TabIndex = 32
        Me.LabelControl31.Text = "Room 10"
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
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl32.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl32.TabIndex = 31
        Me.LabelControl32.Text = "Room 9"
        Me.LabelControl32.UseMnemonic = False
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseBackColor = True
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl33.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl33.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl33.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl33.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl33.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl33.AppearanceHovered.Options.UseFont = True
        Me.LabelControl33.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl33.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl33.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl33.AppearancePressed.Options.UseFont = True
        Me.LabelControl33.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl33.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl33.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl33.TabIndex = 30
        Me.LabelControl33.Text = "Room 8"
        Me.LabelControl33.UseMnemonic = False
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseBackColor = True
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl34.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl34.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl34.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl34.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl34.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl34.AppearanceHovered.Options.UseFont = True
        Me.LabelControl34.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl34.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl34.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl34.AppearancePressed.Options.UseFont = True
        Me.LabelControl34.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl34.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl34.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl34.TabIndex = 29
        Me.LabelControl34.Text = "Room 7"
        Me.LabelControl34.UseMnemonic = False
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseBackColor = True
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl35.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl35.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl35.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl35.AppearanceHovered.Options.UseFont = True
        Me.LabelControl35.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl35.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl35.AppearancePressed.Options.UseFont = True
        Me.LabelControl35.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl35.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl35.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl35.TabIndex = 28
        Me.LabelControl35.Text = "Room 6"
        Me.LabelControl35.UseMnemonic = False
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseBackColor = True
        Me.LabelControl36.Appearance.Options.UseFont = True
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
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl36.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl36.TabIndex = 27
        Me.LabelControl36.Text = "Room5"
        Me.LabelControl36.UseMnemonic = False
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseBackColor = True
        Me.LabelControl37.Appearance.Options.UseFont = True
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
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl37.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl37.TabIndex = 26
        Me.LabelControl37.Text = "Room 4"
        Me.LabelControl37.UseMnemonic = False
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseBackColor = True
        Me.LabelControl38.Appearance.Options.UseFont = True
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
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl38.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl38.TabIndex = 25
        Me.LabelControl38.Text = "Room 3"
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
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl39.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl39.TabIndex = 24
        Me.LabelControl39.Text = "Room 2"
        Me.LabelControl39.UseMnemonic = False
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "????"
        Me.TextEdit31.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.AllowFocused = False
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit31.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit31.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit31.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit31.Properties.ReadOnly = True
        Me.TextEdit31.Properties.UseReadOnlyAppearance = False
        Me.TextEdit31.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit31.TabIndex = 23
        Me.TextEdit31.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "????"
        Me.TextEdit32.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.AllowFocused = False
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit32.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit32.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit32.Properties.ReadOnly = True
        Me.TextEdit32.Properties.UseReadOnlyAppearance = False
        Me.TextEdit32.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit32.TabIndex = 22
        Me.TextEdit32.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "????"
        Me.TextEdit33.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.AllowFocused = False
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit33.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit33.Properties.ReadOnly = True
        Me.TextEdit33.Properties.UseReadOnlyAppearance = False
        Me.TextEdit33.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit33.TabIndex = 21
        Me.TextEdit33.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "????"
        Me.TextEdit34.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.AllowFocused = False
        Me.TextEdit34.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit34.Properties.Appearance.Options.UseFont = True
        Me.TextEdit34.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit34.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit34.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit34.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit34.Properties.ReadOnly = True
        Me.TextEdit34.Properties.UseReadOnlyAppearance = False
        Me.TextEdit34.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit34.TabIndex = 20
        Me.TextEdit34.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "????"
        Me.TextEdit35.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.AllowFocused = False
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit35.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit35.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit35.Properties.ReadOnly = True
        Me.TextEdit35.Properties.UseReadOnlyAppearance = False
        Me.TextEdit35.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit35.TabIndex = 19
        Me.TextEdit35.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit36
        '
        Me.TextEdit36.EditValue = "????"
        Me.TextEdit36.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.AllowFocused = False
        Me.TextEdit36.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit36.Properties.Appearance.Options.UseFont = True
        Me.TextEdit36.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit36.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit36.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit36.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit36.Properties.ReadOnly = True
        Me.TextEdit36.Properties.UseReadOnlyAppearance = False
        Me.TextEdit36.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit36.TabIndex = 18
        Me.TextEdit36.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit37
        '
        Me.TextEdit37.EditValue = "????"
        Me.TextEdit37.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Properties.AllowFocused = False
        Me.TextEdit37.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit37.Properties.Appearance.Options.UseFont = True
        Me.TextEdit37.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit37.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit37.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit37.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit37.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit37.Properties.ReadOnly = True
        Me.TextEdit37.Properties.UseReadOnlyAppearance = False
        Me.TextEdit37.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit37.TabIndex = 17
        Me.TextEdit37.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit38
        '
        Me.TextEdit38.EditValue = "????"
        Me.TextEdit38.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit38.Name = "TextEdit38"
        Me.TextEdit38.Properties.AllowFocused = False
        Me.TextEdit38.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
