Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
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
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl104.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl104.TabIndex = 29
        Me.LabelControl104.Text = "Room 7"
        Me.LabelControl104.UseMnemonic = False
        '
        'LabelControl105
        '
        Me.LabelControl105.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl105.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl105.Appearance.Options.UseBackColor = True
        Me.LabelControl105.Appearance.Options.UseFont = True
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
        Me.LabelControl105.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl105.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl105.TabIndex = 28
        Me.LabelControl105.Text = "Room 6"
        Me.LabelControl105.UseMnemonic = False
        '
        'LabelControl106
        '
        Me.LabelControl106.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl106.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl106.Appearance.Options.UseBackColor = True
        Me.LabelControl106.Appearance.Options.UseFont = True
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
        Me.LabelControl106.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl106.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl106.TabIndex = 27
        Me.LabelControl106.Text = "Room5"
        Me.LabelControl106.UseMnemonic = False
        '
        'LabelControl107
        '
        Me.LabelControl107.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.Options.UseBackColor = True
        Me.LabelControl107.Appearance.Options.UseFont = True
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
        Me.LabelControl107.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl107.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl107.TabIndex = 26
        Me.LabelControl107.Text = "Room 4"
        Me.LabelControl107.UseMnemonic = False
        '
        'LabelControl108
        '
        Me.LabelControl108.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl108.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl108.Appearance.Options.UseBackColor = True
        Me.LabelControl108.Appearance.Options.UseFont = True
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
        Me.LabelControl108.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl108.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl108.TabIndex = 25
        Me.LabelControl108.Text = "Room 3"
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
        Me.LabelControl109.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl109.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl109.TabIndex = 24
        Me.LabelControl109.Text = "Room 2"
        Me.LabelControl109.UseMnemonic = False
        '
        'TextEdit101
        '
        Me.TextEdit101.EditValue = "????"
        Me.TextEdit101.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit101.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit101.Name = "TextEdit101"
        Me.TextEdit101.Properties.AllowFocused = False
        Me.TextEdit101.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit101.Properties.Appearance.Options.UseFont = True
        Me.TextEdit101.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit101.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit101.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit101.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit101.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit101.Properties.ReadOnly = True
        Me.TextEdit101.Properties.UseReadOnlyAppearance = False
        Me.TextEdit101.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit101.TabIndex = 23
        Me.TextEdit101.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit102
        '
        Me.TextEdit102.EditValue = "????"
        Me.TextEdit102.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit102.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit102.Name = "TextEdit102"
        Me.TextEdit102.Properties.AllowFocused = False
        Me.TextEdit102.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit102.Properties.Appearance.Options.UseFont = True
        Me.TextEdit102.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit102.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit102.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit102.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit102.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit102.Properties.ReadOnly = True
        Me.TextEdit102.Properties.UseReadOnlyAppearance = False
        Me.TextEdit102.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit102.TabIndex = 22
        Me.TextEdit102.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit103
        '
        Me.TextEdit103.EditValue = "????"
        Me.TextEdit103.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit103.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit103.Name = "TextEdit103"
        Me.TextEdit103.Properties.AllowFocused = False
        Me.TextEdit103.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit103.Properties.Appearance.Options.UseFont = True
        Me.TextEdit103.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit103.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit103.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit103.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit103.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit103.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit103.Properties.ReadOnly = True
        Me.TextEdit103.Properties.UseReadOnlyAppearance = False
        Me.TextEdit103.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit103.TabIndex = 21
        Me.TextEdit103.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit104
        '
        Me.TextEdit104.EditValue = "????"
        Me.TextEdit104.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit104.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit104.Name = "TextEdit104"
        Me.TextEdit104.Properties.AllowFocused = False
        Me.TextEdit104.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit104.Properties.Appearance.Options.UseFont = True
        Me.TextEdit104.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit104.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit104.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit104.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit104.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit104.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit104.Properties.ReadOnly = True
        Me.TextEdit104.Properties.UseReadOnlyAppearance = False
        Me.TextEdit104.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit104.TabIndex = 20
        Me.TextEdit104.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit105
        '
        Me.TextEdit105.EditValue = "????"
        Me.TextEdit105.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit105.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit105.Name = "TextEdit105"
        Me.TextEdit105.Properties.AllowFocused = False
        Me.TextEdit105.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit105.Properties.Appearance.Options.UseFont = True
        Me.TextEdit105.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit105.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit105.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit105.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit105.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit105.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit105.Properties.ReadOnly = True
        Me.TextEdit105.Properties.UseReadOnlyAppearance = False
        Me.TextEdit105.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit105.TabIndex = 19
        Me.TextEdit105.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit106
        '
        Me.TextEdit106.EditValue = "????"
        Me.TextEdit106.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit106.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit106.Name = "TextEdit106"
        Me.TextEdit106.Properties.AllowFocused = False
        Me.TextEdit106.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit106.Properties.Appearance.Options.UseFont = True
        Me.TextEdit106.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit106.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit106.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit106.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit106.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit106.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit106.Properties.ReadOnly = True
        Me.TextEdit106.Properties.UseReadOnlyAppearance = False
        Me.TextEdit106.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit106.TabIndex = 18
        Me.TextEdit106.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit107
        '
        Me.TextEdit107.EditValue = "????"
        Me.TextEdit107.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit107.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit107.Name = "TextEdit107"
        Me.TextEdit107.Properties.AllowFocused = False
        Me.TextEdit107.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit107.Properties.Appearance.Options.UseFont = True
        Me.TextEdit107.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit107.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit107.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit107.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit107.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit107.Properties.ReadOnly = True
        Me.TextEdit107.Properties.UseReadOnlyAppearance = False
        Me.TextEdit107.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit107.TabIndex = 17
        Me.TextEdit107.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit108
        '
        Me.TextEdit108.EditValue = "????"
        Me.TextEdit108.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit108.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit108.Name = "TextEdit108"
        Me.TextEdit108.Properties.AllowFocused = False
        Me.TextEdit108.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit108.Properties.Appearance.Options.UseFont = True
        Me.TextEdit108.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit108.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit108.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit108.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit108.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit108.Properties.ReadOnly = True
        Me.TextEdit108.Properties.UseReadOnlyAppearance = False
        Me.TextEdit108.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit108.TabIndex = 16
        Me.TextEdit108.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit109
        '
        Me.TextEdit109.EditValue = "????"
        Me.TextEdit109.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit109.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit109.Name = "TextEdit109"
        Me.TextEdit109.Properties.AllowFocused = False
        Me.TextEdit109.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit109.Properties.Appearance.Options.UseFont = True
        Me.TextEdit109.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit109.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit109.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit109.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit109.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit109.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit109.Properties.ReadOnly = True
        Me.TextEdit109.Properties.UseReadOnlyAppearance = False
        Me.TextEdit109.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit109.TabIndex = 15
        Me.TextEdit109.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl110
        '
        Me.LabelControl110.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.Options.UseBackColor = True
        Me.LabelControl110.Appearance.Options.UseFont = True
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
        Me.LabelControl110.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl110.TabIndex = 14
        Me.LabelControl110.Text = "Room 1"
        Me.LabelControl110.UseMnemonic = False
        '
        'TextEdit110
        '
        Me.TextEdit110.EditValue = "????"
        Me.TextEdit110.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit110.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit110.Name = "TextEdit110"
        Me.TextEdit110.Properties.AllowFocused = False
        Me.TextEdit110.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit110.Properties.Appearance.Options.UseFont = True
        Me.TextEdit110.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit110.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit110.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit110.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit110.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit110.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit110.Properties.ReadOnly = True
        Me.TextEdit110.Properties.UseReadOnlyAppearance = False
        Me.TextEdit110.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit110.TabIndex = 13
        Me.TextEdit110.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Status_Stopped
        '
        Me.Status_Stopped.Interval = 200000
        '
        'datain
        '
        Me.datain.Location = New System.Drawing.Point(489, 594)
        Me.datain.Multiline = True
        Me.datain.Name = "datain"
        Me.datain.Size = New System.Drawing.Size(824, 176)
        Me.datain.TabIndex = 166
        Me.datain.Visible = False
        '
        'FrmMultiRoomA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 824)
        Me.ControlBox = False
        Me.Controls.Add(Me.datain)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GridSelectRA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmMultiRoomA"
        Me.Text = "Compressor and Condenser Trending Status."
        CType(Me.GridSelectRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.TextEdit91.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit92.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit93.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit94.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit95.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit96.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit97.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit98.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit99.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.TextEdit81.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit82.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit83.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit84.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit85.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit86.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit87.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit88.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit89.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit90.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.TextEdit71.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit72.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit73.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit74.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit75.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit76.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit77.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit78.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit79.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit80.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.TextEdit61.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit62.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit63.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit66.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit67.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit68.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit69.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit70.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.TextEdit51.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit53.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit54.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit55.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit56.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit57.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit58.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit59.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.TextEdit41.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit43.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit44.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit46.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit47.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit48.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit49.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
