Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim EditorButtonImageOptions27 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem27 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions28 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions29 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions30 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions31 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim EditorButtonImageOptions32 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem28 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions33 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem29 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions34 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem30 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions35 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem31 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions36 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem32 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'ToolTipTitleItem54
        '
        ToolTipTitleItem54.Text = " UP/DOWN Buttons"
        '
        'ToolTipItem54
        '
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        '
        'ToolTipTitleItem55
        '
        ToolTipTitleItem55.LeftIndent = 6
        ToolTipTitleItem55.Text = "Spin Settings"
        '
        'SuperToolTip27
        '
        SuperToolTip27.Items.Add(ToolTipTitleItem54)
        SuperToolTip27.Items.Add(ToolTipItem54)
        SuperToolTip27.Items.Add(ToolTipSeparatorItem27)
        SuperToolTip27.Items.Add(ToolTipTitleItem55)
        '
        'SpinEditA0012
        '
        Me.SpinEditA0012.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions27, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject27, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip27)})
        Me.SpinEditA0012.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0012.Properties.DisplayFormat.FormatString = "##0.0"
        Me.SpinEditA0012.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0012.Properties.EditFormat.FormatString = "##0.0"
        Me.SpinEditA0012.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0012.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SpinEditA0012.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0012.Properties.Mask.BeepOnError = True
        Me.SpinEditA0012.Properties.Mask.EditMask = "##0.0"
        Me.SpinEditA0012.Properties.MaxLength = 5
        Me.SpinEditA0012.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.SpinEditA0012.Properties.MinValue = New Decimal(New Integer() {500, 0, 0, -2147418112})
        Me.SpinEditA0012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0012.Size = New System.Drawing.Size(72, 24)
        Me.SpinEditA0012.TabIndex = 7
        Me.SpinEditA0012.Tag = "009010144"
        Me.SpinEditA0012.ToolTip = "High Alarm Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Point 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SpinEditA0012.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl4.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl4.Controls.Add(Me.TimeEditA0004)
        Me.GroupControl4.Controls.Add(Me.TimeEditA0003)
        Me.GroupControl4.Controls.Add(Me.TimeEditA0002)
        Me.GroupControl4.Controls.Add(Me.TimeEditA0001)
        Me.GroupControl4.Controls.Add(Me.LabelControl20)
        Me.GroupControl4.Controls.Add(Me.LabelControl19)
        Me.GroupControl4.Controls.Add(Me.LabelControl18)
        Me.GroupControl4.Controls.Add(Me.LabelControl17)
        Me.GroupControl4.Location = New System.Drawing.Point(416, 0)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(168, 224)
        Me.GroupControl4.TabIndex = 152
        Me.GroupControl4.Text = "Set Point Times"
        '
        'TimeEditA0004
        '
        Me.TimeEditA0004.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0004.Location = New System.Drawing.Point(16, 168)
        Me.TimeEditA0004.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0004.Name = "TimeEditA0004"
        Me.TimeEditA0004.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0004.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0004.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0004.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions28)})
        Me.TimeEditA0004.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.TimeEditA0004.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0004.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0004.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0004.TabIndex = 58
        Me.TimeEditA0004.Tag = "017310094"
        Me.TimeEditA0004.ToolTip = "Setting the time 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the temperature set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "poin" &
    "t number 1 to be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the currently used set point." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TimeEditA0003
        '
        Me.TimeEditA0003.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0003.Location = New System.Drawing.Point(16, 128)
        Me.TimeEditA0003.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0003.Name = "TimeEditA0003"
        Me.TimeEditA0003.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0003.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0003.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0003.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions29)})
        Me.TimeEditA0003.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.TimeEditA0003.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0003.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0003.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0003.TabIndex = 57
        Me.TimeEditA0003.Tag = "017210084"
        Me.TimeEditA0003.ToolTip = "Setting the time 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the temperature set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "poin" &
    "t number 1 to be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the currently used set point." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TimeEditA0002
        '
        Me.TimeEditA0002.EditValue = New Date(2016, 7, 25, 10, 0, 0, 0)
        Me.TimeEditA0002.Location = New System.Drawing.Point(16, 88)
        Me.TimeEditA0002.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0002.Name = "TimeEditA0002"
        Me.TimeEditA0002.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0002.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0002.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0002.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions30)})
        Me.TimeEditA0002.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.TimeEditA0002.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0002.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0002.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0002.TabIndex = 56
        Me.TimeEditA0002.Tag = "017110074"
        Me.TimeEditA0002.ToolTip = "Setting the time 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the temperature set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "poin" &
    "t number 1 to be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the currently used set point." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TimeEditA0001
        '
        Me.TimeEditA0001.EditValue = New Date(2016, 7, 24, 0, 0, 0, 0)
        Me.TimeEditA0001.Location = New System.Drawing.Point(16, 48)
        Me.TimeEditA0001.Margin = New System.Windows.Forms.Padding(4)
        Me.TimeEditA0001.Name = "TimeEditA0001"
        Me.TimeEditA0001.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeEditA0001.Properties.Appearance.Options.UseFont = True
        Me.TimeEditA0001.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeEditA0001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeEditA0001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions31)})
        Me.TimeEditA0001.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.TimeEditA0001.Properties.Mask.EditMask = "HH:mm"
        Me.TimeEditA0001.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEditA0001.Size = New System.Drawing.Size(72, 24)
        Me.TimeEditA0001.TabIndex = 55
        Me.TimeEditA0001.Tag = "017010064"
        Me.TimeEditA0001.ToolTip = "Setting the time 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the temperature set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "poin" &
    "t number 1 to be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the currently used set point." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(96, 172)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl20.TabIndex = 47
        Me.LabelControl20.Text = "Time 4"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(96, 132)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl19.TabIndex = 46
        Me.LabelControl19.Text = "Time 3"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(96, 92)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl18.TabIndex = 45
        Me.LabelControl18.Text = "Time 2"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(96, 52)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl17.TabIndex = 44
        Me.LabelControl17.Text = "Time 1"
        '
        'PanelA005
        '
        Me.PanelA005.Controls.Add(Me.LabelControl252)
        Me.PanelA005.Controls.Add(Me.LabelControl251)
        Me.PanelA005.Controls.Add(Me.LabelControl261)
        Me.PanelA005.Controls.Add(Me.LabelControl260)
        Me.PanelA005.Controls.Add(Me.LabelControl250)
        Me.PanelA005.Controls.Add(Me.LabelControl249)
        Me.PanelA005.Controls.Add(Me.LabelControl248)
        Me.PanelA005.Controls.Add(Me.LabelControl244)
        Me.PanelA005.Controls.Add(Me.LabelControl235)
        Me.PanelA005.Controls.Add(Me.LabelControl226)
        Me.PanelA005.Controls.Add(Me.SpinEditA0141)
        Me.PanelA005.Controls.Add(Me.SpinEditA0140)
        Me.PanelA005.Controls.Add(Me.SpinEditA0139)
        Me.PanelA005.Controls.Add(Me.SpinEditA0138)
        Me.PanelA005.Controls.Add(Me.SpinEditA0137)
        Me.PanelA005.Controls.Add(Me.SpinEditA0136)
        Me.PanelA005.Controls.Add(Me.LabelControl204)
        Me.PanelA005.Controls.Add(Me.PanelControl51)
        Me.PanelA005.Controls.Add(Me.PanelControl5)
        Me.PanelA005.Controls.Add(Me.PanelControl46)
        Me.PanelA005.Controls.Add(Me.PanelControl41)
        Me.PanelA005.Controls.Add(Me.PanelControl36)
        Me.PanelA005.Controls.Add(Me.PanelControl29)
        Me.PanelA005.Controls.Add(Me.PanelControl8)
        Me.PanelA005.Controls.Add(Me.PanelControl15)
        Me.PanelA005.Controls.Add(Me.PanelControl22)
        Me.PanelA005.Location = New System.Drawing.Point(1800, 24)
        Me.PanelA005.Name = "PanelA005"
        Me.PanelA005.Size = New System.Drawing.Size(128, 520)
        Me.PanelA005.TabIndex = 151
        '
        'LabelControl252
        '
        Me.LabelControl252.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl252.Appearance.Options.UseFont = True
        Me.LabelControl252.Location = New System.Drawing.Point(640, 328)
        Me.LabelControl252.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl252.Name = "LabelControl252"
        Me.LabelControl252.Size = New System.Drawing.Size(103, 17)
        Me.LabelControl252.TabIndex = 216
        Me.LabelControl252.Text = "Valve Fully Shut"
        '
        'LabelControl251
        '
        Me.LabelControl251.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl251.Appearance.Options.UseFont = True
        Me.LabelControl251.Location = New System.Drawing.Point(640, 208)
        Me.LabelControl251.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl251.Name = "LabelControl251"
        Me.LabelControl251.Size = New System.Drawing.Size(109, 17)
        Me.LabelControl251.TabIndex = 215
        Me.LabelControl251.Text = "Valve Fully Open"
        '
        'LabelControl261
        '
        Me.LabelControl261.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl261.Appearance.Options.UseFont = True
        Me.LabelControl261.Location = New System.Drawing.Point(552, 352)
        Me.LabelControl261.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl261.Name = "LabelControl261"
        Me.LabelControl261.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl261.TabIndex = 214
        Me.LabelControl261.Text = "Unavailable"
        '
        'LabelControl260
        '
        Me.LabelControl260.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl260.Appearance.Options.UseFont = True
        Me.LabelControl260.Location = New System.Drawing.Point(544, 192)
        Me.LabelControl260.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl260.Name = "LabelControl260"
        Me.LabelControl260.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl260.TabIndex = 213
        Me.LabelControl260.Text = "Unavailable"
        '
        'LabelControl250
        '
        Me.LabelControl250.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl250.Appearance.Options.UseFont = True
        Me.LabelControl250.Location = New System.Drawing.Point(640, 268)
        Me.LabelControl250.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl250.Name = "LabelControl250"
        Me.LabelControl250.Size = New System.Drawing.Size(166, 17)
        Me.LabelControl250.TabIndex = 212
        Me.LabelControl250.Text = "Liquid Level Differential %"
        '
        'LabelControl249
        '
        Me.LabelControl249.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl249.Appearance.Options.UseFont = True
        Me.LabelControl249.Location = New System.Drawing.Point(112, 452)
        Me.LabelControl249.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl249.Name = "LabelControl249"
        Me.LabelControl249.Size = New System.Drawing.Size(124, 17)
        Me.LabelControl249.TabIndex = 211
        Me.LabelControl249.Text = "Low Level Alarm %"
        '
        'LabelControl248
        '
        Me.LabelControl248.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl248.Appearance.Options.UseFont = True
        Me.LabelControl248.Location = New System.Drawing.Point(72, 388)
        Me.LabelControl248.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl248.Name = "LabelControl248"
        Me.LabelControl248.Size = New System.Drawing.Size(167, 17)
        Me.LabelControl248.TabIndex = 210
        Me.LabelControl248.Text = "Low Level Reset Alarm %"
        '
        'LabelControl244
        '
        Me.LabelControl244.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl244.Appearance.Options.UseFont = True
        Me.LabelControl244.Location = New System.Drawing.Point(80, 268)
        Me.LabelControl244.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl244.Name = "LabelControl244"
        Me.LabelControl244.Size = New System.Drawing.Size(156, 17)
        Me.LabelControl244.TabIndex = 209
        Me.LabelControl244.Text = "Liquid Level Set Point %"
        '
        'LabelControl235
        '
        Me.LabelControl235.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl235.Appearance.Options.UseFont = True
        Me.LabelControl235.Location = New System.Drawing.Point(64, 164)
        Me.LabelControl235.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl235.Name = "LabelControl235"
        Me.LabelControl235.Size = New System.Drawing.Size(169, 17)
        Me.LabelControl235.TabIndex = 208
        Me.LabelControl235.Text = "High Level Reset Alarm %"
        '
        'LabelControl226
        '
        Me.LabelControl226.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl226.Appearance.Options.UseFont = True
        Me.LabelControl226.Location = New System.Drawing.Point(112, 100)
        Me.LabelControl226.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl226.Name = "LabelControl226"
        Me.LabelControl226.Size = New System.Drawing.Size(126, 17)
        Me.LabelControl226.TabIndex = 207
        Me.LabelControl226.Text = "High Level Alarm %"
        '
        'SpinEditA0141
        '
        Me.SpinEditA0141.AllowDrop = True
        Me.SpinEditA0141.EditValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEditA0141.Location = New System.Drawing.Point(544, 264)
        Me.SpinEditA0141.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0141.Name = "SpinEditA0141"
        Me.SpinEditA0141.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0141.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0141.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0141.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0141.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0141.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0141.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0141.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0141.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0141.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem56.Text = " UP/DOWN Buttons"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        ToolTipTitleItem57.LeftIndent = 6
        ToolTipTitleItem57.Text = "Spin Settings"
        SuperToolTip28.Items.Add(ToolTipTitleItem56)
        SuperToolTip28.Items.Add(ToolTipItem55)
        SuperToolTip28.Items.Add(ToolTipSeparatorItem28)
        SuperToolTip28.Items.Add(ToolTipTitleItem57)
        Me.SpinEditA0141.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions32, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject28, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip28)})
        Me.SpinEditA0141.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0141.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0141.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0141.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0141.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0141.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0141.Properties.Mask.BeepOnError = True
        Me.SpinEditA0141.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0141.Properties.MaxLength = 4
        Me.SpinEditA0141.Properties.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.SpinEditA0141.Properties.MinValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEditA0141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0141.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0141.TabIndex = 205
        Me.SpinEditA0141.Tag = "118012121"
        Me.SpinEditA0141.ToolTip = "Sets the diffential of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the level set point."
        Me.SpinEditA0141.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0141.ToolTipTitle = "Liquid Level."
        '
        'SpinEditA0140
        '
        Me.SpinEditA0140.AllowDrop = True
        Me.SpinEditA0140.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0140.Location = New System.Drawing.Point(248, 448)
        Me.SpinEditA0140.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0140.Name = "SpinEditA0140"
        Me.SpinEditA0140.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0140.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0140.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0140.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0140.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0140.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0140.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0140.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0140.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0140.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem58.Text = " UP/DOWN Buttons"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        ToolTipTitleItem59.LeftIndent = 6
        ToolTipTitleItem59.Text = "Spin Settings"
        SuperToolTip29.Items.Add(ToolTipTitleItem58)
        SuperToolTip29.Items.Add(ToolTipItem56)
        SuperToolTip29.Items.Add(ToolTipSeparatorItem29)
        SuperToolTip29.Items.Add(ToolTipTitleItem59)
        Me.SpinEditA0140.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions33, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip29)})
        Me.SpinEditA0140.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0140.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0140.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0140.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0140.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0140.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0140.Properties.Mask.BeepOnError = True
        Me.SpinEditA0140.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0140.Properties.MaxLength = 4
        Me.SpinEditA0140.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0140.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0140.TabIndex = 204
        Me.SpinEditA0140.Tag = "024011681"
        Me.SpinEditA0140.ToolTip = "Sets the low level alarm percentage."
        Me.SpinEditA0140.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0140.ToolTipTitle = "Liquid Level."
        '
        'SpinEditA0139
        '
        Me.SpinEditA0139.AllowDrop = True
        Me.SpinEditA0139.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0139.Location = New System.Drawing.Point(248, 384)
        Me.SpinEditA0139.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0139.Name = "SpinEditA0139"
        Me.SpinEditA0139.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0139.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0139.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0139.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0139.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0139.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0139.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0139.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0139.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0139.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem60.Text = " UP/DOWN Buttons"
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        ToolTipTitleItem61.LeftIndent = 6
        ToolTipTitleItem61.Text = "Spin Settings"
        SuperToolTip30.Items.Add(ToolTipTitleItem60)
        SuperToolTip30.Items.Add(ToolTipItem57)
        SuperToolTip30.Items.Add(ToolTipSeparatorItem30)
        SuperToolTip30.Items.Add(ToolTipTitleItem61)
        Me.SpinEditA0139.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions34, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject30, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip30)})
        Me.SpinEditA0139.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0139.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0139.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0139.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0139.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0139.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0139.Properties.Mask.BeepOnError = True
        Me.SpinEditA0139.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0139.Properties.MaxLength = 4
        Me.SpinEditA0139.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0139.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0139.TabIndex = 203
        Me.SpinEditA0139.Tag = "026011701"
        Me.SpinEditA0139.ToolTip = "Sets the low level alarm reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ercentage level."
        Me.SpinEditA0139.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0139.ToolTipTitle = "Liquid Level."
        '
        'SpinEditA0138
        '
        Me.SpinEditA0138.AllowDrop = True
        Me.SpinEditA0138.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0138.Location = New System.Drawing.Point(248, 264)
        Me.SpinEditA0138.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0138.Name = "SpinEditA0138"
        Me.SpinEditA0138.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0138.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0138.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0138.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0138.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0138.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0138.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0138.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0138.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0138.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem62.Text = " UP/DOWN Buttons"
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        ToolTipTitleItem63.LeftIndent = 6
        ToolTipTitleItem63.Text = "Spin Settings"
        SuperToolTip31.Items.Add(ToolTipTitleItem62)
        SuperToolTip31.Items.Add(ToolTipItem58)
        SuperToolTip31.Items.Add(ToolTipSeparatorItem31)
        SuperToolTip31.Items.Add(ToolTipTitleItem63)
        Me.SpinEditA0138.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions35, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject31, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip31)})
        Me.SpinEditA0138.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0138.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0138.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0138.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0138.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0138.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0138.Properties.Mask.BeepOnError = True
        Me.SpinEditA0138.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0138.Properties.MaxLength = 4
        Me.SpinEditA0138.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0138.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0138.TabIndex = 202
        Me.SpinEditA0138.Tag = "117012111"
        Me.SpinEditA0138.ToolTip = "Sets the set point of where the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquid level wil be controled t" &
    "o."
        Me.SpinEditA0138.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEditA0138.ToolTipTitle = "Liquid Level."
        '
        'SpinEditA0137
        '
        Me.SpinEditA0137.AllowDrop = True
        Me.SpinEditA0137.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0137.Location = New System.Drawing.Point(248, 160)
        Me.SpinEditA0137.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0137.Name = "SpinEditA0137"
        Me.SpinEditA0137.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0137.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0137.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0137.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0137.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0137.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0137.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0137.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0137.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0137.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem64.Text = " UP/DOWN Buttons"
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decrease the valu" &
    "e."
        ToolTipTitleItem65.LeftIndent = 6
        ToolTipTitleItem65.Text = "Spin Settings"
        SuperToolTip32.Items.Add(ToolTipTitleItem64)
        SuperToolTip32.Items.Add(ToolTipItem59)
        SuperToolTip32.Items.Add(ToolTipSeparatorItem32)
        SuperToolTip32.Items.Add(ToolTipTitleItem65)
        Me.SpinEditA0137.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, EditorButtonImageOptions36, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject32, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip32)})
        Me.SpinEditA0137.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SpinEditA0137.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0137.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0137.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0137.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0137.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0137.Properties.Mask.BeepOnError = True
        Me.SpinEditA0137.Properties.Mask.EditMask = "###0"
        Me.SpinEditA0137.Properties.MaxLength = 4
        Me.SpinEditA0137.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0137.Size = New System.Drawing.Size(83, 24)
        Me.SpinEditA0137.TabIndex = 201
        Me.SpinEditA0137.Tag = "039000771"

    End Sub

End Class
