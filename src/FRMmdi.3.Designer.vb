Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart3()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BarButtonItemA117Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA117Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA117Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA117Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA117Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA117Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA117Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA117Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA117Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA117Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA117Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA117Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA117Edit.AutoHeight = False
        Me.BarButtonItemA117Edit.Name = "BarButtonItemA117Edit"
        Me.BarButtonItemA117Edit.ReadOnly = True
        Me.BarButtonItemA117Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA118Edit
        '
        Me.BarButtonItemA118Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA118Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA118Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA118Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA118Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA118Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA118Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA118Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA118Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA118Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA118Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA118Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA118Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA118Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA118Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA118Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA118Edit.AutoHeight = False
        Me.BarButtonItemA118Edit.Name = "BarButtonItemA118Edit"
        Me.BarButtonItemA118Edit.ReadOnly = True
        Me.BarButtonItemA118Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA40Edit
        '
        Me.BarButtonItemA40Edit.AutoHeight = False
        Me.BarButtonItemA40Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA40Edit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TimeandDate", "Date and Time", 120, DevExpress.Utils.FormatType.DateTime, "g", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[False]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Xposition", "X Position", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.BarButtonItemA40Edit.Name = "BarButtonItemA40Edit"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = ""
        Me.RepositoryItemCheckEdit1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemRadioGroup1
        '
        Me.RepositoryItemRadioGroup1.Name = "RepositoryItemRadioGroup1"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemComboBox1.Appearance.Options.UseFont = True
        Me.RepositoryItemComboBox1.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemComboBox1.AppearanceDropDown.Options.UseFont = True
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"Common", "Nearest", "Separate", "None", "Single Selected"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.RepositoryItemComboBox1.UseReadOnlyAppearance = False
        '
        'ribbonControl1
        '
        Me.ribbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.ribbonControl1.AutoSizeItems = True
        Me.ribbonControl1.ExpandCollapseItem.Id = 0
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.SkinRibbonGalleryBarItem1, Me.BarHeaderItem1, Me.BarButtonItemP01, Me.BarButtonItemP02, Me.BarButtonItemA01, Me.BarButtonItemA02, Me.BarButtonItemA03, Me.BarButtonItemA04, Me.BarButtonItemA05, Me.BarButtonItemA06, Me.BarButtonItemA07, Me.BarButtonItemA08, Me.BarButtonItemA09, Me.BarButtonItemA10, Me.BarButtonItemA11, Me.BarButtonItemA12, Me.BarButtonItemA13, Me.BarButtonItemA14, Me.BarButtonItemA15, Me.BarButtonItemA19, Me.BarButtonItemA16, Me.BarButtonItemA20, Me.BarButtonItemA22, Me.BarButtonItemA23, Me.BarStaticItem1, Me.BarButtonItemA24, Me.BarButtonItemA25, Me.BarButtonItemA17, Me.BarButtonItemA18, Me.BarButtonItemA26, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItemA28, Me.BarEditItem3, Me.BarButtonItemA30, Me.BarToggleSwitchItem1, Me.BarButtonItemA29, Me.BarButtonItemA31, Me.BarButtonItemA32, Me.BarButtonItem1, Me.BarButtonItemA33, Me.BarEditItem4, Me.BarEditItem5, Me.BarButtonItem2, Me.BarButtonItemA35, Me.BarButtonItemA36, Me.BarButtonItemA37, Me.BarButtonItemA40, Me.BarButtonItemA41, Me.BarButtonItemA46, Me.BarButtonItemA45, Me.BarButtonItemA44, Me.BarButtonItemA054, Me.BarButtonItemA055, Me.BarToggleSwitchItem2, Me.BarButtonItemA056, Me.BarButtonItemA059, Me.BarButtonItemA060, Me.BarButtonItemA061, Me.BarButtonItemA057, Me.BarButtonItemA058, Me.BarButtonItem3, Me.BarButtonItemA062, Me.BarButtonItemA063, Me.BarButtonItemA064, Me.BarButtonItemA065, Me.BarStaticItem2, Me.BarButtonItemA066, Me.BarButtonItemA067, Me.BarButtonItemA068, Me.BarButtonItemA071, Me.BarButtonItemA43, Me.BarButtonItemA069, Me.BarButtonItemA070, Me.BarButtonItemA42, Me.BarEditItem8, Me.BarButtonItemA27, Me.BarButtonItemA072, Me.BarButtonItemA073, Me.BarButtonItemA074, Me.BarButtonItemA075, Me.BarButtonItemA076, Me.BarButtonItemA077, Me.BarButtonItemA079, Me.BarButtonItemA080, Me.BarButtonItemA085, Me.BarButtonItemA086, Me.BarButtonItemA087, Me.BarEditItem7, Me.BarEditItem9, Me.BarButtonItemA090, Me.BarButtonItemA091, Me.BarButtonItemA092, Me.BarButtonItemA093, Me.BarButtonItemA094, Me.BarButtonItemA095, Me.BarEditItem10, Me.BarButtonItemA097, Me.BarButtonItemA098, Me.BarButtonItemA100, Me.BarButtonItemA101, Me.BarButtonItemA102, Me.BarButtonItemA103, Me.BarButtonItemA104, Me.BarStaticItem3, Me.BarButtonItemA110, Me.BarStaticItem4, Me.BarButtonItemA111, Me.BarStaticItem5, Me.BarButtonItemA112, Me.BarStaticItem6, Me.BarStaticItem7, Me.BarStaticItem8, Me.BarButtonItemA113, Me.BarButtonItemA114, Me.BarButtonItemA115, Me.BarButtonItemA116, Me.BarButtonItemA117, Me.BarButtonItemA118, Me.BarButtonItemA120, Me.BarButtonItemA121, Me.BarButtonItemA122, Me.BarButtonItemA123, Me.BarEditItem11, Me.BarEditItem12, Me.BarEditItem13, Me.BarButtonItemA130, Me.BarButtonItemA131, Me.BarEditItem14, Me.BarEditItem15, Me.BarButtonItemA132, Me.BarButtonItemA133, Me.BarButtonItemA134, Me.BarEditItem19, Me.BarStaticItem9, Me.BarButtonItemA500, Me.SkinRibbonGalleryBarItem3, Me.RibbonGalleryBarItem1, Me.RibbonGalleryBarItem2, Me.SkinRibbonGalleryBarItem4, Me.RibbonGalleryBarItem3, Me.RibbonGalleryBarItem4, Me.BarButtonGroup1, Me.BarButtonItem4, Me.BarButtonItem11, Me.BarButtonItem12, Me.SkinRibbonGalleryBarItem5, Me.BarLinkContainerItem1, Me.BarStaticItem10, Me.BarButtonItemA140, Me.BarButtonItemA141, Me.BarButtonItemA142, Me.BarButtonItemA145, Me.BarEditItem21, Me.BarEditItem22, Me.BarCheckItem1, Me.BarButtonItemA146, Me.BarButtonItemA147, Me.BarButtonItemA143, Me.BarButtonItemA150, Me.BarButtonItemA151, Me.BarButtonItemA152, Me.BarButtonItemA153, Me.BarEditItem20, Me.BarEditItem16, Me.BarCheckItem2, Me.BarButtonItemA154, Me.BarButtonItemA155, Me.BarButtonItemA156, Me.BarButtonItem13, Me.BarButtonItemA490, Me.BarButtonItemA491, Me.BarEditItem17, Me.BarStaticItem11, Me.BarStaticItem12, Me.BarStaticItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItemA492, Me.BarEditItem18, Me.BarButtonItemA494, Me.BarButtonItemA493})
        Me.ribbonControl1.LargeImages = Me.ImageCollection32
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.MaxItemId = 305
        Me.ribbonControl1.Name = "ribbonControl1"
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage6, Me.RibbonPage7, Me.RibbonPage8, Me.RibbonPage9})
        Me.ribbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.BarButtonItemA122Edit, Me.BarButtonItemA123Edit, Me.BarEditItem12Edit, Me.BarEditItem13Edit, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.BarEditItem19Edit, Me.RepositoryItemImageComboBox1, Me.BarEditItem22Edit, Me.BarEditItem20Edit, Me.BarEditItem16Edit, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6})
        Me.ribbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.ribbonControl1.Size = New System.Drawing.Size(1651, 162)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.ribbonControl1
        '
        'SkinRibbonGalleryBarItem1
        '
        Me.SkinRibbonGalleryBarItem1.Caption = "SkinRibbonGalleryBarItem1"
        Me.SkinRibbonGalleryBarItem1.Id = 1
        Me.SkinRibbonGalleryBarItem1.Name = "SkinRibbonGalleryBarItem1"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "BarHeaderItem1"
        Me.BarHeaderItem1.Id = 2
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'BarButtonItemP01
        '
        Me.BarButtonItemP01.Caption = "A-32 TempScan"
        Me.BarButtonItemP01.Id = 3
        Me.BarButtonItemP01.ImageOptions.LargeImageIndex = 29
        Me.BarButtonItemP01.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemP01.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemP01.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemP01.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemP01.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemP01.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemP01.Name = "BarButtonItemP01"
        ToolTipTitleItem1.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = My.Resources.Resources.a32
        ToolTipTitleItem1.Text = "A-32"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Go to the model" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A-32 TempScan"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarButtonItemP01.SuperTip = SuperToolTip1
        '
        'BarButtonItemP02
        '
        Me.BarButtonItemP02.Caption = "P-32 TempScan"
        Me.BarButtonItemP02.Id = 4
        Me.BarButtonItemP02.ImageOptions.Image = CType(resources.GetObject("BarButtonItemP02.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemP02.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemP02.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemP02.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemP02.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemP02.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemP02.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemP02.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemP02.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemP02.Name = "BarButtonItemP02"
        ToolTipTitleItem2.Appearance.Image = My.Resources.Resources.organization
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = My.Resources.Resources.organization
        ToolTipTitleItem2.Text = "P-32"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Go to the model" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P-32 TempScan"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BarButtonItemP02.SuperTip = SuperToolTip2
        '
        'BarButtonItemA01
        '
        Me.BarButtonItemA01.Caption = "Temperatures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Times"
        Me.BarButtonItemA01.Id = 5
        Me.BarButtonItemA01.ImageOptions.LargeImageIndex = 30
        Me.BarButtonItemA01.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA01.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA01.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA01.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA01.LargeWidth = 160
        Me.BarButtonItemA01.Name = "BarButtonItemA01"
        ToolTipTitleItem3.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem3.Appearance.Options.UseImage = True
        ToolTipTitleItem3.Image = My.Resources.Resources.a32
        ToolTipTitleItem3.Text = "Tewmperature and Times"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Displays the Temperature set points and the temperature alarm set points with del" &
    "ays."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BarButtonItemA01.SuperTip = SuperToolTip3
        '
        'BarButtonItemA02
        '
        Me.BarButtonItemA02.Caption = "Defrost and Control"
        Me.BarButtonItemA02.Id = 6
        Me.BarButtonItemA02.ImageOptions.LargeImageIndex = 32
        Me.BarButtonItemA02.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA02.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA02.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA02.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA02.LargeWidth = 130
        Me.BarButtonItemA02.Name = "BarButtonItemA02"
        ToolTipTitleItem4.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem4.Appearance.Options.UseImage = True
        ToolTipTitleItem4.Image = My.Resources.Resources.a32
        ToolTipTitleItem4.Text = "Defrost and Control"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Displays the defrost control set points and the other control functions."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.BarButtonItemA02.SuperTip = SuperToolTip4
        '
        'BarButtonItemA03
        '
        Me.BarButtonItemA03.Caption = "Compressors Control"
        Me.BarButtonItemA03.Id = 7
        Me.BarButtonItemA03.ImageOptions.LargeImageIndex = 31
        Me.BarButtonItemA03.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA03.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA03.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA03.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA03.LargeWidth = 150
        Me.BarButtonItemA03.Name = "BarButtonItemA03"
        ToolTipTitleItem5.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem5.Appearance.Options.UseImage = True
        ToolTipTitleItem5.Image = CType(resources.GetObject("ToolTipTitleItem5.Image"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "Compressor Control"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Displays the set points for the compressors."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BarButtonItemA03.SuperTip = SuperToolTip5
        '
        'BarButtonItemA04
        '
        Me.BarButtonItemA04.Caption = "Condensers Control"
        Me.BarButtonItemA04.Id = 8
        Me.BarButtonItemA04.ImageOptions.LargeImageIndex = 34
        Me.BarButtonItemA04.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA04.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA04.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA04.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA04.LargeWidth = 140
        Me.BarButtonItemA04.Name = "BarButtonItemA04"
        ToolTipTitleItem6.Appearance.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem6.Appearance.Options.UseImage = True
        ToolTipTitleItem6.Image = CType(resources.GetObject("ToolTipTitleItem6.Image"), System.Drawing.Image)
        ToolTipTitleItem6.Text = "Condenser Control."
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Displays the set points for controlling the condensers and the pressure alarm set" &
    " points with delays."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.BarButtonItemA04.SuperTip = SuperToolTip6
        '
        'BarButtonItemA05
        '
        Me.BarButtonItemA05.Caption = "Liquid Level Control"
        Me.BarButtonItemA05.Id = 10
        Me.BarButtonItemA05.ImageOptions.LargeImageIndex = 8
        Me.BarButtonItemA05.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA05.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA05.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA05.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA05.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA05.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA05.LargeWidth = 140
        Me.BarButtonItemA05.Name = "BarButtonItemA05"
        ToolTipTitleItem7.Appearance.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem7.Appearance.Options.UseImage = True
        ToolTipTitleItem7.Image = CType(resources.GetObject("ToolTipTitleItem7.Image"), System.Drawing.Image)
        ToolTipTitleItem7.Text = "Level Control"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Displays the set points to control the liquid level."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.BarButtonItemA05.SuperTip = SuperToolTip7
        '
        'BarButtonItemA06
        '
        Me.BarButtonItemA06.Caption = "Upload Channel"
        Me.BarButtonItemA06.Id = 11
        Me.BarButtonItemA06.ImageOptions.LargeImageIndex = 38
        Me.BarButtonItemA06.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA06.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA06.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA06.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA06.LargeWidth = 120
        Me.BarButtonItemA06.Name = "BarButtonItemA06"
        ToolTipTitleItem8.Appearance.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipTitleItem8.Appearance.Options.UseImage = True
        ToolTipTitleItem8.Image = CType(resources.GetObject("ToolTipTitleItem8.Image"), System.Drawing.Image)
        ToolTipTitleItem8.Text = "Upload Channel from TempScan"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Upload the currently selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel from TempScan to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Compute" &
    "r"
        ToolTipTitleItem9.LeftIndent = 6
        ToolTipTitleItem9.Text = "Upload"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip8.Items.Add(ToolTipTitleItem9)
        Me.BarButtonItemA06.SuperTip = SuperToolTip8
        '
        'BarButtonItemA07
        '
        Me.BarButtonItemA07.Caption = "Upload All"
        Me.BarButtonItemA07.Id = 12
        Me.BarButtonItemA07.ImageOptions.LargeImageIndex = 37
        Me.BarButtonItemA07.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA07.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA07.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA07.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA07.LargeWidth = 100
        Me.BarButtonItemA07.Name = "BarButtonItemA07"
        ToolTipTitleItem10.Appearance.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ToolTipTitleItem10.Appearance.Options.UseImage = True
        ToolTipTitleItem10.Image = CType(resources.GetObject("ToolTipTitleItem10.Image"), System.Drawing.Image)
        ToolTipTitleItem10.Text = "Upload All Channels from TempScan"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Upload all channels from the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan to the Computer"
        ToolTipTitleItem11.LeftIndent = 6
        ToolTipTitleItem11.Text = "Upload"
        SuperToolTip9.Items.Add(ToolTipTitleItem10)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip9.Items.Add(ToolTipTitleItem11)
        Me.BarButtonItemA07.SuperTip = SuperToolTip9
        '
        'BarButtonItemA08
        '
        Me.BarButtonItemA08.Caption = "Download Channel"
        Me.BarButtonItemA08.Id = 13
        Me.BarButtonItemA08.ImageOptions.LargeImageIndex = 36
        Me.BarButtonItemA08.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA08.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA08.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA08.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA08.LargeWidth = 130
        Me.BarButtonItemA08.Name = "BarButtonItemA08"
        ToolTipTitleItem12.Appearance.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipTitleItem12.Appearance.Options.UseImage = True
        ToolTipTitleItem12.Image = CType(resources.GetObject("ToolTipTitleItem12.Image"), System.Drawing.Image)
        ToolTipTitleItem12.Text = "Download Channel to TempScan"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Download the currently selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "channel to the TempScan from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Comput" &
    "er"
        ToolTipTitleItem13.LeftIndent = 6
        ToolTipTitleItem13.Text = "Download"
        SuperToolTip10.Items.Add(ToolTipTitleItem12)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip10.Items.Add(ToolTipTitleItem13)
        Me.BarButtonItemA08.SuperTip = SuperToolTip10
        '
        'BarButtonItemA09
        '
        Me.BarButtonItemA09.Caption = "Download All"
        Me.BarButtonItemA09.Id = 14
        Me.BarButtonItemA09.ImageOptions.LargeImageIndex = 35
        Me.BarButtonItemA09.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA09.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA09.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA09.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA09.LargeWidth = 100
        Me.BarButtonItemA09.Name = "BarButtonItemA09"
        ToolTipTitleItem14.Appearance.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        ToolTipTitleItem14.Appearance.Options.UseImage = True
        ToolTipTitleItem14.Image = CType(resources.GetObject("ToolTipTitleItem14.Image"), System.Drawing.Image)
        ToolTipTitleItem14.Text = "Download All Channels to TempScan"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Download all channels to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan from the Computer"
        ToolTipTitleItem15.LeftIndent = 6
        ToolTipTitleItem15.Text = "Download"
        SuperToolTip11.Items.Add(ToolTipTitleItem14)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip11.Items.Add(ToolTipTitleItem15)
        Me.BarButtonItemA09.SuperTip = SuperToolTip11
        '
        'BarButtonItemA10
        '
        Me.BarButtonItemA10.Caption = "Send to TempScan"
        Me.BarButtonItemA10.DropDownControl = Me.GalleryDropDown2
        Me.BarButtonItemA10.Id = 19
        Me.BarButtonItemA10.ImageOptions.LargeImageIndex = 39
        Me.BarButtonItemA10.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA10.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA10.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA10.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA10.LargeWidth = 150
        Me.BarButtonItemA10.Name = "BarButtonItemA10"
        ToolTipTitleItem16.Appearance.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        ToolTipTitleItem16.Appearance.Options.UseImage = True
        ToolTipTitleItem16.Image = CType(resources.GetObject("ToolTipTitleItem16.Image"), System.Drawing.Image)
        ToolTipTitleItem16.Text = "Down Load"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Send the channel load shed order" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the TempScan"
        SuperToolTip12.Items.Add(ToolTipTitleItem16)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.BarButtonItemA10.SuperTip = SuperToolTip12
        '
        'GalleryDropDown2
        '
        Me.GalleryDropDown2.Name = "GalleryDropDown2"
        Me.GalleryDropDown2.Ribbon = Me.ribbonControl1
        '
        'BarButtonItemA11
        '
        Me.BarButtonItemA11.Caption = "Setup Load Shedding"
        Me.BarButtonItemA11.Id = 20
        Me.BarButtonItemA11.ImageOptions.LargeImageIndex = 25
        Me.BarButtonItemA11.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA11.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA11.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA11.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA11.LargeWidth = 170
        Me.BarButtonItemA11.Name = "BarButtonItemA11"
        ToolTipTitleItem17.Appearance.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        ToolTipTitleItem17.Appearance.Options.UseImage = True
        ToolTipTitleItem17.Image = CType(resources.GetObject("ToolTipTitleItem17.Image"), System.Drawing.Image)
        ToolTipTitleItem17.Text = "Setup"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Click to set up the order" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of channels to turn off."
        SuperToolTip13.Items.Add(ToolTipTitleItem17)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.BarButtonItemA11.SuperTip = SuperToolTip13
        '
        'BarButtonItemA12
        '
        Me.BarButtonItemA12.Caption = "Finish Setting up Load Shedding"
        Me.BarButtonItemA12.Id = 21
        Me.BarButtonItemA12.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA12.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA12.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA12.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA12.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA12.LargeWidth = 230
        Me.BarButtonItemA12.Name = "BarButtonItemA12"
        ToolTipTitleItem18.Appearance.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        ToolTipTitleItem18.Appearance.Options.UseImage = True
        ToolTipTitleItem18.Image = CType(resources.GetObject("ToolTipTitleItem18.Image"), System.Drawing.Image)
        ToolTipTitleItem18.Text = "Finish"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Finish setting up the load shedding order." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All of the channels" &
    " that have not beed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected will be skipped and will not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be a part of the load shedding pr" &
    "ocess." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip14.Items.Add(ToolTipTitleItem18)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.BarButtonItemA12.SuperTip = SuperToolTip14
        '
        'BarButtonItemA13
        '
        Me.BarButtonItemA13.Caption = "Print Load Shed Settings"
        Me.BarButtonItemA13.Id = 22
        Me.BarButtonItemA13.ImageOptions.LargeImageIndex = 16
        Me.BarButtonItemA13.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA13.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA13.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA13.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA13.LargeWidth = 200
        Me.BarButtonItemA13.Name = "BarButtonItemA13"
        ToolTipTitleItem19.Appearance.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        ToolTipTitleItem19.Appearance.Options.UseImage = True
        ToolTipTitleItem19.Image = CType(resources.GetObject("ToolTipTitleItem19.Image"), System.Drawing.Image)
        ToolTipTitleItem19.Text = "Print"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Print the load shedding settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the local printer."
        SuperToolTip15.Items.Add(ToolTipTitleItem19)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.BarButtonItemA13.SuperTip = SuperToolTip15
        '
        'BarButtonItemA14
        '
        Me.BarButtonItemA14.Caption = "NEW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BarButtonItemA14.Id = 25
        Me.BarButtonItemA14.ImageOptions.LargeImageIndex = 42
        Me.BarButtonItemA14.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA14.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA14.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA14.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA14.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA14.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA14.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA14.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA14.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA14.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA14.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA14.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA14.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA14.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA14.Name = "BarButtonItemA14"
        ToolTipTitleItem20.Appearance.Image = CType(resources.GetObject("resource.Image11"), System.Drawing.Image)
        ToolTipTitleItem20.Appearance.Options.UseImage = True
        ToolTipTitleItem20.Image = CType(resources.GetObject("ToolTipTitleItem20.Image"), System.Drawing.Image)
        ToolTipTitleItem20.Text = "Upload New"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Uploads all new data from the TempScan and adds the records to the current data l" &
    "ogged."
        SuperToolTip16.Items.Add(ToolTipTitleItem20)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.BarButtonItemA14.SuperTip = SuperToolTip16
        '
        'BarButtonItemA15
        '
        Me.BarButtonItemA15.Caption = "ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BarButtonItemA15.Id = 33
        Me.BarButtonItemA15.ImageOptions.LargeImageIndex = 43
        Me.BarButtonItemA15.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA15.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA15.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA15.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA15.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA15.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA15.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA15.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA15.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA15.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA15.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA15.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA15.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA15.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA15.Name = "BarButtonItemA15"
        ToolTipTitleItem21.Appearance.Image = CType(resources.GetObject("resource.Image12"), System.Drawing.Image)
        ToolTipTitleItem21.Appearance.Options.UseImage = True
        ToolTipTitleItem21.Image = CType(resources.GetObject("ToolTipTitleItem21.Image"), System.Drawing.Image)
        ToolTipTitleItem21.Text = "Upload All"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Uploads all data logged in the TempScan and delets all of the current data logged" &
    " on the computer."
        SuperToolTip17.Items.Add(ToolTipTitleItem21)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.BarButtonItemA15.SuperTip = SuperToolTip17
        '
        'BarButtonItemA19
        '
        Me.BarButtonItemA19.Caption = "Quick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Print"
        Me.BarButtonItemA19.Id = 35
        Me.BarButtonItemA19.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA19.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA19.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA19.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA19.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA19.Name = "BarButtonItemA19"
    End Sub

End Class
