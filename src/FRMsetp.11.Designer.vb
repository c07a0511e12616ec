Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim ButtonImageOptions49 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject97 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip97 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem97 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions50 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject98 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip98 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem98 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem100 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions51 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject99 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip99 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem101 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem99 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem102 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions52 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject100 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip100 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem103 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem100 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem100 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem104 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions53 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject101 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip101 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem105 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem101 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem101 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem106 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions54 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject102 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip102 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem107 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem102 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem102 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem108 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions55 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject103 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip103 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem109 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem103 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem103 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem110 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions56 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject104 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip104 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem111 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem104 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem104 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem112 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ButtonImageOptions57 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject105 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip105 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem113 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem105 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem105 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem114 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SpinEditA0042.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0042.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0042.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem97.Text = " UP/DOWN Buttons"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem98.LeftIndent = 6
        ToolTipTitleItem98.Text = "Spin Settings"
        SuperToolTip97.Items.Add(ToolTipTitleItem97)
        SuperToolTip97.Items.Add(ToolTipItem97)
        SuperToolTip97.Items.Add(ToolTipSeparatorItem97)
        SuperToolTip97.Items.Add(ToolTipTitleItem98)
        Me.SpinEditA0042.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions49, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject97, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip97)})
        Me.SpinEditA0042.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0042.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0042.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0042.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0042.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0042.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0042.Properties.Mask.BeepOnError = True
        Me.SpinEditA0042.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0042.Properties.MaxLength = 3
        Me.SpinEditA0042.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0042.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0042.TabIndex = 161
        Me.SpinEditA0042.Tag = "045210735"
        Me.SpinEditA0042.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0041
        '
        Me.SpinEditA0041.AllowDrop = True
        Me.SpinEditA0041.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0041.Location = New System.Drawing.Point(16, 68)
        Me.SpinEditA0041.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0041.Name = "SpinEditA0041"
        Me.SpinEditA0041.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0041.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0041.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0041.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0041.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0041.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0041.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0041.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0041.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0041.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem99.Text = " UP/DOWN Buttons"
        ToolTipItem98.LeftIndent = 6
        ToolTipItem98.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem100.LeftIndent = 6
        ToolTipTitleItem100.Text = "Spin Settings"
        SuperToolTip98.Items.Add(ToolTipTitleItem99)
        SuperToolTip98.Items.Add(ToolTipItem98)
        SuperToolTip98.Items.Add(ToolTipSeparatorItem98)
        SuperToolTip98.Items.Add(ToolTipTitleItem100)
        Me.SpinEditA0041.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions50, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject98, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip98)})
        Me.SpinEditA0041.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0041.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0041.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0041.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0041.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0041.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0041.Properties.Mask.BeepOnError = True
        Me.SpinEditA0041.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0041.Properties.MaxLength = 3
        Me.SpinEditA0041.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0041.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0041.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0041.TabIndex = 160
        Me.SpinEditA0041.Tag = "044210685"
        Me.SpinEditA0041.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0040
        '
        Me.SpinEditA0040.AllowDrop = True
        Me.SpinEditA0040.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0040.Location = New System.Drawing.Point(16, 32)
        Me.SpinEditA0040.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0040.Name = "SpinEditA0040"
        Me.SpinEditA0040.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0040.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0040.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0040.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0040.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0040.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0040.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0040.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0040.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0040.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem101.Text = " UP/DOWN Buttons"
        ToolTipItem99.LeftIndent = 6
        ToolTipItem99.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem102.LeftIndent = 6
        ToolTipTitleItem102.Text = "Spin Settings"
        SuperToolTip99.Items.Add(ToolTipTitleItem101)
        SuperToolTip99.Items.Add(ToolTipItem99)
        SuperToolTip99.Items.Add(ToolTipSeparatorItem99)
        SuperToolTip99.Items.Add(ToolTipTitleItem102)
        Me.SpinEditA0040.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions51, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject99, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip99)})
        Me.SpinEditA0040.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0040.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0040.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0040.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0040.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0040.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0040.Properties.Mask.BeepOnError = True
        Me.SpinEditA0040.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0040.Properties.MaxLength = 3
        Me.SpinEditA0040.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0040.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0040.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0040.TabIndex = 159
        Me.SpinEditA0040.Tag = "043210635"
        Me.SpinEditA0040.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'LabelControl99
        '
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Location = New System.Drawing.Point(100, 108)
        Me.LabelControl99.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl99.TabIndex = 158
        Me.LabelControl99.Text = "Channel Turn ON Delay"
        '
        'LabelControl116
        '
        Me.LabelControl116.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl116.Appearance.Options.UseFont = True
        Me.LabelControl116.Location = New System.Drawing.Point(100, 36)
        Me.LabelControl116.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl116.TabIndex = 157
        Me.LabelControl116.Text = "Maximum Channels ON"
        '
        'LabelControl117
        '
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Location = New System.Drawing.Point(100, 72)
        Me.LabelControl117.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl117.TabIndex = 156
        Me.LabelControl117.Text = "Minimum Channels ON"
        '
        'LabelControl113
        '
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl113.Appearance.Options.UseFont = True
        Me.LabelControl113.Location = New System.Drawing.Point(120, 8)
        Me.LabelControl113.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl113.TabIndex = 155
        Me.LabelControl113.Text = "BANK 3"
        '
        'XtraTabPage16
        '
        Me.XtraTabPage16.Controls.Add(Me.SpinEditA0045)
        Me.XtraTabPage16.Controls.Add(Me.SpinEditA0044)
        Me.XtraTabPage16.Controls.Add(Me.SpinEditA0043)
        Me.XtraTabPage16.Controls.Add(Me.LabelControl118)
        Me.XtraTabPage16.Controls.Add(Me.LabelControl119)
        Me.XtraTabPage16.Controls.Add(Me.LabelControl120)
        Me.XtraTabPage16.Controls.Add(Me.LabelControl114)
        Me.XtraTabPage16.Name = "XtraTabPage16"
        Me.XtraTabPage16.Size = New System.Drawing.Size(274, 151)
        Me.XtraTabPage16.Text = "B 4"
        '
        'SpinEditA0045
        '
        Me.SpinEditA0045.AllowDrop = True
        Me.SpinEditA0045.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0045.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0045.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0045.Name = "SpinEditA0045"
        Me.SpinEditA0045.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0045.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0045.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0045.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0045.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0045.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0045.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0045.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0045.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0045.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem103.Text = " UP/DOWN Buttons"
        ToolTipItem100.LeftIndent = 6
        ToolTipItem100.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem104.LeftIndent = 6
        ToolTipTitleItem104.Text = "Spin Settings"
        SuperToolTip100.Items.Add(ToolTipTitleItem103)
        SuperToolTip100.Items.Add(ToolTipItem100)
        SuperToolTip100.Items.Add(ToolTipSeparatorItem100)
        SuperToolTip100.Items.Add(ToolTipTitleItem104)
        Me.SpinEditA0045.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions52, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject100, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip100)})
        Me.SpinEditA0045.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0045.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0045.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0045.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0045.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0045.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0045.Properties.Mask.BeepOnError = True
        Me.SpinEditA0045.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0045.Properties.MaxLength = 3
        Me.SpinEditA0045.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0045.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0045.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0045.TabIndex = 161
        Me.SpinEditA0045.Tag = "045310745"
        Me.SpinEditA0045.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0044
        '
        Me.SpinEditA0044.AllowDrop = True
        Me.SpinEditA0044.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0044.Location = New System.Drawing.Point(16, 68)
        Me.SpinEditA0044.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0044.Name = "SpinEditA0044"
        Me.SpinEditA0044.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0044.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0044.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0044.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0044.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0044.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0044.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0044.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0044.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0044.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem105.Text = " UP/DOWN Buttons"
        ToolTipItem101.LeftIndent = 6
        ToolTipItem101.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem106.LeftIndent = 6
        ToolTipTitleItem106.Text = "Spin Settings"
        SuperToolTip101.Items.Add(ToolTipTitleItem105)
        SuperToolTip101.Items.Add(ToolTipItem101)
        SuperToolTip101.Items.Add(ToolTipSeparatorItem101)
        SuperToolTip101.Items.Add(ToolTipTitleItem106)
        Me.SpinEditA0044.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions53, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject101, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip101)})
        Me.SpinEditA0044.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0044.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0044.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0044.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0044.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0044.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0044.Properties.Mask.BeepOnError = True
        Me.SpinEditA0044.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0044.Properties.MaxLength = 3
        Me.SpinEditA0044.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0044.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0044.TabIndex = 160
        Me.SpinEditA0044.Tag = "044310695"
        Me.SpinEditA0044.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0043
        '
        Me.SpinEditA0043.AllowDrop = True
        Me.SpinEditA0043.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0043.Location = New System.Drawing.Point(16, 32)
        Me.SpinEditA0043.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0043.Name = "SpinEditA0043"
        Me.SpinEditA0043.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0043.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0043.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0043.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0043.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0043.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0043.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0043.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0043.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0043.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem107.Text = " UP/DOWN Buttons"
        ToolTipItem102.LeftIndent = 6
        ToolTipItem102.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem108.LeftIndent = 6
        ToolTipTitleItem108.Text = "Spin Settings"
        SuperToolTip102.Items.Add(ToolTipTitleItem107)
        SuperToolTip102.Items.Add(ToolTipItem102)
        SuperToolTip102.Items.Add(ToolTipSeparatorItem102)
        SuperToolTip102.Items.Add(ToolTipTitleItem108)
        Me.SpinEditA0043.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions54, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject102, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip102)})
        Me.SpinEditA0043.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0043.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0043.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0043.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0043.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0043.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0043.Properties.Mask.BeepOnError = True
        Me.SpinEditA0043.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0043.Properties.MaxLength = 3
        Me.SpinEditA0043.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0043.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0043.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0043.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0043.TabIndex = 159
        Me.SpinEditA0043.Tag = "043310645"
        Me.SpinEditA0043.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'LabelControl118
        '
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Location = New System.Drawing.Point(100, 108)
        Me.LabelControl118.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl118.TabIndex = 158
        Me.LabelControl118.Text = "Channel Turn ON Delay"
        '
        'LabelControl119
        '
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl119.Appearance.Options.UseFont = True
        Me.LabelControl119.Location = New System.Drawing.Point(100, 36)
        Me.LabelControl119.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl119.TabIndex = 157
        Me.LabelControl119.Text = "Maximum Channels ON"
        '
        'LabelControl120
        '
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl120.Appearance.Options.UseFont = True
        Me.LabelControl120.Location = New System.Drawing.Point(100, 72)
        Me.LabelControl120.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl120.TabIndex = 156
        Me.LabelControl120.Text = "Minimum Channels ON"
        '
        'LabelControl114
        '
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl114.Appearance.Options.UseFont = True
        Me.LabelControl114.Location = New System.Drawing.Point(120, 8)
        Me.LabelControl114.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl114.TabIndex = 155
        Me.LabelControl114.Text = "BANK 4"
        '
        'XtraTabPage17
        '
        Me.XtraTabPage17.Controls.Add(Me.SpinEditA0048)
        Me.XtraTabPage17.Controls.Add(Me.SpinEditA0047)
        Me.XtraTabPage17.Controls.Add(Me.SpinEditA0046)
        Me.XtraTabPage17.Controls.Add(Me.LabelControl121)
        Me.XtraTabPage17.Controls.Add(Me.LabelControl122)
        Me.XtraTabPage17.Controls.Add(Me.LabelControl123)
        Me.XtraTabPage17.Controls.Add(Me.LabelControl115)
        Me.XtraTabPage17.Name = "XtraTabPage17"
        Me.XtraTabPage17.Size = New System.Drawing.Size(274, 151)
        Me.XtraTabPage17.Text = "B 5"
        '
        'SpinEditA0048
        '
        Me.SpinEditA0048.AllowDrop = True
        Me.SpinEditA0048.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0048.Location = New System.Drawing.Point(16, 104)
        Me.SpinEditA0048.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0048.Name = "SpinEditA0048"
        Me.SpinEditA0048.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0048.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0048.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0048.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0048.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0048.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0048.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0048.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0048.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0048.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem109.Text = " UP/DOWN Buttons"
        ToolTipItem103.LeftIndent = 6
        ToolTipItem103.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem110.LeftIndent = 6
        ToolTipTitleItem110.Text = "Spin Settings"
        SuperToolTip103.Items.Add(ToolTipTitleItem109)
        SuperToolTip103.Items.Add(ToolTipItem103)
        SuperToolTip103.Items.Add(ToolTipSeparatorItem103)
        SuperToolTip103.Items.Add(ToolTipTitleItem110)
        Me.SpinEditA0048.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions55, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject103, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip103)})
        Me.SpinEditA0048.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0048.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0048.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0048.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0048.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0048.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0048.Properties.Mask.BeepOnError = True
        Me.SpinEditA0048.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0048.Properties.MaxLength = 3
        Me.SpinEditA0048.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.SpinEditA0048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0048.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0048.TabIndex = 161
        Me.SpinEditA0048.Tag = "045410755"
        Me.SpinEditA0048.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0047
        '
        Me.SpinEditA0047.AllowDrop = True
        Me.SpinEditA0047.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0047.Location = New System.Drawing.Point(16, 68)
        Me.SpinEditA0047.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0047.Name = "SpinEditA0047"
        Me.SpinEditA0047.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0047.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0047.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0047.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0047.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0047.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0047.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0047.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0047.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0047.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem111.Text = " UP/DOWN Buttons"
        ToolTipItem104.LeftIndent = 6
        ToolTipItem104.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem112.LeftIndent = 6
        ToolTipTitleItem112.Text = "Spin Settings"
        SuperToolTip104.Items.Add(ToolTipTitleItem111)
        SuperToolTip104.Items.Add(ToolTipItem104)
        SuperToolTip104.Items.Add(ToolTipSeparatorItem104)
        SuperToolTip104.Items.Add(ToolTipTitleItem112)
        Me.SpinEditA0047.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions56, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject104, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip104)})
        Me.SpinEditA0047.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0047.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0047.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0047.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0047.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0047.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0047.Properties.Mask.BeepOnError = True
        Me.SpinEditA0047.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0047.Properties.MaxLength = 3
        Me.SpinEditA0047.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0047.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0047.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0047.TabIndex = 160
        Me.SpinEditA0047.Tag = "044410705"
        Me.SpinEditA0047.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'SpinEditA0046
        '
        Me.SpinEditA0046.AllowDrop = True
        Me.SpinEditA0046.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0046.Location = New System.Drawing.Point(16, 32)
        Me.SpinEditA0046.Margin = New System.Windows.Forms.Padding(4)
        Me.SpinEditA0046.Name = "SpinEditA0046"
        Me.SpinEditA0046.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpinEditA0046.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0046.Properties.Appearance.Options.UseFont = True
        Me.SpinEditA0046.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditA0046.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditA0046.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.SpinEditA0046.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SpinEditA0046.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SpinEditA0046.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEditA0046.Properties.AppearanceFocused.Options.UseFont = True
        ToolTipTitleItem113.Text = " UP/DOWN Buttons"
        ToolTipItem105.LeftIndent = 6
        ToolTipItem105.Text = "Left mouse click the up or down buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to increase or decr" &
    "ease the value."
        ToolTipTitleItem114.LeftIndent = 6
        ToolTipTitleItem114.Text = "Spin Settings"
        SuperToolTip105.Items.Add(ToolTipTitleItem113)
        SuperToolTip105.Items.Add(ToolTipItem105)
        SuperToolTip105.Items.Add(ToolTipSeparatorItem105)
        SuperToolTip105.Items.Add(ToolTipTitleItem114)
        Me.SpinEditA0046.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 14, True, True, False, ButtonImageOptions57, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject105, "Left mouse click to increase or decrease the value.", Nothing, SuperToolTip105)})
        Me.SpinEditA0046.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpinEditA0046.Properties.DisplayFormat.FormatString = "##0"
        Me.SpinEditA0046.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0046.Properties.EditFormat.FormatString = "##0"
        Me.SpinEditA0046.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEditA0046.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.SpinEditA0046.Properties.Mask.BeepOnError = True
        Me.SpinEditA0046.Properties.Mask.EditMask = "##0"
        Me.SpinEditA0046.Properties.MaxLength = 3
        Me.SpinEditA0046.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditA0046.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditA0046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpinEditA0046.Size = New System.Drawing.Size(67, 24)
        Me.SpinEditA0046.TabIndex = 159
        Me.SpinEditA0046.Tag = "043410655"
        Me.SpinEditA0046.ToolTip = "Sets maximum, minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and channel turn o" &
    "n delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if the associated channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are set to use these control" &
    "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in control type."
        '
        'LabelControl121
        '
        Me.LabelControl121.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl121.Appearance.Options.UseFont = True

    End Sub
End Class
