Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()

        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem8 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem9 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem10 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem11 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0049.Properties.MaxLength = 3
        Me.SpinEditA0049.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0049.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0049.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0049.TabIndex = 145
        Me.SpinEditA0049.Tag = "031010841"
        Me.SpinEditA0049.ToolTip = "Sets the delay for each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel (room) to turn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on in order after a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "power failure."
        Me.SpinEditA0049.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0049.ToolTipTitle = "Power turn on delay."
        Me.GroupControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.Appearance.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl8.Controls.Add(Me.LabelControl77)
        Me.GroupControl8.Controls.Add(Me.LabelControl76)
        Me.GroupControl8.Controls.Add(Me.LabelControl75)
        Me.GroupControl8.Controls.Add(Me.ComboBoxEditA0005)
        Me.GroupControl8.Controls.Add(Me.ComboBoxEditA0004)
        Me.GroupControl8.Controls.Add(Me.ComboBoxEditA0003)
        Me.GroupControl8.Location = New System.Drawing.Point(16, 424)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(352, 96)
        Me.GroupControl8.TabIndex = 155
        Me.GroupControl8.Text = "Associate Channels"
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(340, 50)
        Me.LabelControl77.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(9, 19)
        Me.LabelControl77.TabIndex = 71
        Me.LabelControl77.Text = "3"
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Location = New System.Drawing.Point(224, 50)
        Me.LabelControl76.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(9, 19)
        Me.LabelControl76.TabIndex = 70
        Me.LabelControl76.Text = "2"
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Location = New System.Drawing.Point(104, 50)
        Me.LabelControl75.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(9, 19)
        Me.LabelControl75.TabIndex = 69
        Me.LabelControl75.Text = "1"
        Me.ComboBoxEditA0005.Location = New System.Drawing.Point(248, 48)
        Me.ComboBoxEditA0005.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0005.Name = "ComboBoxEditA0005"
        Me.ComboBoxEditA0005.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0005.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0005.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0005.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0005.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0005.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0005.Properties.Items.AddRange(New Object() {"Chan 1", "Chan 2", "Chan 3", "Chan 4", "Chan 5", "Chan 6", "Chan 7", "Chan 8", "Chan 9", "Chan 10", "Chan 11", "Chan 12", "Chan 13", "Chan 14", "Chan 15", "Chan 16", "Chan 17", "Chan 18", "Chan 19", "Chan 20", "Chan 21", "Chan 22", "Chan 23", "Chan 24", "Chan 25", "Chan 26", "Chan 27", "Chan 28", "Chan 29", "Chan 30", "Chan 31", "Chan 32", "Chan 33", "Chan 34", "Chan 35", "Chan 36", "Chan 37", "Chan 38", "Chan 39", "Chan 40", "Chan 41", "Chan 42", "Chan 43", "Chan 44", "Chan 45", "Chan 46", "Chan 47", "Chan 48", "Chan 49", "Chan 50", "Chan 51", "Chan 52", "Chan 53", "Chan 54", "Chan 55", "Chan 56", "Chan 57", "Chan 58", "Chan 59", "Chan 60", "Chan 61", "Chan 62", "Chan 63", "Chan 64", "Chan 65", "Chan 66", "Chan 67", "Chan 68", "Chan 69", "Chan 70", "Chan 71", "Chan 72", "Chan 73", "Chan 74", "Chan 75", "Chan 76", "Chan 77", "Chan 78", "Chan 79", "Chan 80", "Chan 81", "Chan 82", "Chan 83", "Chan 84", "Chan 85", "Chan 86", "Chan 87", "Chan 88", "Chan 89", "Chan 90", "Chan  91", "Chan  92", "Chan  93", "Chan 94", "Chan 95", "Chan 96", "Chan 97", "Chan 98", "Chan 99", "Chan 100", "Chan 101", "Chan 102", "Chan 103", "Chan 104", "Chan 105", "Chan 106", "Chan 107", "Chan 108", "Chan 109", "Chan 110", "Chan 111", "Chan 112", "Chan 113", "Chan 114", "Chan 115", "Chan 116", "Chan 117", "Chan 118", "Chan 119", "Chan 120", "Chan 121", "Chan 122", "Chan 123", "Chan 124", "Chan 125", "Chan 126", "Chan 127", "Chan 128", "Chan 129", "Chan 130", "Chan 131", "Chan 132", "Chan 133", "Chan 134", "Chan 135", "Chan 136", "Chan 137", "Chan 138", "Chan 139", "Chan 140", "Chan 141", "Chan 142", "Chan 143", "Chan 144", "Chan 145", "Chan 146", "Chan 147", "Chan 148", "Chan 149", "Chan 150", "Chan 151", "Chan 152", "Chan 153", "Chan 154", "Chan 155", "Chan 156", "Chan 157", "Chan 158", "Chan 159", "Chan 160", "Chan 161", "Chan 162", "Chan 163", "Chan 164", "Chan 165", "Chan 166", "Chan 167", "Chan 168", "Chan 169", "Chan 170", "Chan 171", "Chan 172", "Chan 173", "Chan 174", "Chan 175", "Chan 176", "Chan 177", "Chan 178", "Chan 179", "Chan 180", "Chan 181", "Chan 182", "Chan 183", "Chan 184", "Chan 185", "Chan 186", "Chan 187", "Chan 188", "Chan 189", "Chan 190", "Chan 191", "Chan  192", "Chan  193", "Chan 194", "Chan 195", "Chan 196", "Chan 197", "Chan 198", "Chan 199", "Chan 200", "Chan 201", "Chan 202", "Chan 203", "Chan 204", "Chan 205", "Chan 206", "Chan 207", "Chan 208", "Chan 209", "Chan 210", "Chan 211", "Chan 212", "Chan 213", "Chan 214", "Chan 215", "Chan 216"})
        Me.ComboBoxEditA0005.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0005.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0005.TabIndex = 26
        Me.ComboBoxEditA0005.Tag = "048200283"
        Me.ComboBoxEditA0005.ToolTip = "Sets the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that are displayed in the current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "status window for the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel (room)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If set to Chan 216, it will not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be displayed."
        Me.ComboBoxEditA0004.Location = New System.Drawing.Point(130, 48)
        Me.ComboBoxEditA0004.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0004.Name = "ComboBoxEditA0004"
        Me.ComboBoxEditA0004.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0004.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0004.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0004.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0004.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0004.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0004.Properties.Items.AddRange(New Object() {"Chan 1", "Chan 2", "Chan 3", "Chan 4", "Chan 5", "Chan 6", "Chan 7", "Chan 8", "Chan 9", "Chan 10", "Chan 11", "Chan 12", "Chan 13", "Chan 14", "Chan 15", "Chan 16", "Chan 17", "Chan 18", "Chan 19", "Chan 20", "Chan 21", "Chan 22", "Chan 23", "Chan 24", "Chan 25", "Chan 26", "Chan 27", "Chan 28", "Chan 29", "Chan 30", "Chan 31", "Chan 32", "Chan 33", "Chan 34", "Chan 35", "Chan 36", "Chan 37", "Chan 38", "Chan 39", "Chan 40", "Chan 41", "Chan 42", "Chan 43", "Chan 44", "Chan 45", "Chan 46", "Chan 47", "Chan 48", "Chan 49", "Chan 50", "Chan 51", "Chan 52", "Chan 53", "Chan 54", "Chan 55", "Chan 56", "Chan 57", "Chan 58", "Chan 59", "Chan 60", "Chan 61", "Chan 62", "Chan 63", "Chan 64", "Chan 65", "Chan 66", "Chan 67", "Chan 68", "Chan 69", "Chan 70", "Chan 71", "Chan 72", "Chan 73", "Chan 74", "Chan 75", "Chan 76", "Chan 77", "Chan 78", "Chan 79", "Chan 80", "Chan 81", "Chan 82", "Chan 83", "Chan 84", "Chan 85", "Chan 86", "Chan 87", "Chan 88", "Chan 89", "Chan 90", "Chan  91", "Chan  92", "Chan  93", "Chan 94", "Chan 95", "Chan 96", "Chan 97", "Chan 98", "Chan 99", "Chan 100", "Chan 101", "Chan 102", "Chan 103", "Chan 104", "Chan 105", "Chan 106", "Chan 107", "Chan 108", "Chan 109", "Chan 110", "Chan 111", "Chan 112", "Chan 113", "Chan 114", "Chan 115", "Chan 116", "Chan 117", "Chan 118", "Chan 119", "Chan 120", "Chan 121", "Chan 122", "Chan 123", "Chan 124", "Chan 125", "Chan 126", "Chan 127", "Chan 128", "Chan 129", "Chan 130", "Chan 131", "Chan 132", "Chan 133", "Chan 134", "Chan 135", "Chan 136", "Chan 137", "Chan 138", "Chan 139", "Chan 140", "Chan 141", "Chan 142", "Chan 143", "Chan 144", "Chan 145", "Chan 146", "Chan 147", "Chan 148", "Chan 149", "Chan 150", "Chan 151", "Chan 152", "Chan 153", "Chan 154", "Chan 155", "Chan 156", "Chan 157", "Chan 158", "Chan 159", "Chan 160", "Chan 161", "Chan 162", "Chan 163", "Chan 164", "Chan 165", "Chan 166", "Chan 167", "Chan 168", "Chan 169", "Chan 170", "Chan 171", "Chan 172", "Chan 173", "Chan 174", "Chan 175", "Chan 176", "Chan 177", "Chan 178", "Chan 179", "Chan 180", "Chan 181", "Chan 182", "Chan 183", "Chan 184", "Chan 185", "Chan 186", "Chan 187", "Chan 188", "Chan 189", "Chan 190", "Chan 191", "Chan  192", "Chan  193", "Chan 194", "Chan 195", "Chan 196", "Chan 197", "Chan 198", "Chan 199", "Chan 200", "Chan 201", "Chan 202", "Chan 203", "Chan 204", "Chan 205", "Chan 206", "Chan 207", "Chan 208", "Chan 209", "Chan 210", "Chan 211", "Chan 212", "Chan 213", "Chan 214", "Chan 215", "Chan 216"})
        Me.ComboBoxEditA0004.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0004.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0004.TabIndex = 25
        Me.ComboBoxEditA0004.Tag = "048100273"
        Me.ComboBoxEditA0004.ToolTip = "Sets the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that are displayed in the current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "status window for the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel (room)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If set to Chan 216, it will not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be displayed."
        Me.ComboBoxEditA0003.Location = New System.Drawing.Point(12, 48)
        Me.ComboBoxEditA0003.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0003.Name = "ComboBoxEditA0003"
        Me.ComboBoxEditA0003.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0003.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0003.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0003.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0003.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0003.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0003.Properties.Items.AddRange(New Object() {"Chan 1", "Chan 2", "Chan 3", "Chan 4", "Chan 5", "Chan 6", "Chan 7", "Chan 8", "Chan 9", "Chan 10", "Chan 11", "Chan 12", "Chan 13", "Chan 14", "Chan 15", "Chan 16", "Chan 17", "Chan 18", "Chan 19", "Chan 20", "Chan 21", "Chan 22", "Chan 23", "Chan 24", "Chan 25", "Chan 26", "Chan 27", "Chan 28", "Chan 29", "Chan 30", "Chan 31", "Chan 32", "Chan 33", "Chan 34", "Chan 35", "Chan 36", "Chan 37", "Chan 38", "Chan 39", "Chan 40", "Chan 41", "Chan 42", "Chan 43", "Chan 44", "Chan 45", "Chan 46", "Chan 47", "Chan 48", "Chan 49", "Chan 50", "Chan 51", "Chan 52", "Chan 53", "Chan 54", "Chan 55", "Chan 56", "Chan 57", "Chan 58", "Chan 59", "Chan 60", "Chan 61", "Chan 62", "Chan 63", "Chan 64", "Chan 65", "Chan 66", "Chan 67", "Chan 68", "Chan 69", "Chan 70", "Chan 71", "Chan 72", "Chan 73", "Chan 74", "Chan 75", "Chan 76", "Chan 77", "Chan 78", "Chan 79", "Chan 80", "Chan 81", "Chan 82", "Chan 83", "Chan 84", "Chan 85", "Chan 86", "Chan 87", "Chan 88", "Chan 89", "Chan 90", "Chan  91", "Chan  92", "Chan  93", "Chan 94", "Chan 95", "Chan 96", "Chan 97", "Chan 98", "Chan 99", "Chan 100", "Chan 101", "Chan 102", "Chan 103", "Chan 104", "Chan 105", "Chan 106", "Chan 107", "Chan 108", "Chan 109", "Chan 110", "Chan 111", "Chan 112", "Chan 113", "Chan 114", "Chan 115", "Chan 116", "Chan 117", "Chan 118", "Chan 119", "Chan 120", "Chan 121", "Chan 122", "Chan 123", "Chan 124", "Chan 125", "Chan 126", "Chan 127", "Chan 128", "Chan 129", "Chan 130", "Chan 131", "Chan 132", "Chan 133", "Chan 134", "Chan 135", "Chan 136", "Chan 137", "Chan 138", "Chan 139", "Chan 140", "Chan 141", "Chan 142", "Chan 143", "Chan 144", "Chan 145", "Chan 146", "Chan 147", "Chan 148", "Chan 149", "Chan 150", "Chan 151", "Chan 152", "Chan 153", "Chan 154", "Chan 155", "Chan 156", "Chan 157", "Chan 158", "Chan 159", "Chan 160", "Chan 161", "Chan 162", "Chan 163", "Chan 164", "Chan 165", "Chan 166", "Chan 167", "Chan 168", "Chan 169", "Chan 170", "Chan 171", "Chan 172", "Chan 173", "Chan 174", "Chan 175", "Chan 176", "Chan 177", "Chan 178", "Chan 179", "Chan 180", "Chan 181", "Chan 182", "Chan 183", "Chan 184", "Chan 185", "Chan 186", "Chan 187", "Chan 188", "Chan 189", "Chan 190", "Chan 191", "Chan  192", "Chan  193", "Chan 194", "Chan 195", "Chan 196", "Chan 197", "Chan 198", "Chan 199", "Chan 200", "Chan 201", "Chan 202", "Chan 203", "Chan 204", "Chan 205", "Chan 206", "Chan 207", "Chan 208", "Chan 209", "Chan 210", "Chan 211", "Chan 212", "Chan 213", "Chan 214", "Chan 215", "Chan 216"})
        Me.ComboBoxEditA0003.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0003.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxEditA0003.TabIndex = 24
        Me.ComboBoxEditA0003.Tag = "048000263"
        Me.ComboBoxEditA0003.ToolTip = "Sets the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that are displayed in the current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "status window for the selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel (room)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If set to Chan 216, it will not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be displayed."
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl7.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl7.Controls.Add(Me.LabelControl82)
        Me.GroupControl7.Controls.Add(Me.LabelControl81)
        Me.GroupControl7.Controls.Add(Me.LabelControl80)
        Me.GroupControl7.Controls.Add(Me.LabelControl79)
        Me.GroupControl7.Controls.Add(Me.LabelControl78)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0001)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0010)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0005)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0006)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0041)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0009)
        Me.GroupControl7.Controls.Add(Me.SpinEditA0026)
        Me.GroupControl7.Controls.Add(Me.SpinEditA0025)
        Me.GroupControl7.Controls.Add(Me.SpinEditA0024)
        Me.GroupControl7.Controls.Add(Me.SpinEditA0023)
        Me.GroupControl7.Controls.Add(Me.CheckEditA0008)
        Me.GroupControl7.Controls.Add(Me.SpinEditA0022)
        Me.GroupControl7.Controls.Add(Me.LabelControl52)
        Me.GroupControl7.Controls.Add(Me.LabelControl51)
        Me.GroupControl7.Controls.Add(Me.LabelControl50)
        Me.GroupControl7.Controls.Add(Me.LabelControl49)
        Me.GroupControl7.Controls.Add(Me.LabelControl47)
        Me.GroupControl7.Controls.Add(Me.LabelControl46)
        Me.GroupControl7.Controls.Add(Me.LabelControl45)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0012)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0011)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0010)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0009)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0008)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0007)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0006)
        Me.GroupControl7.Controls.Add(Me.TimeEditA0005)
        Me.GroupControl7.Controls.Add(Me.LabelControl48)
        Me.GroupControl7.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(368, 408)
        Me.GroupControl7.TabIndex = 153
        Me.GroupControl7.Text = "Defrost Set Points"
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Location = New System.Drawing.Point(28, 268)
        Me.LabelControl82.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl82.TabIndex = 155
        Me.LabelControl82.Text = "Fan Turn ON Delay"
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Location = New System.Drawing.Point(16, 220)
        Me.LabelControl81.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl81.TabIndex = 154
        Me.LabelControl81.Text = "Ref Delay (Drain Time)"
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl80.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl80.TabIndex = 153
        Me.LabelControl80.Text = "Defrost Manual Time"
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Location = New System.Drawing.Point(28, 124)
        Me.LabelControl79.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl79.TabIndex = 152
        Me.LabelControl79.Text = "Defrost Auto Time"
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Location = New System.Drawing.Point(16, 44)
        Me.LabelControl78.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl78.TabIndex = 151
        Me.LabelControl78.Text = "Defrost Turn ON Delay"
        Me.CheckEditA0001.Location = New System.Drawing.Point(192, 376)
        Me.CheckEditA0001.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0001.Name = "CheckEditA0001"
        Me.CheckEditA0001.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0001.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0001.Properties.Caption = "ON if IN Defrost"
        Me.CheckEditA0001.Size = New System.Drawing.Size(152, 20)
        Me.CheckEditA0001.TabIndex = 150
        Me.CheckEditA0001.Tag = "45"
        Me.CheckEditA0001.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0001.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0001.ToolTipTitle = "Defrost"
        Me.CheckEditA0010.Location = New System.Drawing.Point(192, 352)
        Me.CheckEditA0010.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0010.Name = "CheckEditA0010"
        Me.CheckEditA0010.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0010.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0010.Properties.Caption = "Cancel a Defrost"
        Me.CheckEditA0010.Size = New System.Drawing.Size(152, 20)
        Me.CheckEditA0010.TabIndex = 149
        Me.CheckEditA0010.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0010.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0010.ToolTipTitle = "Defrost"
        Me.CheckEditA0005.Location = New System.Drawing.Point(192, 328)
        Me.CheckEditA0005.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0005.Name = "CheckEditA0005"
        Me.CheckEditA0005.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0005.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0005.Properties.Caption = "Do a Manual Defrost"
        Me.CheckEditA0005.Size = New System.Drawing.Size(152, 20)
        Me.CheckEditA0005.TabIndex = 148
        Me.CheckEditA0005.Tag = "44"
        Me.CheckEditA0005.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0005.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0005.ToolTipTitle = "Defrost"
        Me.CheckEditA0006.Location = New System.Drawing.Point(40, 328)
        Me.CheckEditA0006.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0006.Name = "CheckEditA0006"
        Me.CheckEditA0006.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0006.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0006.Properties.Caption = "Auto Defrost ON"
        Me.CheckEditA0006.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0006.TabIndex = 147
        Me.CheckEditA0006.Tag = "43"
        Me.CheckEditA0006.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0006.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0006.ToolTipTitle = "Defrost"
        Me.CheckEditA0041.Location = New System.Drawing.Point(40, 352)
        Me.CheckEditA0041.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0041.Name = "CheckEditA0041"
        Me.CheckEditA0041.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0041.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0041.Properties.Caption = "Soft Defrost ON"
        Me.CheckEditA0041.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0041.TabIndex = 146
        Me.CheckEditA0041.Tag = "12"
        Me.CheckEditA0041.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0041.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0041.ToolTipTitle = "Defrost"
        Me.CheckEditA0009.Location = New System.Drawing.Point(40, 376)
        Me.CheckEditA0009.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditA0009.Name = "CheckEditA0009"
        Me.CheckEditA0009.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEditA0009.Properties.Appearance.Options.UseFont = True
        Me.CheckEditA0009.Properties.Caption = "If IN Defrost ON"
        Me.CheckEditA0009.Size = New System.Drawing.Size(128, 20)
        Me.CheckEditA0009.TabIndex = 145
        Me.CheckEditA0009.Tag = "46"
        Me.CheckEditA0009.ToolTip = "Sets the various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "functions for defrost."
        Me.CheckEditA0009.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEditA0009.ToolTipTitle = "Defrost"
        Me.SpinEditA0026.AllowDrop = True
        Me.SpinEditA0026.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0026.Location = New System.Drawing.Point(40, 288)
        Me.SpinEditA0026.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0026.Name = "SpinEditA0026"
        Me.SpinEditA0026.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0026.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0026.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0026.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0026.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0026.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0026.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0026.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0026.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem13.Text = " UP/DOWN Buttons"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "Spin Settings"
        SuperToolTip8.Items.Add(ToolTipTitleItem13)
        SuperToolTip8.Items.Add(ToolTipItem13)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem14)
        Me.SpinEditA0026.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OrientationHorizontal, "", 14, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip8)})
        Me.SpinEditA0026.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0026.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0026.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0026.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0026.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0026.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0026.Properties.Mask.BeepOnError = True
        Me.SpinEditA0026.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0026.Properties.MaxLength = 3
        Me.SpinEditA0026.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0026.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0026.TabIndex = 144
        Me.SpinEditA0026.Tag = "018500346"
        Me.SpinEditA0026.ToolTip = "Sets the various delays and times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the selected (room) channel."
        Me.SpinEditA0026.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0026.ToolTipTitle = "Defrost"
        Me.SpinEditA0025.AllowDrop = True
        Me.SpinEditA0025.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0025.Location = New System.Drawing.Point(40, 240)
        Me.SpinEditA0025.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0025.Name = "SpinEditA0025"
        Me.SpinEditA0025.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0025.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0025.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0025.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0025.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0025.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0025.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0025.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0025.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem15.Text = " UP/DOWN Buttons"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem16.LeftIndent = 6
        ToolTipTitleItem16.Text = "Spin Settings"
        SuperToolTip9.Items.Add(ToolTipTitleItem15)
        SuperToolTip9.Items.Add(ToolTipItem15)
        SuperToolTip9.Items.Add(ToolTipSeparatorItem9)
        SuperToolTip9.Items.Add(ToolTipTitleItem16)
        Me.SpinEditA0025.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OrientationHorizontal, "", 14, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip9)})
        Me.SpinEditA0025.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0025.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0025.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0025.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0025.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0025.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0025.Properties.Mask.BeepOnError = True
        Me.SpinEditA0025.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0025.Properties.MaxLength = 3
        Me.SpinEditA0025.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0025.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0025.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0025.TabIndex = 143
        Me.SpinEditA0025.Tag = "018400336"
        Me.SpinEditA0025.ToolTip = "Sets the various delays and times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the selected (room) channel."
        Me.SpinEditA0025.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0025.ToolTipTitle = "Defrost"
        Me.SpinEditA0024.AllowDrop = True
        Me.SpinEditA0024.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0024.Location = New System.Drawing.Point(40, 192)
        Me.SpinEditA0024.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0024.Name = "SpinEditA0024"
        Me.SpinEditA0024.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0024.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0024.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0024.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0024.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0024.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0024.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0024.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0024.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem17.Text = " UP/DOWN Buttons"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem18.LeftIndent = 6
        ToolTipTitleItem18.Text = "Spin Settings"
        SuperToolTip10.Items.Add(ToolTipTitleItem17)
        SuperToolTip10.Items.Add(ToolTipItem17)
        SuperToolTip10.Items.Add(ToolTipSeparatorItem10)
        SuperToolTip10.Items.Add(ToolTipTitleItem18)
        Me.SpinEditA0024.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OrientationHorizontal, "", 14, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip10)})
        Me.SpinEditA0024.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0024.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0024.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0024.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0024.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0024.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0024.Properties.Mask.BeepOnError = True
        Me.SpinEditA0024.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0024.Properties.MaxLength = 3
        Me.SpinEditA0024.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0024.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0024.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0024.TabIndex = 142
        Me.SpinEditA0024.Tag = "018300326"
        Me.SpinEditA0024.ToolTip = "Sets the various delays and times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the selected (room) channel."
        Me.SpinEditA0024.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEditA0024.ToolTipTitle = "Defrost"
        Me.SpinEditA0023.AllowDrop = True
        Me.SpinEditA0023.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0023.Location = New System.Drawing.Point(40, 144)
        Me.SpinEditA0023.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0023.Name = "SpinEditA0023"
        Me.SpinEditA0023.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0023.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0023.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0023.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0023.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0023.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0023.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0023.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0023.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem19.Text = " UP/DOWN Buttons"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value."
        ToolTipTitleItem20.LeftIndent = 6
        ToolTipTitleItem20.Text = "Spin Settings"
        SuperToolTip11.Items.Add(ToolTipTitleItem19)
        SuperToolTip11.Items.Add(ToolTipItem19)
        SuperToolTip11.Items.Add(ToolTipSeparatorItem11)
        SuperToolTip11.Items.Add(ToolTipTitleItem20)
        Me.SpinEditA0023.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OrientationHorizontal, "", 14, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject12, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip11)})
        Me.SpinEditA0023.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0023.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0023.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0023.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0023.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0023.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0023.Properties.Mask.BeepOnError = True
        Me.SpinEditA0023.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0023.Properties.MaxLength = 3
    End Sub

End Class
