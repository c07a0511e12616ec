Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LabelControl82
        '
        Me.LabelControl82.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl82.TabIndex = 31
        Me.LabelControl82.Text = "Room 9"
        Me.LabelControl82.UseMnemonic = False
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.Options.UseBackColor = True
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseTextOptions = True
        Me.LabelControl83.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl83.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl83.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl83.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl83.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl83.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl83.AppearanceHovered.Options.UseFont = True
        Me.LabelControl83.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl83.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl83.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl83.AppearancePressed.Options.UseFont = True
        Me.LabelControl83.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl83.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl83.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl83.TabIndex = 30
        Me.LabelControl83.Text = "Room 8"
        Me.LabelControl83.UseMnemonic = False
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseBackColor = True
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Appearance.Options.UseTextOptions = True
        Me.LabelControl84.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl84.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl84.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl84.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl84.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl84.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl84.AppearanceHovered.Options.UseFont = True
        Me.LabelControl84.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl84.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl84.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl84.AppearancePressed.Options.UseFont = True
        Me.LabelControl84.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl84.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl84.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl84.TabIndex = 29
        Me.LabelControl84.Text = "Room 7"
        Me.LabelControl84.UseMnemonic = False
        '
        'LabelControl85
        '
        Me.LabelControl85.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl85.Appearance.Options.UseBackColor = True
        Me.LabelControl85.Appearance.Options.UseFont = True
        Me.LabelControl85.Appearance.Options.UseTextOptions = True
        Me.LabelControl85.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl85.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl85.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl85.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl85.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl85.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl85.AppearanceHovered.Options.UseFont = True
        Me.LabelControl85.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl85.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl85.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl85.AppearancePressed.Options.UseFont = True
        Me.LabelControl85.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl85.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl85.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl85.TabIndex = 28
        Me.LabelControl85.Text = "Room 6"
        Me.LabelControl85.UseMnemonic = False
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl86.Appearance.Options.UseBackColor = True
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Appearance.Options.UseTextOptions = True
        Me.LabelControl86.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl86.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl86.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl86.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl86.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl86.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl86.AppearanceHovered.Options.UseFont = True
        Me.LabelControl86.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl86.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl86.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl86.AppearancePressed.Options.UseFont = True
        Me.LabelControl86.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl86.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl86.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl86.TabIndex = 27
        Me.LabelControl86.Text = "Room5"
        Me.LabelControl86.UseMnemonic = False
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl87.Appearance.Options.UseBackColor = True
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Appearance.Options.UseTextOptions = True
        Me.LabelControl87.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl87.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl87.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl87.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl87.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl87.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl87.AppearanceHovered.Options.UseFont = True
        Me.LabelControl87.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl87.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl87.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl87.AppearancePressed.Options.UseFont = True
        Me.LabelControl87.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl87.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl87.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl87.TabIndex = 26
        Me.LabelControl87.Text = "Room 4"
        Me.LabelControl87.UseMnemonic = False
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.Options.UseBackColor = True
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseTextOptions = True
        Me.LabelControl88.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl88.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl88.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl88.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl88.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl88.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl88.AppearanceHovered.Options.UseFont = True
        Me.LabelControl88.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl88.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl88.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl88.AppearancePressed.Options.UseFont = True
        Me.LabelControl88.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl88.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl88.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl88.TabIndex = 25
        Me.LabelControl88.Text = "Room 3"
        Me.LabelControl88.UseMnemonic = False
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.Options.UseBackColor = True
        Me.LabelControl89.Appearance.Options.UseFont = True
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
        Me.LabelControl89.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl89.TabIndex = 24
        Me.LabelControl89.Text = "Room 2"
        Me.LabelControl89.UseMnemonic = False
        '
        'TextEdit81
        '
        Me.TextEdit81.EditValue = "????"
        Me.TextEdit81.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit81.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit81.Name = "TextEdit81"
        Me.TextEdit81.Properties.AllowFocused = False
        Me.TextEdit81.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit81.Properties.Appearance.Options.UseFont = True
        Me.TextEdit81.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit81.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit81.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit81.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit81.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit81.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit81.Properties.ReadOnly = True
        Me.TextEdit81.Properties.UseReadOnlyAppearance = False
        Me.TextEdit81.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit81.TabIndex = 23
        Me.TextEdit81.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit82
        '
        Me.TextEdit82.EditValue = "????"
        Me.TextEdit82.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit82.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit82.Name = "TextEdit82"
        Me.TextEdit82.Properties.AllowFocused = False
        Me.TextEdit82.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit82.Properties.Appearance.Options.UseFont = True
        Me.TextEdit82.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit82.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit82.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit82.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit82.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit82.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit82.Properties.ReadOnly = True
        Me.TextEdit82.Properties.UseReadOnlyAppearance = False
        Me.TextEdit82.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit82.TabIndex = 22
        Me.TextEdit82.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit83
        '
        Me.TextEdit83.EditValue = "????"
        Me.TextEdit83.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit83.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit83.Name = "TextEdit83"
        Me.TextEdit83.Properties.AllowFocused = False
        Me.TextEdit83.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit83.Properties.Appearance.Options.UseFont = True
        Me.TextEdit83.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit83.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit83.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit83.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit83.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit83.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit83.Properties.ReadOnly = True
        Me.TextEdit83.Properties.UseReadOnlyAppearance = False
        Me.TextEdit83.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit83.TabIndex = 21
        Me.TextEdit83.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit84
        '
        Me.TextEdit84.EditValue = "????"
        Me.TextEdit84.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit84.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit84.Name = "TextEdit84"
        Me.TextEdit84.Properties.AllowFocused = False
        Me.TextEdit84.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit84.Properties.Appearance.Options.UseFont = True
        Me.TextEdit84.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit84.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit84.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit84.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit84.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit84.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit84.Properties.ReadOnly = True
        Me.TextEdit84.Properties.UseReadOnlyAppearance = False
        Me.TextEdit84.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit84.TabIndex = 20
        Me.TextEdit84.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit85
        '
        Me.TextEdit85.EditValue = "????"
        Me.TextEdit85.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit85.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit85.Name = "TextEdit85"
        Me.TextEdit85.Properties.AllowFocused = False
        Me.TextEdit85.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit85.Properties.Appearance.Options.UseFont = True
        Me.TextEdit85.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit85.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit85.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit85.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit85.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit85.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit85.Properties.ReadOnly = True
        Me.TextEdit85.Properties.UseReadOnlyAppearance = False
        Me.TextEdit85.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit85.TabIndex = 19
        Me.TextEdit85.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit86
        '
        Me.TextEdit86.EditValue = "????"
        Me.TextEdit86.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit86.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit86.Name = "TextEdit86"
        Me.TextEdit86.Properties.AllowFocused = False
        Me.TextEdit86.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit86.Properties.Appearance.Options.UseFont = True
        Me.TextEdit86.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit86.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit86.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit86.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit86.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit86.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit86.Properties.ReadOnly = True
        Me.TextEdit86.Properties.UseReadOnlyAppearance = False
        Me.TextEdit86.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit86.TabIndex = 18
        Me.TextEdit86.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit87
        '
        Me.TextEdit87.EditValue = "????"
        Me.TextEdit87.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit87.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit87.Name = "TextEdit87"
        Me.TextEdit87.Properties.AllowFocused = False
        Me.TextEdit87.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit87.Properties.Appearance.Options.UseFont = True
        Me.TextEdit87.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit87.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit87.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit87.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit87.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit87.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit87.Properties.ReadOnly = True
        Me.TextEdit87.Properties.UseReadOnlyAppearance = False
        Me.TextEdit87.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit87.TabIndex = 17
        Me.TextEdit87.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit88
        '
        Me.TextEdit88.EditValue = "????"
        Me.TextEdit88.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit88.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit88.Name = "TextEdit88"
        Me.TextEdit88.Properties.AllowFocused = False
        Me.TextEdit88.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit88.Properties.Appearance.Options.UseFont = True
        Me.TextEdit88.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit88.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit88.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit88.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit88.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit88.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit88.Properties.ReadOnly = True
        Me.TextEdit88.Properties.UseReadOnlyAppearance = False
        Me.TextEdit88.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit88.TabIndex = 16
        Me.TextEdit88.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit89
        '
        Me.TextEdit89.EditValue = "????"
        Me.TextEdit89.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit89.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit89.Name = "TextEdit89"
        Me.TextEdit89.Properties.AllowFocused = False
        Me.TextEdit89.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit89.Properties.Appearance.Options.UseFont = True
        Me.TextEdit89.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit89.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit89.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit89.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit89.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit89.Properties.ReadOnly = True
        Me.TextEdit89.Properties.UseReadOnlyAppearance = False
        Me.TextEdit89.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit89.TabIndex = 15
        Me.TextEdit89.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.Options.UseBackColor = True
        Me.LabelControl90.Appearance.Options.UseFont = True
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
        Me.LabelControl90.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl90.TabIndex = 14
        Me.LabelControl90.Text = "Room 1"
        Me.LabelControl90.UseMnemonic = False
        '
        'TextEdit90
        '
        Me.TextEdit90.EditValue = "????"
        Me.TextEdit90.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit90.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit90.Name = "TextEdit90"
        Me.TextEdit90.Properties.AllowFocused = False
        Me.TextEdit90.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit90.Properties.Appearance.Options.UseFont = True
        Me.TextEdit90.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit90.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit90.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit90.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit90.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit90.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit90.Properties.ReadOnly = True
        Me.TextEdit90.Properties.UseReadOnlyAppearance = False
        Me.TextEdit90.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit90.TabIndex = 13
        Me.TextEdit90.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl8
        '
        Me.GroupControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.Appearance.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl8.Controls.Add(Me.Label8)
        Me.GroupControl8.Controls.Add(Me.LabelControl71)
        Me.GroupControl8.Controls.Add(Me.LabelControl72)
        Me.GroupControl8.Controls.Add(Me.LabelControl73)
        Me.GroupControl8.Controls.Add(Me.LabelControl74)
        Me.GroupControl8.Controls.Add(Me.LabelControl75)
        Me.GroupControl8.Controls.Add(Me.LabelControl76)
        Me.GroupControl8.Controls.Add(Me.LabelControl77)
        Me.GroupControl8.Controls.Add(Me.LabelControl78)
        Me.GroupControl8.Controls.Add(Me.LabelControl79)
        Me.GroupControl8.Controls.Add(Me.TextEdit71)
        Me.GroupControl8.Controls.Add(Me.TextEdit72)
        Me.GroupControl8.Controls.Add(Me.TextEdit73)
        Me.GroupControl8.Controls.Add(Me.TextEdit74)
        Me.GroupControl8.Controls.Add(Me.TextEdit75)
        Me.GroupControl8.Controls.Add(Me.TextEdit76)
        Me.GroupControl8.Controls.Add(Me.TextEdit77)
        Me.GroupControl8.Controls.Add(Me.TextEdit78)
        Me.GroupControl8.Controls.Add(Me.TextEdit79)
        Me.GroupControl8.Controls.Add(Me.LabelControl80)
        Me.GroupControl8.Controls.Add(Me.TextEdit80)
        Me.GroupControl8.Location = New System.Drawing.Point(400, 264)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl8.TabIndex = 7
        Me.GroupControl8.Text = "Room 1  Bank 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(0, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 15)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "L1"
        Me.Label8.Visible = False
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.Options.UseBackColor = True
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseTextOptions = True
        Me.LabelControl71.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl71.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl71.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearanceHovered.Options.UseFont = True
        Me.LabelControl71.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl71.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl71.AppearancePressed.Options.UseFont = True
        Me.LabelControl71.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl71.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl71.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl71.TabIndex = 32
        Me.LabelControl71.Text = "Room 10"
        Me.LabelControl71.UseMnemonic = False
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.Options.UseBackColor = True
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseTextOptions = True
        Me.LabelControl72.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl72.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl72.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearanceHovered.Options.UseFont = True
        Me.LabelControl72.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl72.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl72.AppearancePressed.Options.UseFont = True
        Me.LabelControl72.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl72.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl72.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl72.TabIndex = 31
        Me.LabelControl72.Text = "Room 9"
        Me.LabelControl72.UseMnemonic = False
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.Options.UseBackColor = True
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseTextOptions = True
        Me.LabelControl73.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl73.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl73.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearanceHovered.Options.UseFont = True
        Me.LabelControl73.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl73.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl73.AppearancePressed.Options.UseFont = True
        Me.LabelControl73.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl73.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl73.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl73.TabIndex = 30
        Me.LabelControl73.Text = "Room 8"
        Me.LabelControl73.UseMnemonic = False
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseBackColor = True
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseTextOptions = True
        Me.LabelControl74.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl74.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl74.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearanceHovered.Options.UseFont = True
        Me.LabelControl74.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl74.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl74.AppearancePressed.Options.UseFont = True
        Me.LabelControl74.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl74.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl74.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl74.TabIndex = 29
        Me.LabelControl74.Text = "Room 7"
        Me.LabelControl74.UseMnemonic = False
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseBackColor = True
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Appearance.Options.UseTextOptions = True
        Me.LabelControl75.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl75.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl75.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl75.AppearanceDisabled.Options.UseTextOptions = True
    End Sub

End Class
