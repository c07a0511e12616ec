Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.GroupControl10.Controls.Add(Me.TextEdit91)
        Me.GroupControl10.Controls.Add(Me.TextEdit92)
        Me.GroupControl10.Controls.Add(Me.TextEdit93)
        Me.GroupControl10.Controls.Add(Me.TextEdit94)
        Me.GroupControl10.Controls.Add(Me.TextEdit95)
        Me.GroupControl10.Controls.Add(Me.TextEdit96)
        Me.GroupControl10.Controls.Add(Me.TextEdit97)
        Me.GroupControl10.Controls.Add(Me.TextEdit98)
        Me.GroupControl10.Controls.Add(Me.TextEdit99)
        Me.GroupControl10.Controls.Add(Me.LabelControl100)
        Me.GroupControl10.Controls.Add(Me.TextEdit100)
        Me.GroupControl10.Location = New System.Drawing.Point(784, 264)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl10.TabIndex = 9
        Me.GroupControl10.Text = "Room 1  Bank 1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(0, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 15)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "L1"
        Me.Label10.Visible = False
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.Options.UseBackColor = True
        Me.LabelControl91.Appearance.Options.UseFont = True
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
        Me.LabelControl91.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl91.TabIndex = 32
        Me.LabelControl91.Text = "Room 10"
        Me.LabelControl91.UseMnemonic = False
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.Options.UseBackColor = True
        Me.LabelControl92.Appearance.Options.UseFont = True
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
        Me.LabelControl92.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl92.TabIndex = 31
        Me.LabelControl92.Text = "Room 9"
        Me.LabelControl92.UseMnemonic = False
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.Options.UseBackColor = True
        Me.LabelControl93.Appearance.Options.UseFont = True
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
        Me.LabelControl93.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl93.TabIndex = 30
        Me.LabelControl93.Text = "Room 8"
        Me.LabelControl93.UseMnemonic = False
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.Options.UseBackColor = True
        Me.LabelControl94.Appearance.Options.UseFont = True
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
        Me.LabelControl94.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl94.TabIndex = 29
        Me.LabelControl94.Text = "Room 7"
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
        Me.LabelControl95.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl95.TabIndex = 28
        Me.LabelControl95.Text = "Room 6"
        Me.LabelControl95.UseMnemonic = False
        '
        'LabelControl96
        '
        Me.LabelControl96.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.Options.UseBackColor = True
        Me.LabelControl96.Appearance.Options.UseFont = True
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
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl96.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl96.TabIndex = 27
        Me.LabelControl96.Text = "Room5"
        Me.LabelControl96.UseMnemonic = False
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.Options.UseBackColor = True
        Me.LabelControl97.Appearance.Options.UseFont = True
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
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl97.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl97.TabIndex = 26
        Me.LabelControl97.Text = "Room 4"
        Me.LabelControl97.UseMnemonic = False
        '
        'LabelControl98
        '
        Me.LabelControl98.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.Options.UseBackColor = True
        Me.LabelControl98.Appearance.Options.UseFont = True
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
        Me.LabelControl98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl98.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl98.TabIndex = 25
        Me.LabelControl98.Text = "Room 3"
        Me.LabelControl98.UseMnemonic = False
        '
        'LabelControl99
        '
        Me.LabelControl99.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl99.Appearance.Options.UseBackColor = True
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Appearance.Options.UseTextOptions = True
        Me.LabelControl99.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl99.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl99.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearanceHovered.Options.UseFont = True
        Me.LabelControl99.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl99.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl99.AppearancePressed.Options.UseFont = True
        Me.LabelControl99.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl99.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl99.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl99.TabIndex = 24
        Me.LabelControl99.Text = "Room 2"
        Me.LabelControl99.UseMnemonic = False
        '
        'TextEdit91
        '
        Me.TextEdit91.EditValue = "????"
        Me.TextEdit91.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit91.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit91.Name = "TextEdit91"
        Me.TextEdit91.Properties.AllowFocused = False
        Me.TextEdit91.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit91.Properties.Appearance.Options.UseFont = True
        Me.TextEdit91.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit91.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit91.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit91.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit91.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit91.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit91.Properties.ReadOnly = True
        Me.TextEdit91.Properties.UseReadOnlyAppearance = False
        Me.TextEdit91.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit91.TabIndex = 23
        Me.TextEdit91.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit92
        '
        Me.TextEdit92.EditValue = "????"
        Me.TextEdit92.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit92.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit92.Name = "TextEdit92"
        Me.TextEdit92.Properties.AllowFocused = False
        Me.TextEdit92.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit92.Properties.Appearance.Options.UseFont = True
        Me.TextEdit92.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit92.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit92.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit92.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit92.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit92.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit92.Properties.ReadOnly = True
        Me.TextEdit92.Properties.UseReadOnlyAppearance = False
        Me.TextEdit92.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit92.TabIndex = 22
        Me.TextEdit92.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit93
        '
        Me.TextEdit93.EditValue = "????"
        Me.TextEdit93.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit93.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit93.Name = "TextEdit93"
        Me.TextEdit93.Properties.AllowFocused = False
        Me.TextEdit93.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit93.Properties.Appearance.Options.UseFont = True
        Me.TextEdit93.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit93.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit93.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit93.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit93.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit93.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit93.Properties.ReadOnly = True
        Me.TextEdit93.Properties.UseReadOnlyAppearance = False
        Me.TextEdit93.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit93.TabIndex = 21
        Me.TextEdit93.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit94
        '
        Me.TextEdit94.EditValue = "????"
        Me.TextEdit94.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit94.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit94.Name = "TextEdit94"
        Me.TextEdit94.Properties.AllowFocused = False
        Me.TextEdit94.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit94.Properties.Appearance.Options.UseFont = True
        Me.TextEdit94.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit94.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit94.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit94.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit94.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit94.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit94.Properties.ReadOnly = True
        Me.TextEdit94.Properties.UseReadOnlyAppearance = False
        Me.TextEdit94.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit94.TabIndex = 20
        Me.TextEdit94.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit95
        '
        Me.TextEdit95.EditValue = "????"
        Me.TextEdit95.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit95.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit95.Name = "TextEdit95"
        Me.TextEdit95.Properties.AllowFocused = False
        Me.TextEdit95.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit95.Properties.Appearance.Options.UseFont = True
        Me.TextEdit95.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit95.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit95.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit95.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit95.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit95.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit95.Properties.ReadOnly = True
        Me.TextEdit95.Properties.UseReadOnlyAppearance = False
        Me.TextEdit95.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit95.TabIndex = 19
        Me.TextEdit95.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit96
        '
        Me.TextEdit96.EditValue = "????"
        Me.TextEdit96.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit96.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit96.Name = "TextEdit96"
        Me.TextEdit96.Properties.AllowFocused = False
        Me.TextEdit96.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit96.Properties.Appearance.Options.UseFont = True
        Me.TextEdit96.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit96.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit96.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit96.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit96.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit96.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit96.Properties.ReadOnly = True
        Me.TextEdit96.Properties.UseReadOnlyAppearance = False
        Me.TextEdit96.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit96.TabIndex = 18
        Me.TextEdit96.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit97
        '
        Me.TextEdit97.EditValue = "????"
        Me.TextEdit97.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit97.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit97.Name = "TextEdit97"
        Me.TextEdit97.Properties.AllowFocused = False
        Me.TextEdit97.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit97.Properties.Appearance.Options.UseFont = True
        Me.TextEdit97.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit97.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit97.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit97.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit97.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit97.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit97.Properties.ReadOnly = True
        Me.TextEdit97.Properties.UseReadOnlyAppearance = False
        Me.TextEdit97.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit97.TabIndex = 17
        Me.TextEdit97.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit98
        '
        Me.TextEdit98.EditValue = "????"
        Me.TextEdit98.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit98.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit98.Name = "TextEdit98"
        Me.TextEdit98.Properties.AllowFocused = False
        Me.TextEdit98.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit98.Properties.Appearance.Options.UseFont = True
        Me.TextEdit98.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit98.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit98.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit98.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit98.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit98.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit98.Properties.ReadOnly = True
        Me.TextEdit98.Properties.UseReadOnlyAppearance = False
        Me.TextEdit98.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit98.TabIndex = 16
        Me.TextEdit98.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit99
        '
        Me.TextEdit99.EditValue = "????"
        Me.TextEdit99.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit99.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit99.Name = "TextEdit99"
        Me.TextEdit99.Properties.AllowFocused = False
        Me.TextEdit99.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit99.Properties.Appearance.Options.UseFont = True
        Me.TextEdit99.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit99.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit99.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit99.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit99.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit99.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit99.Properties.ReadOnly = True
        Me.TextEdit99.Properties.UseReadOnlyAppearance = False
        Me.TextEdit99.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit99.TabIndex = 15
        Me.TextEdit99.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl100
        '
        Me.LabelControl100.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl100.Appearance.Options.UseBackColor = True
        Me.LabelControl100.Appearance.Options.UseFont = True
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
        Me.LabelControl100.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl100.TabIndex = 14
        Me.LabelControl100.Text = "Room 1"
        Me.LabelControl100.UseMnemonic = False
        '
        'TextEdit100
        '
        Me.TextEdit100.EditValue = "????"
        Me.TextEdit100.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit100.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit100.Name = "TextEdit100"
        Me.TextEdit100.Properties.AllowFocused = False
        Me.TextEdit100.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit100.Properties.Appearance.Options.UseFont = True
        Me.TextEdit100.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit100.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit100.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit100.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit100.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit100.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit100.Properties.ReadOnly = True
        Me.TextEdit100.Properties.UseReadOnlyAppearance = False
        Me.TextEdit100.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit100.TabIndex = 13
        Me.TextEdit100.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl9
        '
        Me.GroupControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.Appearance.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl9.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl9.Controls.Add(Me.Label9)
        Me.GroupControl9.Controls.Add(Me.LabelControl81)
        Me.GroupControl9.Controls.Add(Me.LabelControl82)
        Me.GroupControl9.Controls.Add(Me.LabelControl83)
        Me.GroupControl9.Controls.Add(Me.LabelControl84)
        Me.GroupControl9.Controls.Add(Me.LabelControl85)
        Me.GroupControl9.Controls.Add(Me.LabelControl86)
        Me.GroupControl9.Controls.Add(Me.LabelControl87)
        Me.GroupControl9.Controls.Add(Me.LabelControl88)
        Me.GroupControl9.Controls.Add(Me.LabelControl89)
        Me.GroupControl9.Controls.Add(Me.TextEdit81)
        Me.GroupControl9.Controls.Add(Me.TextEdit82)
        Me.GroupControl9.Controls.Add(Me.TextEdit83)
        Me.GroupControl9.Controls.Add(Me.TextEdit84)
        Me.GroupControl9.Controls.Add(Me.TextEdit85)
        Me.GroupControl9.Controls.Add(Me.TextEdit86)
        Me.GroupControl9.Controls.Add(Me.TextEdit87)
        Me.GroupControl9.Controls.Add(Me.TextEdit88)
        Me.GroupControl9.Controls.Add(Me.TextEdit89)
        Me.GroupControl9.Controls.Add(Me.LabelControl90)
        Me.GroupControl9.Controls.Add(Me.TextEdit90)
        Me.GroupControl9.Location = New System.Drawing.Point(592, 264)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl9.TabIndex = 8
        Me.GroupControl9.Text = "Room 1  Bank 1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(0, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 15)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "L1"
        Me.Label9.Visible = False
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseBackColor = True
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Appearance.Options.UseTextOptions = True
        Me.LabelControl81.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl81.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl81.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl81.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl81.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl81.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl81.AppearanceHovered.Options.UseFont = True
        Me.LabelControl81.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl81.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl81.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl81.AppearancePressed.Options.UseFont = True
        Me.LabelControl81.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl81.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl81.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl81.TabIndex = 32
        Me.LabelControl81.Text = "Room 10"
        Me.LabelControl81.UseMnemonic = False
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.Options.UseBackColor = True
        Me.LabelControl82.Appearance.Options.UseFont = True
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
    End Sub

End Class
