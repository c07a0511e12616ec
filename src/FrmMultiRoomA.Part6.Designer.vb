Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        TextEdit51.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit51.Properties.ReadOnly = True
        TextEdit51.Properties.UseReadOnlyAppearance = False
        TextEdit51.Size = New System.Drawing.Size(64, 18)
        TextEdit51.TabIndex = 23
        TextEdit51.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit52
        '
        Me.TextEdit52.EditValue = "????"
        Me.TextEdit52.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit52.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit52.Name = "TextEdit52"
        Me.TextEdit52.Properties.AllowFocused = False
        Me.TextEdit52.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit52.Properties.Appearance.Options.UseFont = True
        Me.TextEdit52.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit52.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit52.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit52.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit52.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit52.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit52.Properties.ReadOnly = True
        Me.TextEdit52.Properties.UseReadOnlyAppearance = False
        Me.TextEdit52.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit52.TabIndex = 22
        Me.TextEdit52.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit53
        '
        Me.TextEdit53.EditValue = "????"
        Me.TextEdit53.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit53.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit53.Name = "TextEdit53"
        Me.TextEdit53.Properties.AllowFocused = False
        Me.TextEdit53.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit53.Properties.Appearance.Options.UseFont = True
        Me.TextEdit53.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit53.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit53.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit53.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit53.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit53.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit53.Properties.ReadOnly = True
        Me.TextEdit53.Properties.UseReadOnlyAppearance = False
        Me.TextEdit53.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit53.TabIndex = 21
        Me.TextEdit53.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit54
        '
        Me.TextEdit54.EditValue = "????"
        Me.TextEdit54.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit54.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit54.Name = "TextEdit54"
        Me.TextEdit54.Properties.AllowFocused = False
        Me.TextEdit54.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit54.Properties.Appearance.Options.UseFont = True
        Me.TextEdit54.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit54.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit54.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit54.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit54.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit54.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit54.Properties.ReadOnly = True
        Me.TextEdit54.Properties.UseReadOnlyAppearance = False
        Me.TextEdit54.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit54.TabIndex = 20
        Me.TextEdit54.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit55
        '
        Me.TextEdit55.EditValue = "????"
        Me.TextEdit55.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit55.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit55.Name = "TextEdit55"
        Me.TextEdit55.Properties.AllowFocused = False
        Me.TextEdit55.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit55.Properties.Appearance.Options.UseFont = True
        Me.TextEdit55.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit55.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit55.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit55.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit55.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit55.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit55.Properties.ReadOnly = True
        Me.TextEdit55.Properties.UseReadOnlyAppearance = False
        Me.TextEdit55.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit55.TabIndex = 19
        Me.TextEdit55.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit56
        '
        Me.TextEdit56.EditValue = "????"
        Me.TextEdit56.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit56.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit56.Name = "TextEdit56"
        Me.TextEdit56.Properties.AllowFocused = False
        Me.TextEdit56.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit56.Properties.Appearance.Options.UseFont = True
        Me.TextEdit56.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit56.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit56.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit56.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit56.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit56.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit56.Properties.ReadOnly = True
        Me.TextEdit56.Properties.UseReadOnlyAppearance = False
        Me.TextEdit56.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit56.TabIndex = 18
        Me.TextEdit56.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit57
        '
        Me.TextEdit57.EditValue = "????"
        Me.TextEdit57.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit57.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit57.Name = "TextEdit57"
        Me.TextEdit57.Properties.AllowFocused = False
        Me.TextEdit57.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit57.Properties.Appearance.Options.UseFont = True
        Me.TextEdit57.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit57.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit57.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit57.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit57.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit57.Properties.ReadOnly = True
        Me.TextEdit57.Properties.UseReadOnlyAppearance = False
        Me.TextEdit57.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit57.TabIndex = 17
        Me.TextEdit57.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit58
        '
        Me.TextEdit58.EditValue = "????"
        Me.TextEdit58.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit58.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit58.Name = "TextEdit58"
        Me.TextEdit58.Properties.AllowFocused = False
        Me.TextEdit58.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit58.Properties.Appearance.Options.UseFont = True
        Me.TextEdit58.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit58.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit58.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit58.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit58.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit58.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit58.Properties.ReadOnly = True
        Me.TextEdit58.Properties.UseReadOnlyAppearance = False
        Me.TextEdit58.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit58.TabIndex = 16
        Me.TextEdit58.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit59
        '
        Me.TextEdit59.EditValue = "????"
        Me.TextEdit59.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit59.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit59.Name = "TextEdit59"
        Me.TextEdit59.Properties.AllowFocused = False
        Me.TextEdit59.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit59.Properties.Appearance.Options.UseFont = True
        Me.TextEdit59.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit59.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit59.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit59.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit59.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit59.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit59.Properties.ReadOnly = True
        Me.TextEdit59.Properties.UseReadOnlyAppearance = False
        Me.TextEdit59.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit59.TabIndex = 15
        Me.TextEdit59.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseBackColor = True
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl60.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl60.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearanceHovered.Options.UseFont = True
        Me.LabelControl60.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl60.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl60.AppearancePressed.Options.UseFont = True
        Me.LabelControl60.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl60.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl60.TabIndex = 14
        Me.LabelControl60.Text = "Room 1"
        Me.LabelControl60.UseMnemonic = False
        '
        'TextEdit60
        '
        Me.TextEdit60.EditValue = "????"
        Me.TextEdit60.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit60.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit60.Name = "TextEdit60"
        Me.TextEdit60.Properties.AllowFocused = False
        Me.TextEdit60.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit60.Properties.Appearance.Options.UseFont = True
        Me.TextEdit60.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit60.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit60.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit60.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit60.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit60.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit60.Properties.ReadOnly = True
        Me.TextEdit60.Properties.UseReadOnlyAppearance = False
        Me.TextEdit60.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit60.TabIndex = 13
        Me.TextEdit60.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.Appearance.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.Controls.Add(Me.Label5)
        Me.GroupControl5.Controls.Add(Me.LabelControl41)
        Me.GroupControl5.Controls.Add(Me.LabelControl42)
        Me.GroupControl5.Controls.Add(Me.LabelControl43)
        Me.GroupControl5.Controls.Add(Me.LabelControl44)
        Me.GroupControl5.Controls.Add(Me.LabelControl45)
        Me.GroupControl5.Controls.Add(Me.LabelControl46)
        Me.GroupControl5.Controls.Add(Me.LabelControl47)
        Me.GroupControl5.Controls.Add(Me.LabelControl48)
        Me.GroupControl5.Controls.Add(Me.LabelControl49)
        Me.GroupControl5.Controls.Add(Me.TextEdit41)
        Me.GroupControl5.Controls.Add(Me.TextEdit42)
        Me.GroupControl5.Controls.Add(Me.TextEdit43)
        Me.GroupControl5.Controls.Add(Me.TextEdit44)
        Me.GroupControl5.Controls.Add(Me.TextEdit45)
        Me.GroupControl5.Controls.Add(Me.TextEdit46)
        Me.GroupControl5.Controls.Add(Me.TextEdit47)
        Me.GroupControl5.Controls.Add(Me.TextEdit48)
        Me.GroupControl5.Controls.Add(Me.TextEdit49)
        Me.GroupControl5.Controls.Add(Me.LabelControl50)
        Me.GroupControl5.Controls.Add(Me.TextEdit50)
        Me.GroupControl5.Location = New System.Drawing.Point(784, 16)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Room 1  Bank 1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 15)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "L1"
        Me.Label5.Visible = False
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseBackColor = True
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl41.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl41.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl41.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl41.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl41.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl41.AppearanceHovered.Options.UseFont = True
        Me.LabelControl41.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl41.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl41.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl41.AppearancePressed.Options.UseFont = True
        Me.LabelControl41.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl41.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl41.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl41.TabIndex = 32
        Me.LabelControl41.Text = "Room 10"
        Me.LabelControl41.UseMnemonic = False
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseBackColor = True
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl42.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl42.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl42.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl42.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl42.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl42.AppearanceHovered.Options.UseFont = True
        Me.LabelControl42.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl42.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl42.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl42.AppearancePressed.Options.UseFont = True
        Me.LabelControl42.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl42.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl42.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl42.TabIndex = 31
        Me.LabelControl42.Text = "Room 9"
        Me.LabelControl42.UseMnemonic = False
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseBackColor = True
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseTextOptions = True
        Me.LabelControl43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl43.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl43.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl43.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl43.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl43.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl43.AppearanceHovered.Options.UseFont = True
        Me.LabelControl43.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl43.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl43.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl43.AppearancePressed.Options.UseFont = True
        Me.LabelControl43.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl43.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl43.TabIndex = 30
        Me.LabelControl43.Text = "Room 8"
        Me.LabelControl43.UseMnemonic = False
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseBackColor = True
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseTextOptions = True
        Me.LabelControl44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl44.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl44.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl44.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl44.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl44.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl44.AppearanceHovered.Options.UseFont = True
        Me.LabelControl44.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl44.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl44.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl44.AppearancePressed.Options.UseFont = True
        Me.LabelControl44.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl44.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl44.TabIndex = 29
        Me.LabelControl44.Text = "Room 7"
        Me.LabelControl44.UseMnemonic = False
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseBackColor = True
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseTextOptions = True
        Me.LabelControl45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl45.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl45.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl45.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl45.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl45.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl45.AppearanceHovered.Options.UseFont = True
        Me.LabelControl45.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl45.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl45.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl45.AppearancePressed.Options.UseFont = True
        Me.LabelControl45.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl45.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl45.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl45.TabIndex = 28
        Me.LabelControl45.Text = "Room 6"
        Me.LabelControl45.UseMnemonic = False
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseBackColor = True
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseTextOptions = True
        Me.LabelControl46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl46.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl46.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl46.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl46.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl46.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl46.AppearanceHovered.Options.UseFont = True
        Me.LabelControl46.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl46.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl46.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl46.AppearancePressed.Options.UseFont = True
        Me.LabelControl46.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl46.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl46.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl46.TabIndex = 27
        Me.LabelControl46.Text = "Room5"
        Me.LabelControl46.UseMnemonic = False
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseBackColor = True
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl47.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl47.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearanceHovered.Options.UseFont = True
        Me.LabelControl47.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl47.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl47.AppearancePressed.Options.UseFont = True
        Me.LabelControl47.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl47.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl47.TabIndex = 26
        Me.LabelControl47.Text = "Room 4"
        Me.LabelControl47.UseMnemonic = False
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseBackColor = True
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseTextOptions = True
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl48.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl48.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearanceHovered.Options.UseFont = True
        Me.LabelControl48.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl48.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl48.AppearancePressed.Options.UseFont = True
        Me.LabelControl48.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl48.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl48.TabIndex = 25
        Me.LabelControl48.Text = "Room 3"
        Me.LabelControl48.UseMnemonic = False
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseBackColor = True
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl49.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl49.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearanceHovered.Options.UseFont = True
        Me.LabelControl49.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl49.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl49.AppearancePressed.Options.UseFont = True
        Me.LabelControl49.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl49.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl49.TabIndex = 24
        Me.LabelControl49.Text = "Room 2"
        Me.LabelControl49.UseMnemonic = False
        '
        'TextEdit41
        '
        Me.TextEdit41.EditValue = "????"
        Me.TextEdit41.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit41.Name = "TextEdit41"
        Me.TextEdit41.Properties.AllowFocused = False
        Me.TextEdit41.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit41.Properties.Appearance.Options.UseFont = True
        Me.TextEdit41.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit41.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit41.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit41.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit41.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit41.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit41.Properties.ReadOnly = True
        Me.TextEdit41.Properties.UseReadOnlyAppearance = False
        Me.TextEdit41.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit41.TabIndex = 23
        Me.TextEdit41.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit42
        '
        Me.TextEdit42.EditValue = "????"
        Me.TextEdit42.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit42.Name = "TextEdit42"
        Me.TextEdit42.Properties.AllowFocused = False
        Me.TextEdit42.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit42.Properties.Appearance.Options.UseFont = True
        Me.TextEdit42.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit42.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit42.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit42.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit42.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit42.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit42.Properties.ReadOnly = True
        Me.TextEdit42.Properties.UseReadOnlyAppearance = False
        Me.TextEdit42.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit42.TabIndex = 22
        Me.TextEdit42.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit43
        '
        Me.TextEdit43.EditValue = "????"
        Me.TextEdit43.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit43.Name = "TextEdit43"
        Me.TextEdit43.Properties.AllowFocused = False
        Me.TextEdit43.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit43.Properties.Appearance.Options.UseFont = True
        Me.TextEdit43.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit43.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit43.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit43.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit43.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit43.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit43.Properties.ReadOnly = True
        Me.TextEdit43.Properties.UseReadOnlyAppearance = False
        Me.TextEdit43.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit43.TabIndex = 21
        Me.TextEdit43.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit44
        '
        Me.TextEdit44.EditValue = "????"
        Me.TextEdit44.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit44.Name = "TextEdit44"
        Me.TextEdit44.Properties.AllowFocused = False
        Me.TextEdit44.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit44.Properties.Appearance.Options.UseFont = True
        Me.TextEdit44.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit44.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit44.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit44.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit44.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit44.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit44.Properties.ReadOnly = True
        Me.TextEdit44.Properties.UseReadOnlyAppearance = False
        Me.TextEdit44.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit44.TabIndex = 20
        Me.TextEdit44.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit45
        '
        Me.TextEdit45.EditValue = "????"
    End Sub

#End Region

End Class
