Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.SpinEditA0009.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0009.Properties.Mask.BeepOnError = True
        Me.SpinEditA0009.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0009.Properties.MaxLength = 5
        Me.SpinEditA0009.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.SpinEditA0009.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0009.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0009.TabIndex = 27
        Me.SpinEditA0009.Tag = "035002251"
        Me.SpinEditA0009.ToolTip = "Settings for the indicated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions in the label to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the right of the text box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0009.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0009.ToolTipTitle = "Temperature Set Point 1"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.Controls.Add(Me.TextEditA0019)
        Me.GroupControl3.Controls.Add(Me.TextEditA0018)
        Me.GroupControl3.Controls.Add(Me.TextEditA0017)
        Me.GroupControl3.Controls.Add(Me.TextEditA0016)
        Me.GroupControl3.Controls.Add(Me.TextEditA0015)
        Me.GroupControl3.Controls.Add(Me.TextEditA0014)
        Me.GroupControl3.Controls.Add(Me.LabelControl55)
        Me.GroupControl3.Controls.Add(Me.LabelControl59)
        Me.GroupControl3.Controls.Add(Me.LabelControl60)
        Me.GroupControl3.Controls.Add(Me.LabelControl58)
        Me.GroupControl3.Controls.Add(Me.TextEditA0013)
        Me.GroupControl3.Controls.Add(Me.TextEditA0012)
        Me.GroupControl3.Controls.Add(Me.TextEditA0011)
        Me.GroupControl3.Controls.Add(Me.TextEditA0010)
        Me.GroupControl3.Controls.Add(Me.TextEditA0009)
        Me.GroupControl3.Controls.Add(Me.TextEditA0008)
        Me.GroupControl3.Controls.Add(Me.TextEditA0007)
        Me.GroupControl3.Controls.Add(Me.TextEditA0006)
        Me.GroupControl3.Controls.Add(Me.TextEditA0005)
        Me.GroupControl3.Controls.Add(Me.TextEditA0004)
        Me.GroupControl3.Controls.Add(Me.TextEditA0003)
        Me.GroupControl3.Controls.Add(Me.TextEditA0002)
        Me.GroupControl3.Controls.Add(Me.LabelControl57)
        Me.GroupControl3.Controls.Add(Me.LabelControl56)
        Me.GroupControl3.Controls.Add(Me.TextEditA0001)
        Me.GroupControl3.Controls.Add(Me.LabelControl54)
        Me.GroupControl3.Controls.Add(Me.LabelControl53)
        Me.GroupControl3.Controls.Add(Me.XtraTabControl2)
        Me.GroupControl3.Location = New System.Drawing.Point(416, 240)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(600, 280)
        Me.GroupControl3.TabIndex = 155
        Me.GroupControl3.Text = "Daily Set Points to Use"
        '
        'TextEditA0019
        '
        Me.TextEditA0019.Location = New System.Drawing.Point(376, 232)
        Me.TextEditA0019.Name = "TextEditA0019"
        Me.TextEditA0019.Properties.Appearance.BackColor = System.Drawing.Color.PowderBlue
        Me.TextEditA0019.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0019.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0019.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditA0019.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0019.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0019.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0019.Properties.ReadOnly = True
        Me.TextEditA0019.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0019.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0019.TabIndex = 201
        Me.TextEditA0019.ToolTip = "Set point time 4."
        '
        'TextEditA0018
        '
        Me.TextEditA0018.Location = New System.Drawing.Point(304, 232)
        Me.TextEditA0018.Name = "TextEditA0018"
        Me.TextEditA0018.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.TextEditA0018.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0018.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0018.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditA0018.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0018.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0018.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0018.Properties.ReadOnly = True
        Me.TextEditA0018.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0018.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0018.TabIndex = 200
        Me.TextEditA0018.ToolTip = "Set point time 3."
        '
        'TextEditA0017
        '
        Me.TextEditA0017.Location = New System.Drawing.Point(232, 232)
        Me.TextEditA0017.Name = "TextEditA0017"
        Me.TextEditA0017.Properties.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.TextEditA0017.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0017.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0017.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditA0017.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0017.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0017.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0017.Properties.ReadOnly = True
        Me.TextEditA0017.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0017.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0017.TabIndex = 199
        Me.TextEditA0017.ToolTip = "Set point time 2."
        '
        'TextEditA0016
        '
        Me.TextEditA0016.Location = New System.Drawing.Point(160, 232)
        Me.TextEditA0016.Name = "TextEditA0016"
        Me.TextEditA0016.Properties.Appearance.BackColor = System.Drawing.Color.Pink
        Me.TextEditA0016.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0016.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0016.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditA0016.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0016.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0016.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0016.Properties.ReadOnly = True
        Me.TextEditA0016.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0016.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0016.TabIndex = 198
        Me.TextEditA0016.ToolTip = "Set point time 1."
        '
        'TextEditA0015
        '
        Me.TextEditA0015.Location = New System.Drawing.Point(408, 192)
        Me.TextEditA0015.Name = "TextEditA0015"
        Me.TextEditA0015.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0015.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0015.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0015.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0015.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0015.Properties.ReadOnly = True
        Me.TextEditA0015.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0015.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0015.TabIndex = 197
        Me.TextEditA0015.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0014
        '
        Me.TextEditA0014.Location = New System.Drawing.Point(336, 192)
        Me.TextEditA0014.Name = "TextEditA0014"
        Me.TextEditA0014.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0014.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0014.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0014.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0014.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0014.Properties.ReadOnly = True
        Me.TextEditA0014.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0014.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0014.TabIndex = 196
        Me.TextEditA0014.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseBackColor = True
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.Location = New System.Drawing.Point(144, 72)
        Me.LabelControl55.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl55.TabIndex = 179
        Me.LabelControl55.Text = "Set Pt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseBackColor = True
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.Location = New System.Drawing.Point(488, 155)
        Me.LabelControl59.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(59, 17)
        Me.LabelControl59.TabIndex = 186
        Me.LabelControl59.Text = "Set Point"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseBackColor = True
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.Location = New System.Drawing.Point(488, 195)
        Me.LabelControl60.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl60.TabIndex = 187
        Me.LabelControl60.Text = "Low Alarm"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.Options.UseBackColor = True
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.Location = New System.Drawing.Point(488, 115)
        Me.LabelControl58.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl58.TabIndex = 185
        Me.LabelControl58.Text = "High Alarm"
        '
        'TextEditA0013
        '
        Me.TextEditA0013.Location = New System.Drawing.Point(264, 192)
        Me.TextEditA0013.Name = "TextEditA0013"
        Me.TextEditA0013.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0013.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0013.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0013.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0013.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0013.Properties.ReadOnly = True
        Me.TextEditA0013.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0013.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0013.TabIndex = 195
        Me.TextEditA0013.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0012
        '
        Me.TextEditA0012.Location = New System.Drawing.Point(192, 192)
        Me.TextEditA0012.Name = "TextEditA0012"
        Me.TextEditA0012.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0012.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0012.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0012.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0012.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0012.Properties.ReadOnly = True
        Me.TextEditA0012.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0012.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0012.TabIndex = 194
        Me.TextEditA0012.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0011
        '
        Me.TextEditA0011.Location = New System.Drawing.Point(136, 192)
        Me.TextEditA0011.Name = "TextEditA0011"
        Me.TextEditA0011.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0011.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0011.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0011.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0011.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0011.Properties.DisplayFormat.FormatString = """##0.0"""
        Me.TextEditA0011.Properties.Mask.EditMask = """##0.0"""
        Me.TextEditA0011.Properties.ReadOnly = True
        Me.TextEditA0011.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0011.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0011.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0011.TabIndex = 193
        Me.TextEditA0011.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0010
        '
        Me.TextEditA0010.Location = New System.Drawing.Point(408, 152)
        Me.TextEditA0010.Name = "TextEditA0010"
        Me.TextEditA0010.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0010.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0010.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0010.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0010.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0010.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0010.Properties.ReadOnly = True
        Me.TextEditA0010.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0010.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0010.TabIndex = 192
        Me.TextEditA0010.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0009
        '
        Me.TextEditA0009.Location = New System.Drawing.Point(336, 152)
        Me.TextEditA0009.Name = "TextEditA0009"
        Me.TextEditA0009.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0009.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0009.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0009.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0009.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0009.Properties.ReadOnly = True
        Me.TextEditA0009.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0009.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0009.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0009.TabIndex = 191
        Me.TextEditA0009.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0008
        '
        Me.TextEditA0008.Location = New System.Drawing.Point(264, 152)
        Me.TextEditA0008.Name = "TextEditA0008"
        Me.TextEditA0008.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0008.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0008.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0008.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0008.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0008.Properties.ReadOnly = True
        Me.TextEditA0008.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0008.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0008.TabIndex = 190
        Me.TextEditA0008.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0007
        '
        Me.TextEditA0007.Location = New System.Drawing.Point(192, 152)
        Me.TextEditA0007.Name = "TextEditA0007"
        Me.TextEditA0007.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0007.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0007.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0007.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0007.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0007.Properties.ReadOnly = True
        Me.TextEditA0007.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0007.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0007.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0007.TabIndex = 189
        Me.TextEditA0007.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0006
        '
        Me.TextEditA0006.Location = New System.Drawing.Point(136, 152)
        Me.TextEditA0006.Name = "TextEditA0006"
        Me.TextEditA0006.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0006.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0006.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0006.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0006.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0006.Properties.ReadOnly = True
        Me.TextEditA0006.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0006.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0006.TabIndex = 188
        Me.TextEditA0006.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0005
        '
        Me.TextEditA0005.Location = New System.Drawing.Point(408, 112)
        Me.TextEditA0005.Name = "TextEditA0005"
        Me.TextEditA0005.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0005.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0005.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0005.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0005.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0005.Properties.ReadOnly = True
        Me.TextEditA0005.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0005.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0005.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0005.TabIndex = 184
        Me.TextEditA0005.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0004
        '
        Me.TextEditA0004.Location = New System.Drawing.Point(336, 112)
        Me.TextEditA0004.Name = "TextEditA0004"
        Me.TextEditA0004.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0004.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0004.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0004.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0004.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0004.Properties.ReadOnly = True
        Me.TextEditA0004.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0004.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0004.TabIndex = 183
        Me.TextEditA0004.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0003
        '
        Me.TextEditA0003.Location = New System.Drawing.Point(264, 112)
        Me.TextEditA0003.Name = "TextEditA0003"
        Me.TextEditA0003.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0003.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0003.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0003.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0003.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0003.Properties.ReadOnly = True
        Me.TextEditA0003.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0003.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0003.TabIndex = 182
        Me.TextEditA0003.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'TextEditA0002
        '
        Me.TextEditA0002.Location = New System.Drawing.Point(192, 112)
        Me.TextEditA0002.Name = "TextEditA0002"
        Me.TextEditA0002.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0002.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0002.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0002.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0002.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0002.Properties.ReadOnly = True
        Me.TextEditA0002.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0002.Size = New System.Drawing.Size(72, 22)
        Me.TextEditA0002.TabIndex = 181
        Me.TextEditA0002.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseBackColor = True
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.Location = New System.Drawing.Point(416, 72)
        Me.LabelControl57.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl57.TabIndex = 178
        Me.LabelControl57.Text = "Set Pt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseBackColor = True
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.Location = New System.Drawing.Point(344, 72)
        Me.LabelControl56.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl56.TabIndex = 180
        Me.LabelControl56.Text = "Set Pt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3"
        '
        'TextEditA0001
        '
        Me.TextEditA0001.Location = New System.Drawing.Point(136, 112)
        Me.TextEditA0001.Name = "TextEditA0001"
        Me.TextEditA0001.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditA0001.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEditA0001.Properties.Appearance.Options.UseFont = True
        Me.TextEditA0001.Properties.Appearance.Options.UseForeColor = True
        Me.TextEditA0001.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditA0001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditA0001.Properties.ReadOnly = True
        Me.TextEditA0001.Properties.UseReadOnlyAppearance = False
        Me.TextEditA0001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEditA0001.Size = New System.Drawing.Size(56, 22)
        Me.TextEditA0001.TabIndex = 175
        Me.TextEditA0001.ToolTip = "The temperature set point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used from the below" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set point times on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above days."
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseBackColor = True
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.Location = New System.Drawing.Point(272, 72)
        Me.LabelControl54.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl54.TabIndex = 177
        Me.LabelControl54.Text = "Set Pt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.Options.UseBackColor = True
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl53.Location = New System.Drawing.Point(200, 72)
        Me.LabelControl53.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl53.TabIndex = 176
        Me.LabelControl53.Text = "Set Pt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl2.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl2.Location = New System.Drawing.Point(16, 40)
        Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl2.MultiLine = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage8
        Me.XtraTabControl2.Size = New System.Drawing.Size(568, 232)
        Me.XtraTabControl2.TabIndex = 149
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12})
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.CheckEditDailyA0012)
        Me.XtraTabPage8.Controls.Add(Me.CheckEditDailyA0011)
        Me.XtraTabPage8.Controls.Add(Me.CheckEditDailyA0010)
        Me.XtraTabPage8.Controls.Add(Me.CheckEditDailyA0009)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl65)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl66)
        Me.XtraTabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage8.Text = "Tuesday"
        '
        'CheckEditDailyA0012
        '
        Me.CheckEditDailyA0012.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0012.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0012.Name = "CheckEditDailyA0012"
        Me.CheckEditDailyA0012.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0012.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0012.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0012.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0012.TabIndex = 182
        Me.CheckEditDailyA0012.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckEditDailyA0011
        '
        Me.CheckEditDailyA0011.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0011.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0011.Name = "CheckEditDailyA0011"
        Me.CheckEditDailyA0011.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0011.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0011.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0011.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0011.TabIndex = 181
        Me.CheckEditDailyA0011.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckEditDailyA0010
        '
        Me.CheckEditDailyA0010.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0010.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0010.Name = "CheckEditDailyA0010"
        Me.CheckEditDailyA0010.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0010.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0010.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0010.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0010.TabIndex = 180
        Me.CheckEditDailyA0010.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckEditDailyA0009
        '
        Me.CheckEditDailyA0009.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0009.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0009.Name = "CheckEditDailyA0009"
        Me.CheckEditDailyA0009.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0009.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0009.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0009.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0009.TabIndex = 179
        Me.CheckEditDailyA0009.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseTextOptions = True
        Me.LabelControl65.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl65.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(82, 17)
        Me.LabelControl65.TabIndex = 178
        Me.LabelControl65.Text = "Tue Midnight"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl66.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl66.TabIndex = 177
        Me.LabelControl66.Text = "Mon Midnight"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.LabelControl62)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl61)
        Me.XtraTabPage6.Controls.Add(Me.CheckEditDailyA0004)
        Me.XtraTabPage6.Controls.Add(Me.CheckEditDailyA0003)
        Me.XtraTabPage6.Controls.Add(Me.CheckEditDailyA0002)
        Me.XtraTabPage6.Controls.Add(Me.CheckEditDailyA0001)
        Me.XtraTabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.XtraTabPage6.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage6.Text = "Sunday"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

End Class
