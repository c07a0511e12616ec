Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'LabelControl111
        '
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl111.TabIndex = 32
        Me.LabelControl111.Text = "Room 10"
        Me.LabelControl111.UseMnemonic = False
        '
        'LabelControl112
        '
        Me.LabelControl112.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl112.Appearance.Options.UseBackColor = True
        Me.LabelControl112.Appearance.Options.UseFont = True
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
        Me.LabelControl112.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl112.TabIndex = 31
        Me.LabelControl112.Text = "Room 9"
        Me.LabelControl112.UseMnemonic = False
        '
        'LabelControl113
        '
        Me.LabelControl113.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl113.Appearance.Options.UseBackColor = True
        Me.LabelControl113.Appearance.Options.UseFont = True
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
        Me.LabelControl113.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl113.TabIndex = 30
        Me.LabelControl113.Text = "Room 8"
        Me.LabelControl113.UseMnemonic = False
        '
        'LabelControl114
        '
        Me.LabelControl114.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl114.Appearance.Options.UseBackColor = True
        Me.LabelControl114.Appearance.Options.UseFont = True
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
        Me.LabelControl114.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl114.TabIndex = 29
        Me.LabelControl114.Text = "Room 7"
        Me.LabelControl114.UseMnemonic = False
        '
        'LabelControl115
        '
        Me.LabelControl115.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl115.Appearance.Options.UseBackColor = True
        Me.LabelControl115.Appearance.Options.UseFont = True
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
        Me.LabelControl115.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl115.TabIndex = 28
        Me.LabelControl115.Text = "Room 6"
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
        Me.LabelControl116.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl116.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl116.TabIndex = 27
        Me.LabelControl116.Text = "Room5"
        Me.LabelControl116.UseMnemonic = False
        '
        'LabelControl117
        '
        Me.LabelControl117.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.Options.UseBackColor = True
        Me.LabelControl117.Appearance.Options.UseFont = True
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
        Me.LabelControl117.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl117.TabIndex = 26
        Me.LabelControl117.Text = "Room 4"
        Me.LabelControl117.UseMnemonic = False
        '
        'LabelControl118
        '
        Me.LabelControl118.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl118.Appearance.Options.UseBackColor = True
        Me.LabelControl118.Appearance.Options.UseFont = True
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
        Me.LabelControl118.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl118.TabIndex = 25
        Me.LabelControl118.Text = "Room 3"
        Me.LabelControl118.UseMnemonic = False
        '
        'LabelControl119
        '
        Me.LabelControl119.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl119.Appearance.Options.UseBackColor = True
        Me.LabelControl119.Appearance.Options.UseFont = True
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
        Me.LabelControl119.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl119.TabIndex = 24
        Me.LabelControl119.Text = "Room 2"
        Me.LabelControl119.UseMnemonic = False
        '
        'TextEdit111
        '
        Me.TextEdit111.EditValue = "????"
        Me.TextEdit111.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit111.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit111.Name = "TextEdit111"
        Me.TextEdit111.Properties.AllowFocused = False
        Me.TextEdit111.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit111.Properties.Appearance.Options.UseFont = True
        Me.TextEdit111.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit111.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit111.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit111.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit111.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit111.Properties.ReadOnly = True
        Me.TextEdit111.Properties.UseReadOnlyAppearance = False
        Me.TextEdit111.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit111.TabIndex = 23
        Me.TextEdit111.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit112
        '
        Me.TextEdit112.EditValue = "????"
        Me.TextEdit112.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit112.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit112.Name = "TextEdit112"
        Me.TextEdit112.Properties.AllowFocused = False
        Me.TextEdit112.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit112.Properties.Appearance.Options.UseFont = True
        Me.TextEdit112.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit112.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit112.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit112.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit112.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit112.Properties.ReadOnly = True
        Me.TextEdit112.Properties.UseReadOnlyAppearance = False
        Me.TextEdit112.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit112.TabIndex = 22
        Me.TextEdit112.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit113
        '
        Me.TextEdit113.EditValue = "????"
        Me.TextEdit113.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit113.Name = "TextEdit113"
        Me.TextEdit113.Properties.AllowFocused = False
        Me.TextEdit113.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit113.Properties.Appearance.Options.UseFont = True
        Me.TextEdit113.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit113.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit113.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit113.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit113.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit113.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit113.Properties.ReadOnly = True
        Me.TextEdit113.Properties.UseReadOnlyAppearance = False
        Me.TextEdit113.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit113.TabIndex = 21
        Me.TextEdit113.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit114
        '
        Me.TextEdit114.EditValue = "????"
        Me.TextEdit114.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit114.Name = "TextEdit114"
        Me.TextEdit114.Properties.AllowFocused = False
        Me.TextEdit114.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit114.Properties.Appearance.Options.UseFont = True
        Me.TextEdit114.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit114.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit114.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit114.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit114.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit114.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit114.Properties.ReadOnly = True
        Me.TextEdit114.Properties.UseReadOnlyAppearance = False
        Me.TextEdit114.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit114.TabIndex = 20
        Me.TextEdit114.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit115
        '
        Me.TextEdit115.EditValue = "????"
        Me.TextEdit115.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit115.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit115.Name = "TextEdit115"
        Me.TextEdit115.Properties.AllowFocused = False
        Me.TextEdit115.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit115.Properties.Appearance.Options.UseFont = True
        Me.TextEdit115.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit115.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit115.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit115.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit115.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit115.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit115.Properties.ReadOnly = True
        Me.TextEdit115.Properties.UseReadOnlyAppearance = False
        Me.TextEdit115.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit115.TabIndex = 19
        Me.TextEdit115.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit116
        '
        Me.TextEdit116.EditValue = "????"
        Me.TextEdit116.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit116.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit116.Name = "TextEdit116"
        Me.TextEdit116.Properties.AllowFocused = False
        Me.TextEdit116.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit116.Properties.Appearance.Options.UseFont = True
        Me.TextEdit116.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit116.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit116.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit116.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit116.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit116.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit116.Properties.ReadOnly = True
        Me.TextEdit116.Properties.UseReadOnlyAppearance = False
        Me.TextEdit116.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit116.TabIndex = 18
        Me.TextEdit116.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit117
        '
        Me.TextEdit117.EditValue = "????"
        Me.TextEdit117.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit117.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit117.Name = "TextEdit117"
        Me.TextEdit117.Properties.AllowFocused = False
        Me.TextEdit117.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit117.Properties.Appearance.Options.UseFont = True
        Me.TextEdit117.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit117.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit117.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit117.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit117.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit117.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit117.Properties.ReadOnly = True
        Me.TextEdit117.Properties.UseReadOnlyAppearance = False
        Me.TextEdit117.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit117.TabIndex = 17
        Me.TextEdit117.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit118
        '
        Me.TextEdit118.EditValue = "????"
        Me.TextEdit118.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit118.Name = "TextEdit118"
        Me.TextEdit118.Properties.AllowFocused = False
        Me.TextEdit118.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit118.Properties.Appearance.Options.UseFont = True
        Me.TextEdit118.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit118.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit118.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit118.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit118.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit118.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit118.Properties.ReadOnly = True
        Me.TextEdit118.Properties.UseReadOnlyAppearance = False
        Me.TextEdit118.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit118.TabIndex = 16
        Me.TextEdit118.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit119
        '
        Me.TextEdit119.EditValue = "????"
        Me.TextEdit119.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit119.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit119.Name = "TextEdit119"
        Me.TextEdit119.Properties.AllowFocused = False
        Me.TextEdit119.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit119.Properties.Appearance.Options.UseFont = True
        Me.TextEdit119.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit119.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit119.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit119.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit119.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit119.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit119.Properties.ReadOnly = True
        Me.TextEdit119.Properties.UseReadOnlyAppearance = False
        Me.TextEdit119.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit119.TabIndex = 15
        Me.TextEdit119.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl120
        '
        Me.LabelControl120.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl120.Appearance.Options.UseBackColor = True
        Me.LabelControl120.Appearance.Options.UseFont = True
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
        Me.LabelControl120.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl120.TabIndex = 14
        Me.LabelControl120.Text = "Room 1"
        Me.LabelControl120.UseMnemonic = False
        '
        'TextEdit120
        '
        Me.TextEdit120.EditValue = "????"
        Me.TextEdit120.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit120.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit120.Name = "TextEdit120"
        Me.TextEdit120.Properties.AllowFocused = False
        Me.TextEdit120.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit120.Properties.Appearance.Options.UseFont = True
        Me.TextEdit120.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit120.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit120.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit120.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit120.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit120.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit120.Properties.ReadOnly = True
        Me.TextEdit120.Properties.UseReadOnlyAppearance = False
        Me.TextEdit120.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit120.TabIndex = 13
        Me.TextEdit120.ToolTip = "The Control Temperature."
        '
        'GroupControl11
        '
        Me.GroupControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.Appearance.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl11.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl11.Controls.Add(Me.Label11)
        Me.GroupControl11.Controls.Add(Me.LabelControl101)
        Me.GroupControl11.Controls.Add(Me.LabelControl102)
        Me.GroupControl11.Controls.Add(Me.LabelControl103)
        Me.GroupControl11.Controls.Add(Me.LabelControl104)
        Me.GroupControl11.Controls.Add(Me.LabelControl105)
        Me.GroupControl11.Controls.Add(Me.LabelControl106)
        Me.GroupControl11.Controls.Add(Me.LabelControl107)
        Me.GroupControl11.Controls.Add(Me.LabelControl108)
        Me.GroupControl11.Controls.Add(Me.LabelControl109)
        Me.GroupControl11.Controls.Add(Me.TextEdit101)
        Me.GroupControl11.Controls.Add(Me.TextEdit102)
        Me.GroupControl11.Controls.Add(Me.TextEdit103)
        Me.GroupControl11.Controls.Add(Me.TextEdit104)
        Me.GroupControl11.Controls.Add(Me.TextEdit105)
        Me.GroupControl11.Controls.Add(Me.TextEdit106)
        Me.GroupControl11.Controls.Add(Me.TextEdit107)
        Me.GroupControl11.Controls.Add(Me.TextEdit108)
        Me.GroupControl11.Controls.Add(Me.TextEdit109)
        Me.GroupControl11.Controls.Add(Me.LabelControl110)
        Me.GroupControl11.Controls.Add(Me.TextEdit110)
        Me.GroupControl11.Location = New System.Drawing.Point(16, 16)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "Room 1  Bank 1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(0, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 15)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "L1"
        Me.Label11.Visible = False
        '
        'LabelControl101
        '
        Me.LabelControl101.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl101.Appearance.Options.UseBackColor = True
        Me.LabelControl101.Appearance.Options.UseFont = True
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
        Me.LabelControl101.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl101.TabIndex = 32
        Me.LabelControl101.Text = "Room 10"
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
        Me.LabelControl102.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl102.TabIndex = 31
        Me.LabelControl102.Text = "Room 9"
        Me.LabelControl102.UseMnemonic = False
        '
        'LabelControl103
        '
        Me.LabelControl103.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl103.Appearance.Options.UseBackColor = True
        Me.LabelControl103.Appearance.Options.UseFont = True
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
        Me.LabelControl103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl103.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl103.TabIndex = 30
        Me.LabelControl103.Text = "Room 8"
        Me.LabelControl103.UseMnemonic = False
        '
        'LabelControl104
        '
        Me.LabelControl104.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl104.Appearance.Options.UseBackColor = True
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Appearance.Options.UseTextOptions = True
    End Sub
End Class
