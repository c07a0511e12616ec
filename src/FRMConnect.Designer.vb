Partial Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMConnect))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.PanelConnectA32 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.DatabaseVerifyA = New DevExpress.XtraEditors.SimpleButton()
        Me.StatusUpdateA = New DevExpress.XtraEditors.SpinEdit()
        Me.DatabaseCompactA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckOnErrorA = New DevExpress.XtraEditors.CheckEdit()
        Me.ColorUpdateEditA = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TempScanDatabaseA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanIDA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanNameA = New DevExpress.XtraEditors.TextEdit()
        Me.AddTempScanA = New DevExpress.XtraEditors.SimpleButton()
        Me.DeletTempScanA = New DevExpress.XtraEditors.SimpleButton()
        Me.GridConnectA = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LineShapeA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanIDSentA = New DevExpress.XtraEditors.TextEdit()
        Me.CheckAutoConnectA = New DevExpress.XtraEditors.CheckEdit()
        Me.DisConnectTempScanA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanResetsA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanVersionA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ConnectStatusA = New DevExpress.XtraEditors.LabelControl()
        Me.TextTempScanTimeDateA = New DevExpress.XtraEditors.TextEdit()
        Me.ConnectTempScanA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl80 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl221 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo6A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl205 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo2A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl196 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl126 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo5A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialPortCombo4A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialPortCombo3A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialScanA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl125 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo1A = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PanelConnectP32 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo6P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo2P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo5P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialPortCombo4P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialPortCombo3P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SerialScanP = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPortCombo1P = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TimerConnectTimeOutA = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStartA = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelConnectA32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelConnectA32.SuspendLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.StatusUpdateA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckOnErrorA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorUpdateEditA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TempScanDatabaseA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanIDA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanNameA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConnectA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineShapeA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanIDSentA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckAutoConnectA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanResetsA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanVersionA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTempScanTimeDateA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl80.SuspendLayout()
        CType(Me.SerialPortCombo6A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo2A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo5A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo4A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo3A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo1A.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelConnectP32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelConnectP32.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SerialPortCombo6P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo2P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo5P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo4P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo3P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialPortCombo1P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelConnectA32
        '
        Me.PanelConnectA32.Controls.Add(Me.GroupControl6)
        Me.PanelConnectA32.Controls.Add(Me.GroupControl5)
        Me.PanelConnectA32.Controls.Add(Me.GroupControl2)
        Me.PanelConnectA32.Controls.Add(Me.GroupControl3)
        Me.PanelConnectA32.Controls.Add(Me.LabelControl3)
        Me.PanelConnectA32.Controls.Add(Me.PictureEdit2)
        Me.PanelConnectA32.Controls.Add(Me.PictureEdit1)
        Me.PanelConnectA32.Controls.Add(Me.GroupControl80)
        Me.PanelConnectA32.Controls.Add(Me.LabelControl2)
        Me.PanelConnectA32.Location = New System.Drawing.Point(0, 0)
        Me.PanelConnectA32.Name = "PanelConnectA32"
        Me.PanelConnectA32.Size = New System.Drawing.Size(1360, 560)
        Me.PanelConnectA32.TabIndex = 0
        '
        'TextEdit7
        '
        Me.TextEdit7.Location = New System.Drawing.Point(976, 616)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(272, 20)
        Me.TextEdit7.TabIndex = 146
        Me.TextEdit7.Visible = False
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl6.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl6.Controls.Add(Me.LabelControl27)
        Me.GroupControl6.Controls.Add(Me.TextEdit6)
        Me.GroupControl6.Controls.Add(Me.SimpleButton7)
        Me.GroupControl6.Controls.Add(Me.SimpleButton6)
        Me.GroupControl6.Controls.Add(Me.LabelControl26)
        Me.GroupControl6.Controls.Add(Me.TextEdit5)
        Me.GroupControl6.Controls.Add(Me.LabelControl25)
        Me.GroupControl6.Controls.Add(Me.LabelControl24)
        Me.GroupControl6.Controls.Add(Me.TextEdit4)
        Me.GroupControl6.Controls.Add(Me.TextEdit3)
        Me.GroupControl6.Controls.Add(Me.LabelControl23)
        Me.GroupControl6.Controls.Add(Me.LabelControl22)
        Me.GroupControl6.Controls.Add(Me.TextEdit2)
        Me.GroupControl6.Controls.Add(Me.TextEdit1)
        Me.GroupControl6.Location = New System.Drawing.Point(1056, 312)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(288, 232)
        Me.GroupControl6.TabIndex = 144
        Me.GroupControl6.Text = "Registration Evaluation Mode"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl27.LineVisible = True
        Me.LabelControl27.Location = New System.Drawing.Point(32, 154)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl27.TabIndex = 150
        Me.LabelControl27.Text = "Removal Code."
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(128, 152)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(152, 20)
        Me.TextEdit6.TabIndex = 149
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Location = New System.Drawing.Point(128, 192)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(152, 24)
        Me.SimpleButton7.TabIndex = 148
        Me.SimpleButton7.Text = "Activate"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Location = New System.Drawing.Point(24, 192)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(88, 24)
        Me.SimpleButton6.TabIndex = 147
        Me.SimpleButton6.Text = "Email Codes"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl26.LineVisible = True
        Me.LabelControl26.Location = New System.Drawing.Point(104, 96)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl26.TabIndex = 146
        Me.LabelControl26.Text = "Activation Code."
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(8, 120)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(272, 20)
        Me.TextEdit5.TabIndex = 145
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl25.LineVisible = True
        Me.LabelControl25.Location = New System.Drawing.Point(176, 154)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl25.TabIndex = 144
        Me.LabelControl25.Text = "Uses Left"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl24.LineVisible = True
        Me.LabelControl24.Location = New System.Drawing.Point(32, 154)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl24.TabIndex = 143
        Me.LabelControl24.Text = "Days to Run"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(240, 152)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Properties.UseReadOnlyAppearance = False
        Me.TextEdit4.Size = New System.Drawing.Size(40, 20)
        Me.TextEdit4.TabIndex = 142
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(112, 152)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Properties.UseReadOnlyAppearance = False
        Me.TextEdit3.Size = New System.Drawing.Size(40, 20)
        Me.TextEdit3.TabIndex = 141
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl23.LineVisible = True
        Me.LabelControl23.Location = New System.Drawing.Point(16, 66)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl23.TabIndex = 140
        Me.LabelControl23.Text = "MID Code"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl22.LineVisible = True
        Me.LabelControl22.Location = New System.Drawing.Point(80, 34)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl22.TabIndex = 139
        Me.LabelControl22.Text = "Site Code."
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(80, 64)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Properties.UseReadOnlyAppearance = False
        Me.TextEdit2.Size = New System.Drawing.Size(200, 20)
        Me.TextEdit2.TabIndex = 1
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(152, 32)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Properties.UseReadOnlyAppearance = False
        Me.TextEdit1.Size = New System.Drawing.Size(128, 20)
        Me.TextEdit1.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl5.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl5.Controls.Add(Me.DatabaseVerifyA)
        Me.GroupControl5.Controls.Add(Me.StatusUpdateA)
        Me.GroupControl5.Controls.Add(Me.DatabaseCompactA)
        Me.GroupControl5.Controls.Add(Me.LabelControl21)
        Me.GroupControl5.Controls.Add(Me.CheckOnErrorA)
        Me.GroupControl5.Controls.Add(Me.ColorUpdateEditA)
        Me.GroupControl5.Controls.Add(Me.LabelControl20)
        Me.GroupControl5.Location = New System.Drawing.Point(1056, 48)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(288, 248)
        Me.GroupControl5.TabIndex = 143
        Me.GroupControl5.Text = "Various Database Utillities and Setpoints"
        '
        'DatabaseVerifyA
        '
        Me.DatabaseVerifyA.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DatabaseVerifyA.Appearance.Options.UseFont = True
        Me.DatabaseVerifyA.ImageOptions.Image = CType(resources.GetObject("DatabaseVerifyA.ImageOptions.Image"), System.Drawing.Image)
        Me.DatabaseVerifyA.Location = New System.Drawing.Point(24, 64)
        Me.DatabaseVerifyA.Name = "DatabaseVerifyA"
        Me.DatabaseVerifyA.Size = New System.Drawing.Size(240, 24)
        Me.DatabaseVerifyA.TabIndex = 129
        Me.DatabaseVerifyA.Text = "Verify the database."
        Me.DatabaseVerifyA.ToolTip = "Left click to verify the selaected database.."
        Me.DatabaseVerifyA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DatabaseVerifyA.ToolTipTitle = "Verify"
        '
        'StatusUpdateA
        '
        Me.StatusUpdateA.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.StatusUpdateA.Location = New System.Drawing.Point(200, 104)
        Me.StatusUpdateA.Name = "StatusUpdateA"
        Me.StatusUpdateA.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusUpdateA.Properties.Appearance.Options.UseFont = True
        Me.StatusUpdateA.Properties.Appearance.Options.UseTextOptions = True
        Me.StatusUpdateA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StatusUpdateA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StatusUpdateA.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.StatusUpdateA.Properties.IsFloatValue = False
        Me.StatusUpdateA.Properties.Mask.EditMask = "N00"
        Me.StatusUpdateA.Properties.MaxValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.StatusUpdateA.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.StatusUpdateA.Size = New System.Drawing.Size(64, 22)
        ToolTipTitleItem1.Appearance.Image = My.Resources.Resources.organization
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = My.Resources.Resources.organization
        ToolTipTitleItem1.Text = "Status Update in Seconds"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Trending Displays"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.StatusUpdateA.SuperTip = SuperToolTip1
        Me.StatusUpdateA.TabIndex = 142
        '
        'DatabaseCompactA
        '
        Me.DatabaseCompactA.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseCompactA.Appearance.Options.UseFont = True
        Me.DatabaseCompactA.ImageOptions.Image = CType(resources.GetObject("DatabaseCompactA.ImageOptions.Image"), System.Drawing.Image)
        Me.DatabaseCompactA.Location = New System.Drawing.Point(24, 32)
        Me.DatabaseCompactA.Name = "DatabaseCompactA"
        Me.DatabaseCompactA.Size = New System.Drawing.Size(240, 24)
        Me.DatabaseCompactA.TabIndex = 128
        Me.DatabaseCompactA.Text = "Compact the database."
        Me.DatabaseCompactA.ToolTip = "Left click to compact the selaected database.."
        Me.DatabaseCompactA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DatabaseCompactA.ToolTipTitle = "Compact."
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl21.LineVisible = True
        Me.LabelControl21.Location = New System.Drawing.Point(24, 107)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(159, 16)
        Me.LabelControl21.TabIndex = 141
        Me.LabelControl21.Text = "Time to Update status Sec."
        '
        'CheckOnErrorA
        '
        Me.CheckOnErrorA.Location = New System.Drawing.Point(24, 136)
        Me.CheckOnErrorA.Name = "CheckOnErrorA"
        Me.CheckOnErrorA.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckOnErrorA.Properties.Appearance.Options.UseFont = True
        Me.CheckOnErrorA.Properties.Caption = "Disconnect TempScan on error."
        Me.CheckOnErrorA.Size = New System.Drawing.Size(232, 19)
        Me.CheckOnErrorA.TabIndex = 140
        Me.CheckOnErrorA.ToolTip = "If a set point or other error occures when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "communicating" & _
    " with the TempScan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disconnect from the connection "
        Me.CheckOnErrorA.ToolTipTitle = "TempScan Disconnect."
        '
        'ColorUpdateEditA
        '
        Me.ColorUpdateEditA.EditValue = System.Drawing.Color.Empty
        Me.ColorUpdateEditA.Location = New System.Drawing.Point(168, 168)
        Me.ColorUpdateEditA.Name = "ColorUpdateEditA"
        Me.ColorUpdateEditA.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorUpdateEditA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorUpdateEditA.Size = New System.Drawing.Size(112, 20)
        Me.ColorUpdateEditA.TabIndex = 139
        Me.ColorUpdateEditA.ToolTip = "Set the colour to use to display in a set point control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when updating from the computer" & _
    " to the TempScan."
        Me.ColorUpdateEditA.ToolTipTitle = "Colour for Updating."
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl20.LineVisible = True
        Me.LabelControl20.Location = New System.Drawing.Point(16, 170)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(142, 16)
        Me.LabelControl20.TabIndex = 138
        Me.LabelControl20.Text = "Set point Update Colour."
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.a32
        Me.GroupControl2.Controls.Add(Me.TempScanDatabaseA)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.TextTempScanIDA)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.TextTempScanNameA)
        Me.GroupControl2.Controls.Add(Me.AddTempScanA)
        Me.GroupControl2.Controls.Add(Me.DeletTempScanA)
        Me.GroupControl2.Controls.Add(Me.GridConnectA)
        Me.GroupControl2.Location = New System.Drawing.Point(440, 48)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(328, 496)
        Me.GroupControl2.TabIndex = 133
        Me.GroupControl2.Text = "TempScans"
        '
        'TempScanDatabaseA
        '
        Me.TempScanDatabaseA.EditValue = "????"
        Me.TempScanDatabaseA.Location = New System.Drawing.Point(216, 296)
        Me.TempScanDatabaseA.Name = "TempScanDatabaseA"
        Me.TempScanDatabaseA.Properties.Appearance.Options.UseTextOptions = True
        Me.TempScanDatabaseA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TempScanDatabaseA.Properties.ReadOnly = True
        Me.TempScanDatabaseA.Properties.UseReadOnlyAppearance = False
        Me.TempScanDatabaseA.Size = New System.Drawing.Size(96, 20)
        Me.TempScanDatabaseA.TabIndex = 133
        Me.TempScanDatabaseA.ToolTip = "Displays the currently selected TempScans" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "database that is being used."
        Me.TempScanDatabaseA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TempScanDatabaseA.ToolTipTitle = "TempScan."
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl19.LineVisible = True
        Me.LabelControl19.Location = New System.Drawing.Point(32, 376)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(262, 16)
        Me.LabelControl19.TabIndex = 127
        Me.LabelControl19.Text = "To add a new TempScan Fill in the Following."
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl18.LineVisible = True
        Me.LabelControl18.Location = New System.Drawing.Point(16, 298)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(183, 16)
        Me.LabelControl18.TabIndex = 126
        Me.LabelControl18.Text = "Selected TempScans Database"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(104, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl4.TabIndex = 124
        Me.LabelControl4.Text = "Select the TempScan."
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.LineVisible = True
        Me.LabelControl14.Location = New System.Drawing.Point(32, 400)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(126, 15)
        Me.LabelControl14.TabIndex = 122
        Me.LabelControl14.Text = "New TempScan name."
        '
        'TextTempScanIDA
        '
        Me.TextTempScanIDA.Location = New System.Drawing.Point(224, 416)
        Me.TextTempScanIDA.Name = "TextTempScanIDA"
        Me.TextTempScanIDA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanIDA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanIDA.Properties.Mask.BeepOnError = True
        Me.TextTempScanIDA.Properties.Mask.EditMask = "####"
        Me.TextTempScanIDA.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextTempScanIDA.Properties.MaxLength = 4
        Me.TextTempScanIDA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanIDA.Size = New System.Drawing.Size(88, 20)
        Me.TextTempScanIDA.TabIndex = 121
        Me.TextTempScanIDA.ToolTip = "Type the new TempScan's ID number here."
        Me.TextTempScanIDA.ToolTipTitle = "ID Number."
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.LineVisible = True
        Me.LabelControl13.Location = New System.Drawing.Point(232, 400)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl13.TabIndex = 120
        Me.LabelControl13.Text = "ID number."
        '
        'TextTempScanNameA
        '
        Me.TextTempScanNameA.Location = New System.Drawing.Point(16, 416)
        Me.TextTempScanNameA.Name = "TextTempScanNameA"
        Me.TextTempScanNameA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanNameA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanNameA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanNameA.Size = New System.Drawing.Size(160, 20)
        Me.TextTempScanNameA.TabIndex = 119
        Me.TextTempScanNameA.ToolTip = "Type the new TempScan's name here."
        Me.TextTempScanNameA.ToolTipTitle = "Name."
        '
        'AddTempScanA
        '
        Me.AddTempScanA.ImageOptions.Image = My.Resources.Resources.a32
        Me.AddTempScanA.Location = New System.Drawing.Point(16, 448)
        Me.AddTempScanA.Name = "AddTempScanA"
        Me.AddTempScanA.Size = New System.Drawing.Size(296, 32)
        Me.AddTempScanA.TabIndex = 118
        Me.AddTempScanA.Text = "Add the new TempScan"
        Me.AddTempScanA.ToolTip = "Left click to add the new A type TempScan name and ID number typed into the above" & _
    " boxes."
        Me.AddTempScanA.ToolTipTitle = "New TempScan"
        '
        'DeletTempScanA
        '
        Me.DeletTempScanA.ImageOptions.Image = My.Resources.Resources.a32
        Me.DeletTempScanA.Location = New System.Drawing.Point(16, 336)
        Me.DeletTempScanA.Name = "DeletTempScanA"
        Me.DeletTempScanA.Size = New System.Drawing.Size(296, 32)
        Me.DeletTempScanA.TabIndex = 117
        Me.DeletTempScanA.Text = "Delete the selected TempScan"
        Me.DeletTempScanA.ToolTip = "Left click to delete the currently selected  A system TempScan."
        Me.DeletTempScanA.ToolTipTitle = "Delete TempScan"
        '
        'GridConnectA
        '
        Me.GridConnectA.DataMember = "movingmessage"
        Me.GridConnectA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridLevelNode1.RelationName = "Level1"
        Me.GridConnectA.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridConnectA.Location = New System.Drawing.Point(16, 72)
        Me.GridConnectA.MainView = Me.GridView1
        Me.GridConnectA.Name = "GridConnectA"
        Me.GridConnectA.Size = New System.Drawing.Size(296, 208)
        Me.GridConnectA.TabIndex = 115
        Me.GridConnectA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView1.GridControl = Me.GridConnectA
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = "Click here to add a TempScan"
        Me.GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsEditForm.EditFormColumnCount = 2
        Me.GridView1.OptionsEditForm.ShowUpdateCancelPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsLayout.Columns.AddNewColumns = False
        Me.GridView1.OptionsLayout.Columns.RemoveOldColumns = False
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.link_network_red_green
        Me.GroupControl3.Controls.Add(Me.PictureBox2)
        Me.GroupControl3.Controls.Add(Me.PictureBox1)
        Me.GroupControl3.Controls.Add(Me.LineShapeA)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.TextTempScanIDSentA)
        Me.GroupControl3.Controls.Add(Me.CheckAutoConnectA)
        Me.GroupControl3.Controls.Add(Me.DisConnectTempScanA)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.TextTempScanResetsA)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.TextTempScanVersionA)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Controls.Add(Me.ConnectStatusA)
        Me.GroupControl3.Controls.Add(Me.TextTempScanTimeDateA)
        Me.GroupControl3.Controls.Add(Me.ConnectTempScanA)
        Me.GroupControl3.Location = New System.Drawing.Point(784, 48)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(256, 496)
        Me.GroupControl3.TabIndex = 116
        Me.GroupControl3.Text = "Connect"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.computer
        Me.PictureBox2.Location = New System.Drawing.Point(194, 168)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 130
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.a32
        Me.PictureBox1.Location = New System.Drawing.Point(26, 168)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'LineShapeA
        '
        Me.LineShapeA.Location = New System.Drawing.Point(56, 184)
        Me.LineShapeA.Name = "LineShapeA"
        Me.LineShapeA.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.LineShapeA.Properties.Appearance.Options.UseBackColor = True
        Me.LineShapeA.Properties.AutoHeight = False
        Me.LineShapeA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LineShapeA.Size = New System.Drawing.Size(144, 4)
        Me.LineShapeA.TabIndex = 134
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl17.LineVisible = True
        Me.LabelControl17.Location = New System.Drawing.Point(82, 208)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl17.TabIndex = 133
        Me.LabelControl17.Text = "The TempScan ID"
        Me.LabelControl17.ToolTip = "Indicates wether the software is connected to the selected TempSan or not."
        Me.LabelControl17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.LabelControl17.ToolTipTitle = "Connection Status"
        '
        'TextTempScanIDSentA
        '
        Me.TextTempScanIDSentA.EditValue = "????"
        Me.TextTempScanIDSentA.Location = New System.Drawing.Point(24, 230)
        Me.TextTempScanIDSentA.Name = "TextTempScanIDSentA"
        Me.TextTempScanIDSentA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanIDSentA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanIDSentA.Properties.ReadOnly = True
        Me.TextTempScanIDSentA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanIDSentA.Size = New System.Drawing.Size(208, 20)
        Me.TextTempScanIDSentA.TabIndex = 132
        Me.TextTempScanIDSentA.ToolTip = "Indicates wether the software is connected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the selected TempSan or not." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The TempScan connected ID will be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "displayed here."
        Me.TextTempScanIDSentA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextTempScanIDSentA.ToolTipTitle = "Connection Status."
        '
        'CheckAutoConnectA
        '
        Me.CheckAutoConnectA.Location = New System.Drawing.Point(24, 104)
        Me.CheckAutoConnectA.Name = "CheckAutoConnectA"
        Me.CheckAutoConnectA.Properties.Caption = "Automaticy Connect When Opened."
        Me.CheckAutoConnectA.Size = New System.Drawing.Size(208, 19)
        Me.CheckAutoConnectA.TabIndex = 128
        Me.CheckAutoConnectA.ToolTip = "Tick if the selected TempScan is to be connected when the software is loaded."
        Me.CheckAutoConnectA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckAutoConnectA.ToolTipTitle = "Auto Connect."
        '
        'DisConnectTempScanA
        '
        Me.DisConnectTempScanA.ImageOptions.Image = My.Resources.Resources.computer_network_red
        Me.DisConnectTempScanA.Location = New System.Drawing.Point(24, 440)
        Me.DisConnectTempScanA.Name = "DisConnectTempScanA"
        Me.DisConnectTempScanA.Size = New System.Drawing.Size(208, 40)
        Me.DisConnectTempScanA.TabIndex = 127
        Me.DisConnectTempScanA.Text = "Disconnect from the TempScan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Turn the Port OFF )."
        Me.DisConnectTempScanA.ToolTip = "Left click to Disconnect from the TempScan."
        Me.DisConnectTempScanA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DisConnectTempScanA.ToolTipTitle = "Disconnect"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.LineVisible = True
        Me.LabelControl16.Location = New System.Drawing.Point(58, 376)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(145, 16)
        Me.LabelControl16.TabIndex = 126
        Me.LabelControl16.Text = "No. of TempScan Resets"
        Me.LabelControl16.ToolTip = "Indicates the number of restets the TempSan has had."
        Me.LabelControl16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.LabelControl16.ToolTipTitle = "TempScan Resets"
        '
        'TextTempScanResetsA
        '
        Me.TextTempScanResetsA.EditValue = "????"
        Me.TextTempScanResetsA.Location = New System.Drawing.Point(24, 400)
        Me.TextTempScanResetsA.Name = "TextTempScanResetsA"
        Me.TextTempScanResetsA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanResetsA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanResetsA.Properties.ReadOnly = True
        Me.TextTempScanResetsA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanResetsA.Size = New System.Drawing.Size(208, 20)
        Me.TextTempScanResetsA.TabIndex = 125
        Me.TextTempScanResetsA.ToolTip = "Indicates the number of restets the TempSan has had."
        Me.TextTempScanResetsA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextTempScanResetsA.ToolTipTitle = "TempScan Resets."
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl15.LineVisible = True
        Me.LabelControl15.Location = New System.Drawing.Point(82, 320)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl15.TabIndex = 124
        Me.LabelControl15.Text = "TempScan Version"
        Me.LabelControl15.ToolTip = "Indicates TempSan version number."
        Me.LabelControl15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.LabelControl15.ToolTipTitle = "TempScan Version"
        '
        'TextTempScanVersionA
        '
        Me.TextTempScanVersionA.EditValue = "????"
        Me.TextTempScanVersionA.Location = New System.Drawing.Point(24, 344)
        Me.TextTempScanVersionA.Name = "TextTempScanVersionA"
        Me.TextTempScanVersionA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanVersionA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanVersionA.Properties.ReadOnly = True
        Me.TextTempScanVersionA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanVersionA.Size = New System.Drawing.Size(208, 20)
        Me.TextTempScanVersionA.TabIndex = 123
        Me.TextTempScanVersionA.ToolTip = "Indicates TempSan version number."
        Me.TextTempScanVersionA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextTempScanVersionA.ToolTipTitle = "TempScan Version."
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.LineVisible = True
        Me.LabelControl12.Location = New System.Drawing.Point(26, 264)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(204, 16)
        Me.LabelControl12.TabIndex = 122
        Me.LabelControl12.Text = "Connected TempScan Time && Date"
        Me.LabelControl12.ToolTip = "Indicates wether the software is connected to the selected TempSan or not."
        Me.LabelControl12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.LabelControl12.ToolTipTitle = "Connection Status"
        '
        'ConnectStatusA
        '
        Me.ConnectStatusA.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectStatusA.Appearance.Options.UseFont = True
        Me.ConnectStatusA.Appearance.Options.UseTextOptions = True
        Me.ConnectStatusA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ConnectStatusA.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ConnectStatusA.LineVisible = True
        Me.ConnectStatusA.Location = New System.Drawing.Point(74, 136)
        Me.ConnectStatusA.Name = "ConnectStatusA"
        Me.ConnectStatusA.Size = New System.Drawing.Size(115, 19)
        Me.ConnectStatusA.TabIndex = 121
        Me.ConnectStatusA.Text = "Not Connected"
        Me.ConnectStatusA.ToolTip = "Indicates wether the software is connected to the selected TempSan or not."
        Me.ConnectStatusA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ConnectStatusA.ToolTipTitle = "Connection Status"
        '
        'TextTempScanTimeDateA
        '
        Me.TextTempScanTimeDateA.EditValue = "????"
        Me.TextTempScanTimeDateA.Location = New System.Drawing.Point(24, 288)
        Me.TextTempScanTimeDateA.Name = "TextTempScanTimeDateA"
        Me.TextTempScanTimeDateA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTempScanTimeDateA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextTempScanTimeDateA.Properties.ReadOnly = True
        Me.TextTempScanTimeDateA.Properties.UseReadOnlyAppearance = False
        Me.TextTempScanTimeDateA.Size = New System.Drawing.Size(208, 20)
        Me.TextTempScanTimeDateA.TabIndex = 120
        Me.TextTempScanTimeDateA.ToolTip = "Indicates wether the software is connected to the selected TempSan or not."
        Me.TextTempScanTimeDateA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextTempScanTimeDateA.ToolTipTitle = "Connection Status."
        '
        'ConnectTempScanA
        '
        Me.ConnectTempScanA.ImageOptions.Image = My.Resources.Resources.computer_network_red
        Me.ConnectTempScanA.Location = New System.Drawing.Point(24, 56)
        Me.ConnectTempScanA.Name = "ConnectTempScanA"
        Me.ConnectTempScanA.Size = New System.Drawing.Size(208, 40)
        Me.ConnectTempScanA.TabIndex = 119
        Me.ConnectTempScanA.Text = "Connect to the TempScan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Turn the Port ON )."
        Me.ConnectTempScanA.ToolTip = "Left click to Connect to the TempScan."
        Me.ConnectTempScanA.ToolTipTitle = "Connect"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(32, 352)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(165, 176)
        Me.LabelControl3.TabIndex = 97
        Me.LabelControl3.Text = "TempScan Control Software." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Th" & _
    "is software can be used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wit" & _
    "h the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan Model A-32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an" & _
    "d the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan Model P-32"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureEdit2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit2.EditValue = My.Resources.Resources.Logo4
        Me.PictureEdit2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureEdit2.Location = New System.Drawing.Point(24, 264)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit2.Properties.AllowScrollOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit2.Properties.AllowZoomOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit2.Size = New System.Drawing.Size(176, 88)
        Me.PictureEdit2.TabIndex = 96
        '
        'PictureEdit1
        '
        Me.PictureEdit1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.EditValue = My.Resources.Resources.A32Fronsmallt
        Me.PictureEdit1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureEdit1.Location = New System.Drawing.Point(24, 48)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.AllowScrollOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.AllowZoomOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(400, 200)
        Me.PictureEdit1.TabIndex = 66
        '
        'GroupControl80
        '
        Me.GroupControl80.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl80.Appearance.Options.UseFont = True
        Me.GroupControl80.Appearance.Options.UseTextOptions = True
        Me.GroupControl80.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl80.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl80.AppearanceCaption.Options.UseFont = True
        Me.GroupControl80.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl80.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl80.Controls.Add(Me.LabelControl221)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo6A)
        Me.GroupControl80.Controls.Add(Me.LabelControl205)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo2A)
        Me.GroupControl80.Controls.Add(Me.LabelControl196)
        Me.GroupControl80.Controls.Add(Me.LabelControl126)
        Me.GroupControl80.Controls.Add(Me.LabelControl107)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo5A)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo4A)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo3A)
        Me.GroupControl80.Controls.Add(Me.SerialScanA)
        Me.GroupControl80.Controls.Add(Me.LabelControl125)
        Me.GroupControl80.Controls.Add(Me.SerialPortCombo1A)
        Me.GroupControl80.Location = New System.Drawing.Point(216, 272)
        Me.GroupControl80.Name = "GroupControl80"
        Me.GroupControl80.Size = New System.Drawing.Size(208, 272)
        Me.GroupControl80.TabIndex = 64
        Me.GroupControl80.Text = "Serial Port Settings"
        '
        'LabelControl221
        '
        Me.LabelControl221.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl221.Appearance.Options.UseFont = True
        Me.LabelControl221.Location = New System.Drawing.Point(18, 201)
        Me.LabelControl221.Name = "LabelControl221"
        Me.LabelControl221.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl221.TabIndex = 75
        Me.LabelControl221.Text = "Flow Control"
        '
        'SerialPortCombo6A
        '
        Me.SerialPortCombo6A.Location = New System.Drawing.Point(104, 200)
        Me.SerialPortCombo6A.Name = "SerialPortCombo6A"
        Me.SerialPortCombo6A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo6A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo6A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo6A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo6A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo6A.Properties.Items.AddRange(New Object() {"None", "Xon / Xoff", "RTS", "Xon / RTS"})
        Me.SerialPortCombo6A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo6A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo6A.TabIndex = 74
        Me.SerialPortCombo6A.ToolTip = "Select the required flow control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be set to None."
        Me.SerialPortCombo6A.ToolTipTitle = "Flow Control."
        '
        'LabelControl205
        '
        Me.LabelControl205.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.Appearance.Options.UseFont = True
        Me.LabelControl205.Location = New System.Drawing.Point(29, 74)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl205.TabIndex = 73
        Me.LabelControl205.Text = "Baud Rate"
        '
        'SerialPortCombo2A
        '
        Me.SerialPortCombo2A.Location = New System.Drawing.Point(104, 71)
        Me.SerialPortCombo2A.Name = "SerialPortCombo2A"
        Me.SerialPortCombo2A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo2A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo2A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo2A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo2A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo2A.Properties.Items.AddRange(New Object() {"110", "300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "56000", "57600", "115200", "128000", "256000"})
        Me.SerialPortCombo2A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo2A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo2A.TabIndex = 72
        Me.SerialPortCombo2A.ToolTip = "Select the required baud rate to use."
        Me.SerialPortCombo2A.ToolTipTitle = "Baud Rate."
        '
        'LabelControl196
        '
        Me.LabelControl196.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl196.Appearance.Options.UseFont = True
        Me.LabelControl196.Location = New System.Drawing.Point(36, 106)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl196.TabIndex = 71
        Me.LabelControl196.Text = "Data Bits"
        '
        'LabelControl126
        '
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Location = New System.Drawing.Point(56, 170)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl126.TabIndex = 70
        Me.LabelControl126.Text = "Parity"
        '
        'LabelControl107
        '
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.Options.UseFont = True
        Me.LabelControl107.Location = New System.Drawing.Point(36, 138)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl107.TabIndex = 69
        Me.LabelControl107.Text = "Stop Bits"
        '
        'SerialPortCombo5A
        '
        Me.SerialPortCombo5A.Location = New System.Drawing.Point(104, 168)
        Me.SerialPortCombo5A.Name = "SerialPortCombo5A"
        Me.SerialPortCombo5A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo5A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo5A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo5A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo5A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo5A.Properties.Items.AddRange(New Object() {"Even", "Mark", "None", "Odd", "Space"})
        Me.SerialPortCombo5A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo5A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo5A.TabIndex = 68
        Me.SerialPortCombo5A.ToolTip = "Select the required parity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be set to None."
        Me.SerialPortCombo5A.ToolTipTitle = "Parity"
        '
        'SerialPortCombo4A
        '
        Me.SerialPortCombo4A.Location = New System.Drawing.Point(104, 136)
        Me.SerialPortCombo4A.Name = "SerialPortCombo4A"
        Me.SerialPortCombo4A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo4A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo4A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo4A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo4A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo4A.Properties.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.SerialPortCombo4A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo4A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo4A.TabIndex = 67
        Me.SerialPortCombo4A.ToolTip = "Select the required number of stop bits." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be set to 1."
        Me.SerialPortCombo4A.ToolTipTitle = "Stop Bits."
        '
        'SerialPortCombo3A
        '
        Me.SerialPortCombo3A.Location = New System.Drawing.Point(104, 104)
        Me.SerialPortCombo3A.Name = "SerialPortCombo3A"
        Me.SerialPortCombo3A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo3A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo3A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo3A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo3A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo3A.Properties.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.SerialPortCombo3A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo3A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo3A.TabIndex = 66
        Me.SerialPortCombo3A.ToolTip = "Select the required number of data bits." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be set to 8."
        Me.SerialPortCombo3A.ToolTipTitle = "Data Bits."
        '
        'SerialScanA
        '
        Me.SerialScanA.Location = New System.Drawing.Point(16, 232)
        Me.SerialScanA.Name = "SerialScanA"
        Me.SerialScanA.Size = New System.Drawing.Size(176, 24)
        Me.SerialScanA.TabIndex = 65
        Me.SerialScanA.Text = "Re Scan Comm Ports"
        Me.SerialScanA.ToolTip = "Re Scan for serial communication ports."
        Me.SerialScanA.ToolTipTitle = "Get Ports"
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Location = New System.Drawing.Point(16, 42)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl125.TabIndex = 64
        Me.LabelControl125.Text = "Port Number"
        '
        'SerialPortCombo1A
        '
        Me.SerialPortCombo1A.Location = New System.Drawing.Point(104, 40)
        Me.SerialPortCombo1A.Name = "SerialPortCombo1A"
        Me.SerialPortCombo1A.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo1A.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo1A.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo1A.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo1A.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo1A.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo1A.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo1A.TabIndex = 63
        Me.SerialPortCombo1A.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo1A.ToolTipTitle = "Comm Ports"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(16, 16)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(230, 22)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "A-32 TempScan Connect"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(982, 576)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(72, 24)
        Me.SimpleButton5.TabIndex = 128
        Me.SimpleButton5.Text = "Remove Pow"
        Me.SimpleButton5.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(1066, 576)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(64, 24)
        Me.SimpleButton4.TabIndex = 127
        Me.SimpleButton4.Text = "Remove His"
        Me.SimpleButton4.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(1136, 576)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(64, 24)
        Me.SimpleButton3.TabIndex = 126
        Me.SimpleButton3.Text = "Copy Pow"
        Me.SimpleButton3.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(1206, 576)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(56, 24)
        Me.SimpleButton2.TabIndex = 125
        Me.SimpleButton2.Text = "Copy His"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(1268, 576)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(72, 24)
        Me.SimpleButton1.TabIndex = 123
        Me.SimpleButton1.Text = "Show Tables"
        Me.SimpleButton1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(152, 576)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(800, 168)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Visible = False
        '
        'PanelConnectP32
        '
        Me.PanelConnectP32.Controls.Add(Me.GroupControl1)
        Me.PanelConnectP32.Controls.Add(Me.LabelControl5)
        Me.PanelConnectP32.Controls.Add(Me.PictureEdit3)
        Me.PanelConnectP32.Controls.Add(Me.LabelControl1)
        Me.PanelConnectP32.Location = New System.Drawing.Point(1376, 8)
        Me.PanelConnectP32.Name = "PanelConnectP32"
        Me.PanelConnectP32.Size = New System.Drawing.Size(512, 560)
        Me.PanelConnectP32.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo6P)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo2P)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo5P)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo4P)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo3P)
        Me.GroupControl1.Controls.Add(Me.SerialScanP)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.SerialPortCombo1P)
        Me.GroupControl1.Location = New System.Drawing.Point(216, 272)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(208, 272)
        Me.GroupControl1.TabIndex = 116
        Me.GroupControl1.Text = "Serial Port Settings"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(18, 201)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl6.TabIndex = 75
        Me.LabelControl6.Text = "Flow Control"
        '
        'SerialPortCombo6P
        '
        Me.SerialPortCombo6P.Location = New System.Drawing.Point(104, 200)
        Me.SerialPortCombo6P.Name = "SerialPortCombo6P"
        Me.SerialPortCombo6P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo6P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo6P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo6P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo6P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo6P.Properties.Items.AddRange(New Object() {"None", "Xon / Xoff", "RTS", "Xon / RTS"})
        Me.SerialPortCombo6P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo6P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo6P.TabIndex = 74
        Me.SerialPortCombo6P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo6P.ToolTipTitle = "Comm Ports"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(29, 74)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 73
        Me.LabelControl7.Text = "Baud Rate"
        '
        'SerialPortCombo2P
        '
        Me.SerialPortCombo2P.Location = New System.Drawing.Point(104, 71)
        Me.SerialPortCombo2P.Name = "SerialPortCombo2P"
        Me.SerialPortCombo2P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo2P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo2P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo2P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo2P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo2P.Properties.Items.AddRange(New Object() {"110", "300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "56000", "57600", "115200", "128000", "256000"})
        Me.SerialPortCombo2P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo2P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo2P.TabIndex = 72
        Me.SerialPortCombo2P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo2P.ToolTipTitle = "Comm Ports"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(36, 106)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl8.TabIndex = 71
        Me.LabelControl8.Text = "Data Bits"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(56, 170)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl9.TabIndex = 70
        Me.LabelControl9.Text = "Parity"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(36, 138)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl10.TabIndex = 69
        Me.LabelControl10.Text = "Stop Bits"
        '
        'SerialPortCombo5P
        '
        Me.SerialPortCombo5P.Location = New System.Drawing.Point(104, 168)
        Me.SerialPortCombo5P.Name = "SerialPortCombo5P"
        Me.SerialPortCombo5P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo5P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo5P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo5P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo5P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo5P.Properties.Items.AddRange(New Object() {"Even", "Mark", "None", "Odd", "Space"})
        Me.SerialPortCombo5P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo5P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo5P.TabIndex = 68
        Me.SerialPortCombo5P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo5P.ToolTipTitle = "Comm Ports"
        '
        'SerialPortCombo4P
        '
        Me.SerialPortCombo4P.Location = New System.Drawing.Point(104, 136)
        Me.SerialPortCombo4P.Name = "SerialPortCombo4P"
        Me.SerialPortCombo4P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo4P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo4P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo4P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo4P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo4P.Properties.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.SerialPortCombo4P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo4P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo4P.TabIndex = 67
        Me.SerialPortCombo4P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo4P.ToolTipTitle = "Comm Ports"
        '
        'SerialPortCombo3P
        '
        Me.SerialPortCombo3P.Location = New System.Drawing.Point(104, 104)
        Me.SerialPortCombo3P.Name = "SerialPortCombo3P"
        Me.SerialPortCombo3P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo3P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo3P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo3P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo3P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo3P.Properties.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.SerialPortCombo3P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo3P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo3P.TabIndex = 66
        Me.SerialPortCombo3P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo3P.ToolTipTitle = "Comm Ports"
        '
        'SerialScanP
        '
        Me.SerialScanP.Location = New System.Drawing.Point(16, 232)
        Me.SerialScanP.Name = "SerialScanP"
        Me.SerialScanP.Size = New System.Drawing.Size(176, 24)
        Me.SerialScanP.TabIndex = 65
        Me.SerialScanP.Text = "Re Scan Comm Ports"
        Me.SerialScanP.ToolTip = "Re Scan for serial communication ports."
        Me.SerialScanP.ToolTipTitle = "Get Ports"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(16, 42)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl11.TabIndex = 64
        Me.LabelControl11.Text = "Port Number"
        '
        'SerialPortCombo1P
        '
        Me.SerialPortCombo1P.Location = New System.Drawing.Point(104, 40)
        Me.SerialPortCombo1P.Name = "SerialPortCombo1P"
        Me.SerialPortCombo1P.Properties.Appearance.Options.UseTextOptions = True
        Me.SerialPortCombo1P.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo1P.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.SerialPortCombo1P.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SerialPortCombo1P.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SerialPortCombo1P.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SerialPortCombo1P.Size = New System.Drawing.Size(80, 20)
        Me.SerialPortCombo1P.TabIndex = 63
        Me.SerialPortCombo1P.ToolTip = "Select the required RS232 serial port."
        Me.SerialPortCombo1P.ToolTipTitle = "Comm Ports"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.LineVisible = True
        Me.LabelControl5.Location = New System.Drawing.Point(32, 352)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(165, 176)
        Me.LabelControl5.TabIndex = 98
        Me.LabelControl5.Text = "TempScan Control Software." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Th" & _
    "is software can be used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wit" & _
    "h the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan Model A-" & _
    "32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an" & _
    "d the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan" & _
    " Model P-32"
        '
        'PictureEdit3
        '
        Me.PictureEdit3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureEdit3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit3.EditValue = My.Resources.Resources.Logo4
        Me.PictureEdit3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureEdit3.Location = New System.Drawing.Point(24, 264)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.AllowFocused = False
        Me.PictureEdit3.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit3.Properties.AllowScrollOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit3.Properties.AllowZoomOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ReadOnly = True
        Me.PictureEdit3.Properties.ShowMenu = False
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit3.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit3.Size = New System.Drawing.Size(176, 88)
        Me.PictureEdit3.TabIndex = 97
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(230, 22)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "P-32 TempScan Connect"
        '
        'TimerConnectTimeOutA
        '
        Me.TimerConnectTimeOutA.Interval = 3000
        '
        'TimerStartA
        '
        Me.TimerStartA.Interval = 2000
        '
        'FRMConnect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1920, 917)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextEdit7)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PanelConnectP32)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.PanelConnectA32)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FRMConnect"
        Me.Text = "Connection"
        CType(Me.PanelConnectA32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelConnectA32.ResumeLayout(False)
        Me.PanelConnectA32.PerformLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.StatusUpdateA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckOnErrorA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorUpdateEditA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TempScanDatabaseA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanIDA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanNameA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConnectA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineShapeA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanIDSentA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckAutoConnectA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanResetsA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanVersionA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextTempScanTimeDateA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl80.ResumeLayout(False)
        Me.GroupControl80.PerformLayout()
        CType(Me.SerialPortCombo6A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo2A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo5A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo4A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo3A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo1A.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelConnectP32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelConnectP32.ResumeLayout(False)
        Me.PanelConnectP32.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SerialPortCombo6P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo2P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo5P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo4P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo3P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialPortCombo1P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
