Partial Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AutoHeight = False
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Properties.UseReadOnlyAppearance = False
        Me.TextEdit5.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit5.TabIndex = 132
        Me.TextEdit5.ToolTip = "The temperature of this bank for commpreesor control if controlled on temperature."
        Me.TextEdit4.EditValue = "????"
        Me.TextEdit4.Location = New System.Drawing.Point(248, 432)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AutoHeight = False
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Properties.UseReadOnlyAppearance = False
        Me.TextEdit4.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit4.TabIndex = 131
        Me.TextEdit4.ToolTip = "The temperature of this bank for commpreesor control if controlled on temperature."
        Me.TextEdit3.EditValue = "????"
        Me.TextEdit3.Location = New System.Drawing.Point(200, 432)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AutoHeight = False
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Properties.UseReadOnlyAppearance = False
        Me.TextEdit3.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit3.TabIndex = 130
        Me.TextEdit3.ToolTip = "The temperature of this bank for commpreesor control if controlled on temperature."
        Me.TextEdit2.EditValue = "????"
        Me.TextEdit2.Location = New System.Drawing.Point(152, 432)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AutoHeight = False
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Properties.UseReadOnlyAppearance = False
        Me.TextEdit2.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit2.TabIndex = 129
        Me.TextEdit2.ToolTip = "The temperature of this bank for commpreesor control if controlled on temperature."
        Me.TextEdit1.EditValue = "????"
        Me.TextEdit1.Location = New System.Drawing.Point(104, 432)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AutoHeight = False
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Properties.UseReadOnlyAppearance = False
        Me.TextEdit1.Size = New System.Drawing.Size(48, 24)
        Me.TextEdit1.TabIndex = 128
        Me.TextEdit1.ToolTip = "The temperature of this bank for commpreesor control if controlled on temperature."
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl11.AppearanceHovered.Options.UseFont = True
        Me.LabelControl11.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl11.AppearancePressed.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(302, 408)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl11.TabIndex = 127
        Me.LabelControl11.Text = "Bnk 5"
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl10.AppearanceHovered.Options.UseFont = True
        Me.LabelControl10.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl10.AppearancePressed.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(254, 408)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl10.TabIndex = 126
        Me.LabelControl10.Text = "Bnk 4"
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl9.AppearanceHovered.Options.UseFont = True
        Me.LabelControl9.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl9.AppearancePressed.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(206, 408)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl9.TabIndex = 125
        Me.LabelControl9.Text = "Bnk 3"
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl8.AppearanceHovered.Options.UseFont = True
        Me.LabelControl8.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl8.AppearancePressed.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(158, 408)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl8.TabIndex = 124
        Me.LabelControl8.Text = "Bnk 2"
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl7.AppearanceHovered.Options.UseFont = True
        Me.LabelControl7.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl7.AppearancePressed.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(110, 408)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(37, 17)
        Me.LabelControl7.TabIndex = 123
        Me.LabelControl7.Text = "Bnk 1"
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl6.AppearanceHovered.Options.UseFont = True
        Me.LabelControl6.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl6.AppearancePressed.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(64, 532)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl6.TabIndex = 122
        Me.LabelControl6.Text = "Level"
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl5.AppearanceHovered.Options.UseFont = True
        Me.LabelControl5.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl5.AppearancePressed.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(60, 508)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 17)
        Me.LabelControl5.TabIndex = 121
        Me.LabelControl5.Text = "Liquid"
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl4.AppearanceHovered.Options.UseFont = True
        Me.LabelControl4.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl4.AppearancePressed.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(31, 484)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 17)
        Me.LabelControl4.TabIndex = 120
        Me.LabelControl4.Text = "Discharge"
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl3.AppearanceHovered.Options.UseFont = True
        Me.LabelControl3.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl3.AppearancePressed.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(49, 460)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 17)
        Me.LabelControl3.TabIndex = 119
        Me.LabelControl3.Text = "Suction"
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AppearanceHovered.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl2.AppearanceHovered.Options.UseFont = True
        Me.LabelControl2.AppearancePressed.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.LabelControl2.AppearancePressed.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 436)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl2.TabIndex = 118
        Me.LabelControl2.Text = "Temperature"
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SimpleButton1.AppearanceDisabled.Options.UseFont = True
        Me.SimpleButton1.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SimpleButton1.AppearanceHovered.Options.UseFont = True
        Me.SimpleButton1.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SimpleButton1.AppearancePressed.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(32, 376)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(304, 24)
        Me.SimpleButton1.TabIndex = 117
        Me.SimpleButton1.Text = "Clear all Selected Channels"
        Me.GridSelectRA.DataMember = "movingmessage"
        Me.GridSelectRA.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridSelectRA.Location = New System.Drawing.Point(32, 16)
        Me.GridSelectRA.MainView = Me.GridView1
        Me.GridSelectRA.Margin = New System.Windows.Forms.Padding(4)
        Me.GridSelectRA.Name = "GridSelectRA"
        Me.GridSelectRA.Size = New System.Drawing.Size(304, 344)
        Me.GridSelectRA.TabIndex = 116
        Me.GridSelectRA.UseEmbeddedNavigator = True
        Me.GridSelectRA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.GridControl = Me.GridSelectRA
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
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.Columns.AddNewColumns = False
        Me.GridView1.OptionsLayout.Columns.RemoveOldColumns = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowAutoFilterRowItem = False
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.PopupStatusRoom.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.PopupStatusRoom.Appearance.Options.UseBackColor = True
        Me.PopupStatusRoom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit104)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit103)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl205)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl204)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl203)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl202)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl201)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl200)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl155)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl153)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl152)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl027)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl026)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl025)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl024)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl023)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl022)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl021)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl1)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit015)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit014)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit013)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit012)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit010)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit009)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit008)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit007)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit006)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit003)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit002)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl020)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl019)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl018)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl017)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl016)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl015)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl014)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl013)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl012)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl007)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl006)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl005)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl003)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl002)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl154)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl001)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit001)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl010)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit011)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl011)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl156)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl004)
        Me.PopupStatusRoom.Controls.Add(Me.TextEdit004)
        Me.PopupStatusRoom.Controls.Add(Me.LabelControl009)
        Me.PopupStatusRoom.Location = New System.Drawing.Point(24, 592)
        Me.PopupStatusRoom.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PopupStatusRoom.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PopupStatusRoom.Name = "PopupStatusRoom"
        Me.PopupStatusRoom.Size = New System.Drawing.Size(344, 304)
        Me.PopupStatusRoom.TabIndex = 168
        Me.PopupStatusRoom.UseDisabledStatePainter = False
        Me.TextEdit104.Location = New System.Drawing.Point(0, 32)
        Me.TextEdit104.Name = "TextEdit104"
        Me.TextEdit104.Properties.Appearance.BackColor = System.Drawing.Color.DarkCyan
        Me.TextEdit104.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit104.Properties.AutoHeight = False
        Me.TextEdit104.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit104.Properties.ReadOnly = True
        Me.TextEdit104.Properties.UseReadOnlyAppearance = False
        Me.TextEdit104.Size = New System.Drawing.Size(344, 2)
        Me.TextEdit104.TabIndex = 59
        Me.TextEdit103.Location = New System.Drawing.Point(184, 32)
        Me.TextEdit103.Name = "TextEdit103"
        Me.TextEdit103.Properties.Appearance.BackColor = System.Drawing.Color.DarkCyan
        Me.TextEdit103.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit103.Properties.AutoHeight = False
        Me.TextEdit103.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit103.Properties.ReadOnly = True
        Me.TextEdit103.Properties.UseReadOnlyAppearance = False
        Me.TextEdit103.Size = New System.Drawing.Size(2, 272)
        Me.TextEdit103.TabIndex = 58
        Me.LabelControl205.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.Appearance.Options.UseFont = True
        Me.LabelControl205.Appearance.Options.UseTextOptions = True
        Me.LabelControl205.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl205.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl205.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl205.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl205.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.AppearanceHovered.Options.UseFont = True
        Me.LabelControl205.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl205.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl205.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.AppearancePressed.Options.UseFont = True
        Me.LabelControl205.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl205.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl205.LineVisible = True
        Me.LabelControl205.Location = New System.Drawing.Point(312, 120)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl205.TabIndex = 55
        Me.LabelControl205.Text = "YES"
        Me.LabelControl204.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.Appearance.Options.UseFont = True
        Me.LabelControl204.Appearance.Options.UseTextOptions = True
        Me.LabelControl204.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl204.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl204.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl204.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl204.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.AppearanceHovered.Options.UseFont = True
        Me.LabelControl204.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl204.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl204.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.AppearancePressed.Options.UseFont = True
        Me.LabelControl204.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl204.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl204.LineVisible = True
        Me.LabelControl204.Location = New System.Drawing.Point(312, 104)
        Me.LabelControl204.Name = "LabelControl204"
        Me.LabelControl204.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl204.TabIndex = 54
        Me.LabelControl204.Text = "NO"
        Me.LabelControl203.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.Appearance.Options.UseFont = True
        Me.LabelControl203.Appearance.Options.UseTextOptions = True
        Me.LabelControl203.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl203.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl203.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl203.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl203.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.AppearanceHovered.Options.UseFont = True
        Me.LabelControl203.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl203.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl203.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.AppearancePressed.Options.UseFont = True
        Me.LabelControl203.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl203.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl203.LineVisible = True
        Me.LabelControl203.Location = New System.Drawing.Point(312, 88)
        Me.LabelControl203.Name = "LabelControl203"
        Me.LabelControl203.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl203.TabIndex = 53
        Me.LabelControl203.Text = "NO"
        Me.LabelControl202.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.Appearance.Options.UseFont = True
        Me.LabelControl202.Appearance.Options.UseTextOptions = True
        Me.LabelControl202.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl202.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl202.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl202.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl202.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.AppearanceHovered.Options.UseFont = True
        Me.LabelControl202.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl202.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl202.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.AppearancePressed.Options.UseFont = True
        Me.LabelControl202.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl202.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl202.LineVisible = True
        Me.LabelControl202.Location = New System.Drawing.Point(288, 72)
        Me.LabelControl202.Name = "LabelControl202"
        Me.LabelControl202.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl202.TabIndex = 52
        Me.LabelControl202.Text = "Cooling"
        Me.LabelControl201.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.Appearance.Options.UseFont = True
        Me.LabelControl201.Appearance.Options.UseTextOptions = True
        Me.LabelControl201.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl201.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl201.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl201.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl201.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.AppearanceHovered.Options.UseFont = True
        Me.LabelControl201.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl201.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl201.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.AppearancePressed.Options.UseFont = True
        Me.LabelControl201.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl201.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl201.LineVisible = True
        Me.LabelControl201.Location = New System.Drawing.Point(272, 56)
        Me.LabelControl201.Name = "LabelControl201"
        Me.LabelControl201.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl201.TabIndex = 51
        Me.LabelControl201.Text = "Automatic"
        Me.LabelControl200.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.Appearance.Options.UseFont = True
        Me.LabelControl200.Appearance.Options.UseTextOptions = True
        Me.LabelControl200.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl200.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl200.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl200.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl200.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.AppearanceHovered.Options.UseFont = True
        Me.LabelControl200.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl200.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl200.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.AppearancePressed.Options.UseFont = True
        Me.LabelControl200.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl200.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl200.LineVisible = True
        Me.LabelControl200.Location = New System.Drawing.Point(312, 40)
        Me.LabelControl200.Name = "LabelControl200"
        Me.LabelControl200.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl200.TabIndex = 50
        Me.LabelControl200.Text = "ON"
        Me.LabelControl155.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.Appearance.Options.UseFont = True
        Me.LabelControl155.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.AppearanceDisabled.Options.UseFont = True
    End Sub
End Class
