Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.LabelControl62.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl62.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.AppearanceHovered.Options.UseFont = True
        Me.LabelControl62.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.AppearancePressed.Options.UseFont = True
        Me.LabelControl62.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl62.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(83, 17)
        Me.LabelControl62.TabIndex = 176
        Me.LabelControl62.Text = "Sun Midnight"
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl61.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.AppearanceHovered.Options.UseFont = True
        Me.LabelControl61.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.AppearancePressed.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl61.TabIndex = 175
        Me.LabelControl61.Text = "Sat Midnight"
        Me.CheckEditDailyA0004.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0004.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0004.Name = "CheckEditDailyA0004"
        Me.CheckEditDailyA0004.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0004.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0004.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEditDailyA0004.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0004.TabIndex = 19
        Me.CheckEditDailyA0004.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0003.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0003.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0003.Name = "CheckEditDailyA0003"
        Me.CheckEditDailyA0003.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0003.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0003.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEditDailyA0003.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0003.TabIndex = 18
        Me.CheckEditDailyA0003.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0002.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0002.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0002.Name = "CheckEditDailyA0002"
        Me.CheckEditDailyA0002.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0002.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0002.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEditDailyA0002.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0002.TabIndex = 17
        Me.CheckEditDailyA0002.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0001.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0001.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0001.Name = "CheckEditDailyA0001"
        Me.CheckEditDailyA0001.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0001.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0001.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEditDailyA0001.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0001.TabIndex = 16
        Me.CheckEditDailyA0001.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XtraTabPage7.Controls.Add(Me.CheckEditDailyA0008)
        Me.XtraTabPage7.Controls.Add(Me.CheckEditDailyA0007)
        Me.XtraTabPage7.Controls.Add(Me.CheckEditDailyA0006)
        Me.XtraTabPage7.Controls.Add(Me.CheckEditDailyA0005)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl63)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl64)
        Me.XtraTabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage7.Text = "Monday"
        Me.CheckEditDailyA0008.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0008.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0008.Name = "CheckEditDailyA0008"
        Me.CheckEditDailyA0008.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0008.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0008.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0008.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0008.TabIndex = 182
        Me.CheckEditDailyA0008.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0007.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0007.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0007.Name = "CheckEditDailyA0007"
        Me.CheckEditDailyA0007.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0007.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0007.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0007.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0007.TabIndex = 181
        Me.CheckEditDailyA0007.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0006.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0006.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0006.Name = "CheckEditDailyA0006"
        Me.CheckEditDailyA0006.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0006.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0006.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0006.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0006.TabIndex = 180
        Me.CheckEditDailyA0006.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0005.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0005.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0005.Name = "CheckEditDailyA0005"
        Me.CheckEditDailyA0005.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0005.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0005.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0005.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0005.TabIndex = 179
        Me.CheckEditDailyA0005.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseTextOptions = True
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl63.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl63.TabIndex = 178
        Me.LabelControl63.Text = "Mon Midnight"
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseTextOptions = True
        Me.LabelControl64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl64.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(83, 17)
        Me.LabelControl64.TabIndex = 177
        Me.LabelControl64.Text = "Sun Midnight"
        Me.XtraTabPage9.Controls.Add(Me.CheckEditDailyA0016)
        Me.XtraTabPage9.Controls.Add(Me.CheckEditDailyA0015)
        Me.XtraTabPage9.Controls.Add(Me.CheckEditDailyA0014)
        Me.XtraTabPage9.Controls.Add(Me.CheckEditDailyA0013)
        Me.XtraTabPage9.Controls.Add(Me.LabelControl67)
        Me.XtraTabPage9.Controls.Add(Me.LabelControl68)
        Me.XtraTabPage9.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage9.Text = "Wednesday"
        Me.CheckEditDailyA0016.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0016.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0016.Name = "CheckEditDailyA0016"
        Me.CheckEditDailyA0016.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0016.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0016.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0016.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0016.TabIndex = 182
        Me.CheckEditDailyA0016.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0015.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0015.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0015.Name = "CheckEditDailyA0015"
        Me.CheckEditDailyA0015.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0015.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0015.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0015.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0015.TabIndex = 181
        Me.CheckEditDailyA0015.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0014.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0014.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0014.Name = "CheckEditDailyA0014"
        Me.CheckEditDailyA0014.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0014.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0014.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0014.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0014.TabIndex = 180
        Me.CheckEditDailyA0014.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0013.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0013.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0013.Name = "CheckEditDailyA0013"
        Me.CheckEditDailyA0013.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0013.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0013.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0013.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0013.TabIndex = 179
        Me.CheckEditDailyA0013.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl67.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(88, 17)
        Me.LabelControl67.TabIndex = 178
        Me.LabelControl67.Text = "Wen Midnight"
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseTextOptions = True
        Me.LabelControl68.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl68.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(82, 17)
        Me.LabelControl68.TabIndex = 177
        Me.LabelControl68.Text = "Tue Midnight"
        Me.XtraTabPage10.Controls.Add(Me.CheckEditDailyA0020)
        Me.XtraTabPage10.Controls.Add(Me.CheckEditDailyA0019)
        Me.XtraTabPage10.Controls.Add(Me.CheckEditDailyA0018)
        Me.XtraTabPage10.Controls.Add(Me.CheckEditDailyA0017)
        Me.XtraTabPage10.Controls.Add(Me.LabelControl69)
        Me.XtraTabPage10.Controls.Add(Me.LabelControl70)
        Me.XtraTabPage10.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage10.Text = "Thursday"
        Me.CheckEditDailyA0020.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0020.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0020.Name = "CheckEditDailyA0020"
        Me.CheckEditDailyA0020.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0020.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0020.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0020.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0020.TabIndex = 182
        Me.CheckEditDailyA0020.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0019.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0019.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0019.Name = "CheckEditDailyA0019"
        Me.CheckEditDailyA0019.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0019.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0019.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0019.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0019.TabIndex = 181
        Me.CheckEditDailyA0019.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0018.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0018.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0018.Name = "CheckEditDailyA0018"
        Me.CheckEditDailyA0018.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0018.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0018.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0018.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0018.TabIndex = 180
        Me.CheckEditDailyA0018.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0017.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0017.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0017.Name = "CheckEditDailyA0017"
        Me.CheckEditDailyA0017.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0017.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0017.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0017.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0017.TabIndex = 179
        Me.CheckEditDailyA0017.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl69.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(82, 17)
        Me.LabelControl69.TabIndex = 178
        Me.LabelControl69.Text = "Thu Midnight"
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl70.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(88, 17)
        Me.LabelControl70.TabIndex = 177
        Me.LabelControl70.Text = "Wen Midnight"
        Me.XtraTabPage11.Controls.Add(Me.CheckEditDailyA0024)
        Me.XtraTabPage11.Controls.Add(Me.CheckEditDailyA0023)
        Me.XtraTabPage11.Controls.Add(Me.CheckEditDailyA0022)
        Me.XtraTabPage11.Controls.Add(Me.CheckEditDailyA0021)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl71)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl72)
        Me.XtraTabPage11.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage11.Text = "Friday"
        Me.CheckEditDailyA0024.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0024.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0024.Name = "CheckEditDailyA0024"
        Me.CheckEditDailyA0024.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0024.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0024.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0024.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0024.TabIndex = 182
        Me.CheckEditDailyA0024.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0023.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0023.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0023.Name = "CheckEditDailyA0023"
        Me.CheckEditDailyA0023.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0023.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0023.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0023.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0023.TabIndex = 181
        Me.CheckEditDailyA0023.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0022.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0022.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0022.Name = "CheckEditDailyA0022"
        Me.CheckEditDailyA0022.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0022.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0022.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0022.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0022.TabIndex = 180
        Me.CheckEditDailyA0022.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0021.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0021.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0021.Name = "CheckEditDailyA0021"
        Me.CheckEditDailyA0021.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0021.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0021.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0021.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0021.TabIndex = 179
        Me.CheckEditDailyA0021.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseTextOptions = True
        Me.LabelControl71.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl71.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl71.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl71.TabIndex = 178
        Me.LabelControl71.Text = "Fri Midnight"
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseTextOptions = True
        Me.LabelControl72.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl72.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl72.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(82, 17)
        Me.LabelControl72.TabIndex = 177
        Me.LabelControl72.Text = "Thu Midnight"
        Me.XtraTabPage12.Controls.Add(Me.CheckEditDailyA0028)
        Me.XtraTabPage12.Controls.Add(Me.CheckEditDailyA0027)
        Me.XtraTabPage12.Controls.Add(Me.CheckEditDailyA0026)
        Me.XtraTabPage12.Controls.Add(Me.CheckEditDailyA0025)
        Me.XtraTabPage12.Controls.Add(Me.LabelControl73)
        Me.XtraTabPage12.Controls.Add(Me.LabelControl74)
        Me.XtraTabPage12.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(562, 201)
        Me.XtraTabPage12.Text = "Saturday"
        Me.CheckEditDailyA0028.Location = New System.Drawing.Point(16, 128)
        Me.CheckEditDailyA0028.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0028.Name = "CheckEditDailyA0028"
        Me.CheckEditDailyA0028.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0028.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0028.Properties.Caption = "Use Temp 4"
        Me.CheckEditDailyA0028.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0028.TabIndex = 182
        Me.CheckEditDailyA0028.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0027.Location = New System.Drawing.Point(16, 96)
        Me.CheckEditDailyA0027.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0027.Name = "CheckEditDailyA0027"
        Me.CheckEditDailyA0027.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0027.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0027.Properties.Caption = "Use Temp 3"
        Me.CheckEditDailyA0027.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0027.TabIndex = 181
        Me.CheckEditDailyA0027.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0026.Location = New System.Drawing.Point(16, 64)
        Me.CheckEditDailyA0026.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0026.Name = "CheckEditDailyA0026"
        Me.CheckEditDailyA0026.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0026.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0026.Properties.Caption = "Use Temp 2"
        Me.CheckEditDailyA0026.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0026.TabIndex = 180
        Me.CheckEditDailyA0026.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckEditDailyA0025.Location = New System.Drawing.Point(16, 32)
        Me.CheckEditDailyA0025.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditDailyA0025.Name = "CheckEditDailyA0025"
        Me.CheckEditDailyA0025.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditDailyA0025.Properties.Appearance.Options.UseFont = True
        Me.CheckEditDailyA0025.Properties.Caption = "Use Temp 1"
        Me.CheckEditDailyA0025.Size = New System.Drawing.Size(100, 20)
        Me.CheckEditDailyA0025.TabIndex = 179
        Me.CheckEditDailyA0025.ToolTip = "Wether or not to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this set point for the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseTextOptions = True
        Me.LabelControl73.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl73.Location = New System.Drawing.Point(464, 168)
        Me.LabelControl73.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl73.TabIndex = 178
        Me.LabelControl73.Text = "Sat Midnight"
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseTextOptions = True
        Me.LabelControl74.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl74.Location = New System.Drawing.Point(32, 168)
        Me.LabelControl74.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl74.TabIndex = 177
        Me.LabelControl74.Text = "Fri Midnight"
        Me.TextEditA0037.Location = New System.Drawing.Point(656, 216)
        Me.TextEditA0037.Name = "TextEditA0037"
        Me.TextEditA0037.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0037.TabIndex = 167
        Me.TextEditA0037.Tag = "041500597"
        Me.TextEditA0037.Visible = False
        Me.TextEditA0036.Location = New System.Drawing.Point(608, 216)
        Me.TextEditA0036.Name = "TextEditA0036"
        Me.TextEditA0036.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0036.TabIndex = 166
        Me.TextEditA0036.Tag = "041400587"
        Me.TextEditA0036.Visible = False
        Me.TextEditA0038.Location = New System.Drawing.Point(704, 216)
        Me.TextEditA0038.Name = "TextEditA0038"
        Me.TextEditA0038.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0038.TabIndex = 165
        Me.TextEditA0038.Tag = "041600607"
        Me.TextEditA0038.Visible = False
        Me.TextEditA0035.Location = New System.Drawing.Point(560, 216)
        Me.TextEditA0035.Name = "TextEditA0035"
        Me.TextEditA0035.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0035.TabIndex = 164
        Me.TextEditA0035.Tag = "041300577"
        Me.TextEditA0035.Visible = False
        Me.TextEditA0034.Location = New System.Drawing.Point(512, 216)
        Me.TextEditA0034.Name = "TextEditA0034"
        Me.TextEditA0034.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0034.TabIndex = 163
        Me.TextEditA0034.Tag = "041200567"
        Me.TextEditA0034.Visible = False
        Me.TextEditA0033.Location = New System.Drawing.Point(464, 216)
        Me.TextEditA0033.Name = "TextEditA0033"
        Me.TextEditA0033.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0033.TabIndex = 162
        Me.TextEditA0033.Tag = "041100557"
        Me.TextEditA0033.Visible = False
        Me.TextEditA0032.Location = New System.Drawing.Point(416, 216)
        Me.TextEditA0032.Name = "TextEditA0032"
        Me.TextEditA0032.Size = New System.Drawing.Size(40, 20)
        Me.TextEditA0032.TabIndex = 161
        Me.TextEditA0032.Tag = "041000547"
        Me.TextEditA0032.Visible = False
        Me.GroupControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.Appearance.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl6.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl6.Controls.Add(Me.SpinEditA0021)
        Me.GroupControl6.Controls.Add(Me.LabelControl40)
        Me.GroupControl6.Controls.Add(Me.LabelControl41)
        Me.GroupControl6.Controls.Add(Me.LabelControl42)
        Me.GroupControl6.Controls.Add(Me.LabelControl43)
        Me.GroupControl6.Controls.Add(Me.LabelControl44)
        Me.GroupControl6.Controls.Add(Me.SpinEditA0020)
        Me.GroupControl6.Controls.Add(Me.SpinEditA0019)
        Me.GroupControl6.Controls.Add(Me.SpinEditA0018)
        Me.GroupControl6.Controls.Add(Me.SpinEditA0017)
        Me.GroupControl6.Location = New System.Drawing.Point(816, 0)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(200, 224)
        Me.GroupControl6.TabIndex = 154
        Me.GroupControl6.Text = "Low Temperature Alarms"
        Me.SpinEditA0021.AllowDrop = True
        Me.SpinEditA0021.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0021.Location = New System.Drawing.Point(24, 184)
        Me.SpinEditA0021.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0021.Name = "SpinEditA0021"
        Me.SpinEditA0021.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0021.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0021.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0021.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0021.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0021.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0021.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0021.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0021.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem1.Text = " UP/DOWN Buttons"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Spin Settings"
        SuperToolTip2.Items.Add(ToolTipTitleItem1)
        SuperToolTip2.Items.Add(ToolTipItem1)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.SpinEditA0021.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip2)})
        Me.SpinEditA0021.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0021.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0021.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0021.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0021.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0021.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0021.Properties.Mask.BeepOnError = True
        Me.SpinEditA0021.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0021.Properties.MaxLength = 3
        Me.SpinEditA0021.Properties.MaxValue = New Decimal(New Integer() {600, 0, 0, 0})
        Me.SpinEditA0021.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0021.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0021.TabIndex = 55
        Me.SpinEditA0021.Tag = "012000231"
        Me.SpinEditA0021.ToolTip = "Low Alarm delay for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low Alarm Temperature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0021.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SpinEditA0021.ToolTipTitle = "Temperature Set Point 1"
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Location = New System.Drawing.Point(112, 188)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl40.TabIndex = 54
        Me.LabelControl40.Text = "Delay"
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Location = New System.Drawing.Point(104, 148)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl41.TabIndex = 53
        Me.LabelControl41.Text = "Set Point 4"
    End Sub

End Class
