Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMsetp))
        Dim EditorButtonImageOptions41 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject143 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip71 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem141 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem141 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem71 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem142 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions42 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject144 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip72 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem143 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem142 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem72 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem144 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions43 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject145 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip73 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem145 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem143 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem73 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem146 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions44 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject146 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip74 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem147 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem144 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem74 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem148 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions45 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject147 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip75 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem149 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem145 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem75 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem150 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions46 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject148 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip76 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem151 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem146 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem76 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem152 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.PanelControl20.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl20.Appearance.Options.UseBackColor = True
        Me.PanelControl20.Appearance.Options.UseBorderColor = True
        Me.PanelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl20.Location = New System.Drawing.Point(384, 42)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(112, 5)
        Me.PanelControl20.TabIndex = 188
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl23.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl23.Controls.Add(Me.TextEdit4)
        Me.GroupControl23.Controls.Add(Me.SimpleButton4)
        Me.GroupControl23.Location = New System.Drawing.Point(8, 352)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(984, 72)
        Me.GroupControl23.TabIndex = 187
        Me.GroupControl23.Text = "Compressor Turn ON Order (Bank 3)"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(120, 36)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Properties.UseReadOnlyAppearance = False
        Me.TextEdit4.Size = New System.Drawing.Size(832, 22)
        Me.TextEdit4.TabIndex = 164
        Me.TextEdit4.ToolTip = "Displays the order that has been" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manually set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yo" & _
            "u cannot edit this text box."
        Me.TextEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TextEdit4.ToolTipTitle = "Compressor Order Display."
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(16, 34)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton4.TabIndex = 163
        Me.SimpleButton4.Text = "Set Order"
        Me.SimpleButton4.ToolTip = resources.GetString("SimpleButton4.ToolTip")
        Me.SimpleButton4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton4.ToolTipTitle = "Compressor Turn on Order."
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl21.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.Appearance.Options.UseBorderColor = True
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl21.Location = New System.Drawing.Point(377, 16)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(5, 328)
        Me.PanelControl21.TabIndex = 186
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LabelControl172)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl173)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl174)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl175)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl176)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl177)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl178)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl179)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl180)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl181)
        Me.XtraTabPage4.Controls.Add(Me.ComboBoxEditA0019)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl182)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl23)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0058)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0068)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0083)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0063)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0073)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0078)
        Me.XtraTabPage4.Controls.Add(Me.SpinEditA0053)
        Me.XtraTabPage4.Controls.Add(Me.ComboBoxEditA0014)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl24)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl24)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl25)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl26)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl27)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl27)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl28)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1026, 433)
        Me.XtraTabPage4.Text = "Bank 4 Compressors"
        '
        'LabelControl172
        '
        Me.LabelControl172.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl172.Appearance.Options.UseFont = True
        Me.LabelControl172.Appearance.Options.UseTextOptions = True
        Me.LabelControl172.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl172.AppearanceHovered.Options.UseFont = True
        Me.LabelControl172.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl172.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl172.Location = New System.Drawing.Point(56, 240)
        Me.LabelControl172.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl172.Name = "LabelControl172"
        Me.LabelControl172.Size = New System.Drawing.Size(138, 32)
        Me.LabelControl172.TabIndex = 215
        Me.LabelControl172.Text = "Compressor ON or OFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With Channel"
        '
        'LabelControl173
        '
        Me.LabelControl173.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl173.Appearance.Options.UseFont = True
        Me.LabelControl173.Appearance.Options.UseTextOptions = True
        Me.LabelControl173.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl173.AppearanceHovered.Options.UseFont = True
        Me.LabelControl173.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl173.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl173.Location = New System.Drawing.Point(40, 40)
        Me.LabelControl173.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl173.Name = "LabelControl173"
        Me.LabelControl173.Size = New System.Drawing.Size(182, 32)
        Me.LabelControl173.TabIndex = 214
        Me.LabelControl173.Text = "Control on Pressure (Chan 210)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Temperature (Chan 19" & _
            "9)"
        '
        'LabelControl174
        '
        Me.LabelControl174.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl174.Appearance.Options.UseFont = True
        Me.LabelControl174.Location = New System.Drawing.Point(440, 112)
        Me.LabelControl174.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl174.Name = "LabelControl174"
        Me.LabelControl174.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl174.TabIndex = 213
        Me.LabelControl174.Text = "100 KPA"
        '
        'LabelControl175
        '
        Me.LabelControl175.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl175.Appearance.Options.UseFont = True
        Me.LabelControl175.Location = New System.Drawing.Point(440, 232)
        Me.LabelControl175.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl175.TabIndex = 212
        Me.LabelControl175.Text = "100 KPA"
        '
        'LabelControl176
        '
        Me.LabelControl176.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl176.Appearance.Options.UseFont = True
        Me.LabelControl176.Location = New System.Drawing.Point(592, 300)
        Me.LabelControl176.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl176.Name = "LabelControl176"
        Me.LabelControl176.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl176.TabIndex = 211
        Me.LabelControl176.Text = "Pump Down KPA / oC"
        '
        'LabelControl177
        '
        Me.LabelControl177.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl177.Appearance.Options.UseFont = True
        Me.LabelControl177.Location = New System.Drawing.Point(640, 212)
        Me.LabelControl177.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl177.Name = "LabelControl177"
        Me.LabelControl177.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl177.TabIndex = 210
        Me.LabelControl177.Text = "Unload (SEC)"
        '
        'LabelControl178
        '
        Me.LabelControl178.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl178.Appearance.Options.UseFont = True
        Me.LabelControl178.Location = New System.Drawing.Point(536, 172)
        Me.LabelControl178.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl178.Name = "LabelControl178"
        Me.LabelControl178.Size = New System.Drawing.Size(133, 17)
        Me.LabelControl178.TabIndex = 209
        Me.LabelControl178.Text = "Differential KPA / oC"
        '
        'LabelControl179
        '
        Me.LabelControl179.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl179.Appearance.Options.UseFont = True
        Me.LabelControl179.Location = New System.Drawing.Point(640, 132)
        Me.LabelControl179.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl179.Name = "LabelControl179"
        Me.LabelControl179.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl179.TabIndex = 208
        Me.LabelControl179.Text = "Slow Load (SEC)"
        '
        'LabelControl180
        '
        Me.LabelControl180.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl180.Appearance.Options.UseFont = True
        Me.LabelControl180.Location = New System.Drawing.Point(640, 76)
        Me.LabelControl180.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl180.Name = "LabelControl180"
        Me.LabelControl180.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl180.TabIndex = 207
        Me.LabelControl180.Text = "Fast Load (SEC)"
        '
        'LabelControl181
        '
        Me.LabelControl181.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl181.Appearance.Options.UseFont = True
        Me.LabelControl181.Location = New System.Drawing.Point(600, 36)
        Me.LabelControl181.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl181.Name = "LabelControl181"
        Me.LabelControl181.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl181.TabIndex = 206
        Me.LabelControl181.Text = "Fast Load KPA / oC"
        '
        'ComboBoxEditA0019
        '
        Me.ComboBoxEditA0019.Location = New System.Drawing.Point(56, 280)
        Me.ComboBoxEditA0019.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxEditA0019.Name = "ComboBoxEditA0019"
        Me.ComboBoxEditA0019.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0019.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditA0019.Properties.Appearance.Options.UseTextOptions = True
        Me.ComboBoxEditA0019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0019.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEditA0019.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEditA0019.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ComboBoxEditA0019.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ComboBoxEditA0019.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditA0019.Properties.Items.AddRange(New Object() {"Neither", "ON Only", "ON and OFF"})
        Me.ComboBoxEditA0019.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditA0019.Size = New System.Drawing.Size(136, 22)
        Me.ComboBoxEditA0019.TabIndex = 205
        Me.ComboBoxEditA0019.Tag = "054302165"
        Me.ComboBoxEditA0019.ToolTip = "Select wether the compressor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is to shut down if all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in th" & _
            "is bank have turn off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Also if no channels are on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "com" & _
            "pressor will not come on."
        Me.ComboBoxEditA0019.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.ComboBoxEditA0019.ToolTipTitle = "Compressor with Channel"
        '
        'LabelControl182
        '
        Me.LabelControl182.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl182.Appearance.Options.UseFont = True
        Me.LabelControl182.Location = New System.Drawing.Point(24, 172)
        Me.LabelControl182.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl182.Name = "LabelControl182"
        Me.LabelControl182.Size = New System.Drawing.Size(145, 17)
        Me.LabelControl182.TabIndex = 204
        Me.LabelControl182.Text = "Compressor Set Point"
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl23.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.Appearance.Options.UseBorderColor = True
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Location = New System.Drawing.Point(384, 138)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(160, 5)
        Me.PanelControl23.TabIndex = 191
        '
        'SpinEditA0058
        '
        Me.SpinEditA0058.AllowDrop = True
        Me.SpinEditA0058.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEditA0058.Location = New System.Drawing.Point(440, 168)
        Me.SpinEditA0058.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0058.Name = "SpinEditA0058"
        Me.SpinEditA0058.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0058.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0058.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0058.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0058.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0058.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0058.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0058.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0058.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0058.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem141.Text = " UP/DOWN Buttons"
        ToolTipItem141.LeftIndent = 6
        ToolTipItem141.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem142.LeftIndent = 6
        ToolTipTitleItem142.Text = "Spin Settings"
        SuperToolTip71.Items.Add(ToolTipTitleItem141)
        SuperToolTip71.Items.Add(ToolTipItem141)
        SuperToolTip71.Items.Add(ToolTipSeparatorItem71)
        SuperToolTip71.Items.Add(ToolTipTitleItem142)
        Me.SpinEditA0058.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions41, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject143, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip71)})
        Me.SpinEditA0058.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0058.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0058.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0058.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0058.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0058.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0058.Properties.Mask.BeepOnError = True
        Me.SpinEditA0058.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0058.Properties.MaxLength = 4
        Me.SpinEditA0058.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.SpinEditA0058.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpinEditA0058.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0058.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0058.TabIndex = 203
        Me.SpinEditA0058.Tag = "062311085"
        Me.SpinEditA0058.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0058.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0058.ToolTipTitle = "Compressor"
        '
        'SpinEditA0068
        '
        Me.SpinEditA0068.AllowDrop = True
        Me.SpinEditA0068.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0068.Location = New System.Drawing.Point(544, 72)
        Me.SpinEditA0068.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0068.Name = "SpinEditA0068"
        Me.SpinEditA0068.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0068.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0068.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0068.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0068.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0068.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0068.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0068.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0068.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0068.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem143.Text = " UP/DOWN Buttons"
        ToolTipItem142.LeftIndent = 6
        ToolTipItem142.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem144.LeftIndent = 6
        ToolTipTitleItem144.Text = "Spin Settings"
        SuperToolTip72.Items.Add(ToolTipTitleItem143)
        SuperToolTip72.Items.Add(ToolTipItem142)
        SuperToolTip72.Items.Add(ToolTipSeparatorItem72)
        SuperToolTip72.Items.Add(ToolTipTitleItem144)
        Me.SpinEditA0068.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions42, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject144, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip72)})
        Me.SpinEditA0068.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0068.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0068.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0068.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0068.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0068.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0068.Properties.Mask.BeepOnError = True
        Me.SpinEditA0068.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0068.Properties.MaxLength = 4
        Me.SpinEditA0068.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0068.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0068.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0068.TabIndex = 202
        Me.SpinEditA0068.Tag = "058311185"
        Me.SpinEditA0068.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0068.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0068.ToolTipTitle = "Compressor"
        '
        'SpinEditA0083
        '
        Me.SpinEditA0083.AllowDrop = True
        Me.SpinEditA0083.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0083.Location = New System.Drawing.Point(544, 208)
        Me.SpinEditA0083.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0083.Name = "SpinEditA0083"
        Me.SpinEditA0083.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0083.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0083.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0083.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0083.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0083.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0083.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0083.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0083.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0083.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem145.Text = " UP/DOWN Buttons"
        ToolTipItem143.LeftIndent = 6
        ToolTipItem143.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem146.LeftIndent = 6
        ToolTipTitleItem146.Text = "Spin Settings"
        SuperToolTip73.Items.Add(ToolTipTitleItem145)
        SuperToolTip73.Items.Add(ToolTipItem143)
        SuperToolTip73.Items.Add(ToolTipSeparatorItem73)
        SuperToolTip73.Items.Add(ToolTipTitleItem146)
        Me.SpinEditA0083.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions43, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject145, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip73)})
        Me.SpinEditA0083.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0083.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0083.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0083.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0083.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0083.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0083.Properties.Mask.BeepOnError = True
        Me.SpinEditA0083.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0083.Properties.MaxLength = 4
        Me.SpinEditA0083.Properties.MaxValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SpinEditA0083.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0083.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0083.TabIndex = 201
        Me.SpinEditA0083.Tag = "085311335"
        Me.SpinEditA0083.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0083.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0083.ToolTipTitle = "Compressor"
        '
        'SpinEditA0063
        '
        Me.SpinEditA0063.AllowDrop = True
        Me.SpinEditA0063.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0063.Location = New System.Drawing.Point(544, 128)
        Me.SpinEditA0063.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0063.Name = "SpinEditA0063"
        Me.SpinEditA0063.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0063.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0063.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0063.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0063.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0063.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0063.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0063.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0063.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0063.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem147.Text = " UP/DOWN Buttons"
        ToolTipItem144.LeftIndent = 6
        ToolTipItem144.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem148.LeftIndent = 6
        ToolTipTitleItem148.Text = "Spin Settings"
        SuperToolTip74.Items.Add(ToolTipTitleItem147)
        SuperToolTip74.Items.Add(ToolTipItem144)
        SuperToolTip74.Items.Add(ToolTipSeparatorItem74)
        SuperToolTip74.Items.Add(ToolTipTitleItem148)
        Me.SpinEditA0063.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions44, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject146, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip74)})
        Me.SpinEditA0063.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0063.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0063.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0063.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0063.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0063.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0063.Properties.Mask.BeepOnError = True
        Me.SpinEditA0063.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0063.Properties.MaxLength = 4
        Me.SpinEditA0063.Properties.MaxValue = New Decimal(New Integer() {900, 0, 0, 0})
        Me.SpinEditA0063.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0063.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0063.TabIndex = 200
        Me.SpinEditA0063.Tag = "057311135"
        Me.SpinEditA0063.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0063.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0063.ToolTipTitle = "Compressor"
        '
        'SpinEditA0073
        '
        Me.SpinEditA0073.AllowDrop = True
        Me.SpinEditA0073.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0073.Location = New System.Drawing.Point(496, 32)
        Me.SpinEditA0073.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0073.Name = "SpinEditA0073"
        Me.SpinEditA0073.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0073.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0073.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0073.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0073.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0073.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0073.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0073.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0073.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0073.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem149.Text = " UP/DOWN Buttons"
        ToolTipItem145.LeftIndent = 6
        ToolTipItem145.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem150.LeftIndent = 6
        ToolTipTitleItem150.Text = "Spin Settings"
        SuperToolTip75.Items.Add(ToolTipTitleItem149)
        SuperToolTip75.Items.Add(ToolTipItem145)
        SuperToolTip75.Items.Add(ToolTipSeparatorItem75)
        SuperToolTip75.Items.Add(ToolTipTitleItem150)
        Me.SpinEditA0073.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions45, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject147, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip75)})
        Me.SpinEditA0073.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0073.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0073.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0073.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0073.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0073.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0073.Properties.Mask.BeepOnError = True
        Me.SpinEditA0073.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0073.Properties.MaxLength = 4
        Me.SpinEditA0073.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0073.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0073.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0073.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0073.TabIndex = 199
        Me.SpinEditA0073.Tag = "059311235"
        Me.SpinEditA0073.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0073.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0073.ToolTipTitle = "Compressor"
        '
        'SpinEditA0078
        '
        Me.SpinEditA0078.AllowDrop = True
        Me.SpinEditA0078.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0078.Location = New System.Drawing.Point(496, 296)
        Me.SpinEditA0078.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0078.Name = "SpinEditA0078"
        Me.SpinEditA0078.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0078.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0078.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0078.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0078.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0078.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0078.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0078.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0078.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0078.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem151.Text = " UP/DOWN Buttons"
        ToolTipItem146.LeftIndent = 6
        ToolTipItem146.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the value." & _
            ""
        ToolTipTitleItem152.LeftIndent = 6
        ToolTipTitleItem152.Text = "Spin Settings"
        SuperToolTip76.Items.Add(ToolTipTitleItem151)
        SuperToolTip76.Items.Add(ToolTipItem146)
        SuperToolTip76.Items.Add(ToolTipSeparatorItem76)
        SuperToolTip76.Items.Add(ToolTipTitleItem152)
        Me.SpinEditA0078.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 14, True, True, False, EditorButtonImageOptions46, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject148, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip76)})
        Me.SpinEditA0078.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0078.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0078.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0078.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0078.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0078.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0078.Properties.Mask.BeepOnError = True
        Me.SpinEditA0078.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0078.Properties.MaxLength = 4
        Me.SpinEditA0078.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEditA0078.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SpinEditA0078.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0078.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0078.TabIndex = 198
        Me.SpinEditA0078.Tag = "060311285"
        Me.SpinEditA0078.ToolTip = "Sets the various set points and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delays for loading and unloading" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compressors in this bank."
        Me.SpinEditA0078.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0078.ToolTipTitle = "Compressor"
        '
        'SpinEditA0053
        '
        Me.SpinEditA0053.AllowDrop = True
        Me.SpinEditA0053.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0053.Location = New System.Drawing.Point(192, 168)
        Me.SpinEditA0053.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0053.Name = "SpinEditA0053"
        Me.SpinEditA0053.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0053.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0053.Properties.Appearance.Options.UseFont = True
        End Sub
    End Class
