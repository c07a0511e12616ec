Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim SuperToolTip83 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem110 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem108 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip84 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem111 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem109 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip85 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem112 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem110 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip86 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem113 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem111 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip87 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem114 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem112 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip88 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem115 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem113 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip89 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem116 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem114 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BarEditItem19Edit.Appearance.Options.UseFont = True
        Me.BarEditItem19Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem19Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarEditItem19Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem19Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem19Edit.AutoHeight = False
        Me.BarEditItem19Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarEditItem19Edit.DropDownRows = 8
        Me.BarEditItem19Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Rectangle", CType(0, Short), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Triangle", CType(1, Short), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ellipse", CType(2, Short), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Frame", CType(3, Short), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Donut", CType(4, Short), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Trapezoid", CType(5, Short), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Parallelogram", CType(6, Short), 2)})
        Me.BarEditItem19Edit.Name = "BarEditItem19Edit"
        Me.BarEditItem19Edit.SmallImages = Me.ImageTwite16
        '
        'ImageTwite16
        '
        Me.ImageTwite16.ImageStream = CType(resources.GetObject("ImageTwite16.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageTwite16.Images.SetKeyName(0, "Circle16.png")
        Me.ImageTwite16.Images.SetKeyName(1, "Ellipse16.png")
        Me.ImageTwite16.Images.SetKeyName(2, "Parallelogram16.png")
        Me.ImageTwite16.Images.SetKeyName(3, "Rectangle16.png")
        Me.ImageTwite16.Images.SetKeyName(4, "Square16.png")
        Me.ImageTwite16.Images.SetKeyName(5, "Trapezoid16.png")
        Me.ImageTwite16.Images.SetKeyName(6, "Triangle16.png")
        Me.ImageTwite16.Images.SetKeyName(7, "panel-1-16.png")
        Me.ImageTwite16.Images.SetKeyName(8, "panel-2-16.png")
        Me.ImageTwite16.Images.SetKeyName(9, "panel-3-16.png")
        Me.ImageTwite16.Images.SetKeyName(10, "panel-4-16.png")
        Me.ImageTwite16.Images.SetKeyName(11, "large-grid16x16.png")
        Me.ImageTwite16.Images.SetKeyName(12, "med-grid16x16.png")
        Me.ImageTwite16.Images.SetKeyName(13, "small-grid16x16.png")
        '
        'BarStaticItem9
        '
        Me.BarStaticItem9.Caption = "Add a Panel"
        Me.BarStaticItem9.Id = 244
        Me.BarStaticItem9.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem9.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem9.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem9.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem9.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem9.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem9.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem9.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem9.Name = "BarStaticItem9"
        '
        'BarButtonItemA500
        '
        Me.BarButtonItemA500.Caption = "Colour Mixer"
        Me.BarButtonItemA500.Id = 246
        Me.BarButtonItemA500.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA500.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA500.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA500.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA500.Name = "BarButtonItemA500"
        '
        'SkinRibbonGalleryBarItem3
        '
        Me.SkinRibbonGalleryBarItem3.Caption = "SkinRibbonGalleryBarItem3"
        Me.SkinRibbonGalleryBarItem3.Id = 247
        Me.SkinRibbonGalleryBarItem3.Name = "SkinRibbonGalleryBarItem3"
        '
        'RibbonGalleryBarItem1
        '
        Me.RibbonGalleryBarItem1.Caption = "RibbonGalleryBarItem1"
        Me.RibbonGalleryBarItem1.Id = 249
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'RibbonGalleryBarItem2
        '
        Me.RibbonGalleryBarItem2.Caption = "RibbonGalleryBarItem2"
        Me.RibbonGalleryBarItem2.Id = 250
        Me.RibbonGalleryBarItem2.Name = "RibbonGalleryBarItem2"
        '
        'SkinRibbonGalleryBarItem4
        '
        Me.SkinRibbonGalleryBarItem4.Caption = "SkinRibbonGalleryBarItem4"
        Me.SkinRibbonGalleryBarItem4.Id = 251
        Me.SkinRibbonGalleryBarItem4.Name = "SkinRibbonGalleryBarItem4"
        '
        'RibbonGalleryBarItem3
        '
        Me.RibbonGalleryBarItem3.Caption = "RibbonGalleryBarItem3"
        Me.RibbonGalleryBarItem3.Id = 252
        Me.RibbonGalleryBarItem3.Name = "RibbonGalleryBarItem3"
        '
        'RibbonGalleryBarItem4
        '
        Me.RibbonGalleryBarItem4.Caption = "RibbonGalleryBarItem4"
        Me.RibbonGalleryBarItem4.Id = 253
        Me.RibbonGalleryBarItem4.Name = "RibbonGalleryBarItem4"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 254
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.ActAsDropDown = True
        Me.BarButtonItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.DropDownControl = Me.GalleryDropDown4
        Me.BarButtonItem4.Id = 255
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'GalleryDropDown4
        '
        Me.GalleryDropDown4.Name = "GalleryDropDown4"
        Me.GalleryDropDown4.Ribbon = Me.ribbonControl1
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.ActAsDropDown = True
        Me.BarButtonItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.DropDownControl = Me.PopupMenu2
        Me.BarButtonItem11.Id = 256
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.Name = "PopupMenu2"
        Me.PopupMenu2.Ribbon = Me.ribbonControl1
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.ActAsDropDown = True
        Me.BarButtonItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.DropDownControl = Me.PopupMenu3
        Me.BarButtonItem12.Id = 257
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'PopupMenu3
        '
        Me.PopupMenu3.Name = "PopupMenu3"
        Me.PopupMenu3.Ribbon = Me.ribbonControl1
        '
        'SkinRibbonGalleryBarItem5
        '
        Me.SkinRibbonGalleryBarItem5.Caption = "SkinRibbonGalleryBarItem5"
        Me.SkinRibbonGalleryBarItem5.Id = 258
        Me.SkinRibbonGalleryBarItem5.Name = "SkinRibbonGalleryBarItem5"
        '
        'BarLinkContainerItem1
        '
        Me.BarLinkContainerItem1.Caption = "BarLinkContainerItem1"
        Me.BarLinkContainerItem1.Id = 259
        Me.BarLinkContainerItem1.Name = "BarLinkContainerItem1"
        '
        'BarStaticItem10
        '
        Me.BarStaticItem10.Caption = "Add a Panel."
        Me.BarStaticItem10.Id = 260
        Me.BarStaticItem10.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem10.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem10.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem10.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem10.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem10.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem10.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem10.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem10.Name = "BarStaticItem10"
        Me.BarStaticItem10.Width = 10
        '
        'BarButtonItemA140
        '
        Me.BarButtonItemA140.Caption = "Lock"
        Me.BarButtonItemA140.Id = 261
        Me.BarButtonItemA140.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA140.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA140.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.Security_lock
        Me.BarButtonItemA140.Name = "BarButtonItemA140"
        ToolTipTitleItem110.Appearance.Image = CType(resources.GetObject("resource.Image83"), System.Drawing.Image)
        ToolTipTitleItem110.Appearance.Options.UseImage = True
        ToolTipTitleItem110.Image = CType(resources.GetObject("ToolTipTitleItem110.Image"), System.Drawing.Image)
        ToolTipTitleItem110.Text = "Lock Commands"
        ToolTipItem108.LeftIndent = 6
        ToolTipItem108.Text = "This will lock all commands on the ribbon that are for adding or changing the pan" &
    "els (rooms)."
        SuperToolTip83.Items.Add(ToolTipTitleItem110)
        SuperToolTip83.Items.Add(ToolTipItem108)
        Me.BarButtonItemA140.SuperTip = SuperToolTip83
        '
        'BarButtonItemA141
        '
        Me.BarButtonItemA141.Caption = "Unlock"
        Me.BarButtonItemA141.Id = 262
        Me.BarButtonItemA141.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.Security_unlock
        Me.BarButtonItemA141.Name = "BarButtonItemA141"
        ToolTipTitleItem111.Appearance.Image = CType(resources.GetObject("resource.Image84"), System.Drawing.Image)
        ToolTipTitleItem111.Appearance.Options.UseImage = True
        ToolTipTitleItem111.Image = CType(resources.GetObject("ToolTipTitleItem111.Image"), System.Drawing.Image)
        ToolTipTitleItem111.Text = "Unlock Commands."
        ToolTipItem109.LeftIndent = 6
        ToolTipItem109.Text = "This will unlock all commands that are used to add or change the panels (rooms)." &
    vbCrLf & vbCrLf & "To change a panel (room) move the mouse cursor over the required pan" &
    "el and click the Right Mouse Button."
        SuperToolTip84.Items.Add(ToolTipTitleItem111)
        SuperToolTip84.Items.Add(ToolTipItem109)
        Me.BarButtonItemA141.SuperTip = SuperToolTip84
        '
        'BarButtonItemA142
        '
        Me.BarButtonItemA142.Caption = "Save   Panels"
        Me.BarButtonItemA142.Id = 266
        Me.BarButtonItemA142.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA142.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA142.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA142.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA142.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA142.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA142.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA142.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA142.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA142.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA142.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA142.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA142.Name = "BarButtonItemA142"
        ToolTipTitleItem112.Appearance.Image = CType(resources.GetObject("resource.Image85"), System.Drawing.Image)
        ToolTipTitleItem112.Appearance.Options.UseImage = True
        ToolTipTitleItem112.Image = CType(resources.GetObject("ToolTipTitleItem112.Image"), System.Drawing.Image)
        ToolTipTitleItem112.Text = "Save."
        ToolTipItem110.LeftIndent = 6
        ToolTipItem110.Text = "Left click to save all diagrams so that when the software is re opened, all diagr" &
    "ams will be re drawn."
        SuperToolTip85.Items.Add(ToolTipTitleItem112)
        SuperToolTip85.Items.Add(ToolTipItem110)
        Me.BarButtonItemA142.SuperTip = SuperToolTip85
        '
        'BarButtonItemA145
        '
        Me.BarButtonItemA145.Caption = "Set Tab Names"
        Me.BarButtonItemA145.Id = 269
        Me.BarButtonItemA145.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.tabs
        Me.BarButtonItemA145.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA145.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA145.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA145.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA145.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA145.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA145.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA145.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA145.Name = "BarButtonItemA145"
        ToolTipTitleItem113.Appearance.Image = CType(resources.GetObject("resource.Image86"), System.Drawing.Image)
        ToolTipTitleItem113.Appearance.Options.UseImage = True
        ToolTipTitleItem113.Image = CType(resources.GetObject("ToolTipTitleItem113.Image"), System.Drawing.Image)
        ToolTipTitleItem113.Text = "Tab Names."
        ToolTipItem111.LeftIndent = 6
        ToolTipItem111.Text = "Left click to open the changing tab names form."
        SuperToolTip86.Items.Add(ToolTipTitleItem113)
        SuperToolTip86.Items.Add(ToolTipItem111)
        Me.BarButtonItemA145.SuperTip = SuperToolTip86
        '
        'BarEditItem21
        '
        Me.BarEditItem21.Caption = "Grid Size"
        Me.BarEditItem21.Edit = Me.RepositoryItemImageComboBox1
        Me.BarEditItem21.Id = 270
        Me.BarEditItem21.Name = "BarEditItem21"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'BarEditItem22
        '
        Me.BarEditItem22.Edit = Me.BarEditItem22Edit
        Me.BarEditItem22.EditValue = CType(1, Short)
        Me.BarEditItem22.EditWidth = 100
        Me.BarEditItem22.Id = 271
        Me.BarEditItem22.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem22.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem22.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem22.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem22.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem22.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem22.Name = "BarEditItem22"
        ToolTipTitleItem114.Appearance.Image = CType(resources.GetObject("resource.Image87"), System.Drawing.Image)
        ToolTipTitleItem114.Appearance.Options.UseImage = True
        ToolTipTitleItem114.Image = CType(resources.GetObject("ToolTipTitleItem114.Image"), System.Drawing.Image)
        ToolTipTitleItem114.Text = "Grid."
        ToolTipItem112.LeftIndent = 6
        ToolTipItem112.Text = "For selecting the required grid from Small, Medium and Large to snap the panels t" &
    "o."
        SuperToolTip87.Items.Add(ToolTipTitleItem114)
        SuperToolTip87.Items.Add(ToolTipItem112)
        Me.BarEditItem22.SuperTip = SuperToolTip87
        '
        'BarEditItem22Edit
        '
        Me.BarEditItem22Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem22Edit.Appearance.Options.UseFont = True
        Me.BarEditItem22Edit.Appearance.Options.UseTextOptions = True
        Me.BarEditItem22Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem22Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem22Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem22Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarEditItem22Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem22Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem22Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarEditItem22Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarEditItem22Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem22Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem22Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem22Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarEditItem22Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem22Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem22Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem22Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarEditItem22Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem22Edit.AutoHeight = False
        Me.BarEditItem22Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarEditItem22Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Small", CType(0, Short), 13), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Medium", CType(1, Short), 12), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Large", CType(2, Short), 11)})
        Me.BarEditItem22Edit.Name = "BarEditItem22Edit"
        Me.BarEditItem22Edit.SmallImages = Me.ImageTwite16
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Show Grid"
        Me.BarCheckItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem1.Id = 272
        Me.BarCheckItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem1.Name = "BarCheckItem1"
        ToolTipTitleItem115.Appearance.Image = CType(resources.GetObject("resource.Image88"), System.Drawing.Image)
        ToolTipTitleItem115.Appearance.Options.UseImage = True
        ToolTipTitleItem115.Image = CType(resources.GetObject("ToolTipTitleItem115.Image"), System.Drawing.Image)
        ToolTipTitleItem115.Text = "Show Grid."
        ToolTipItem113.LeftIndent = 6
        ToolTipItem113.Text = "Left click to show the grid while adding panels or rooms the the diagram."
        SuperToolTip88.Items.Add(ToolTipTitleItem115)
        SuperToolTip88.Items.Add(ToolTipItem113)
        Me.BarCheckItem1.SuperTip = SuperToolTip88
        '
        'BarButtonItemA146
        '
        Me.BarButtonItemA146.Caption = "Quick Print"
        Me.BarButtonItemA146.Id = 273
        Me.BarButtonItemA146.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA146.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA146.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA146.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA146.Name = "BarButtonItemA146"
        '
        'BarButtonItemA147
        '
        Me.BarButtonItemA147.Caption = "Print Preview"
        Me.BarButtonItemA147.Id = 274
        Me.BarButtonItemA147.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA147.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA147.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA147.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA147.Name = "BarButtonItemA147"
        '
        'BarButtonItemA143
        '
        Me.BarButtonItemA143.Caption = "Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panel"
        Me.BarButtonItemA143.Id = 275
        Me.BarButtonItemA143.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA143.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA143.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA143.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA143.Name = "BarButtonItemA143"
        ToolTipTitleItem116.Appearance.Image = CType(resources.GetObject("resource.Image89"), System.Drawing.Image)
        ToolTipTitleItem116.Appearance.Options.UseImage = True
        ToolTipTitleItem116.Image = CType(resources.GetObject("ToolTipTitleItem116.Image"), System.Drawing.Image)
        ToolTipTitleItem116.Text = "Delete Panel."
        ToolTipItem114.LeftIndent = 6
        ToolTipItem114.Text = resources.GetString("ToolTipItem108.Text")
        SuperToolTip89.Items.Add(ToolTipTitleItem116)
        SuperToolTip89.Items.Add(ToolTipItem114)
        Me.BarButtonItemA143.SuperTip = SuperToolTip89
        '
        'BarButtonItemA150
        '
        Me.BarButtonItemA150.Caption = "Quick Print"
        Me.BarButtonItemA150.Id = 276
        Me.BarButtonItemA150.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA150.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA150.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA150.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA150.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA150.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA150.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA150.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA150.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA150.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA150.Name = "BarButtonItemA150"
        '
        'BarButtonItemA151
        '
        Me.BarButtonItemA151.Caption = "Print Preview"
        Me.BarButtonItemA151.Id = 277
        Me.BarButtonItemA151.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA151.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA151.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA151.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA151.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA151.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA151.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA151.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA151.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA151.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA151.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA151.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA151.Name = "BarButtonItemA151"
        '
        'BarButtonItemA152
        '
        Me.BarButtonItemA152.Caption = "Lock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panels"
        Me.BarButtonItemA152.Id = 278
        Me.BarButtonItemA152.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.Security_lock
        Me.BarButtonItemA152.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA152.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA152.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA152.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA152.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA152.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA152.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA152.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA152.Name = "BarButtonItemA152"
        '
        'BarButtonItemA153
        '
        Me.BarButtonItemA153.Caption = "Unlock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panels"
        Me.BarButtonItemA153.Id = 279
        Me.BarButtonItemA153.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.Security_unlock
        Me.BarButtonItemA153.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA153.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA153.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA153.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA153.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA153.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA153.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA153.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA153.Name = "BarButtonItemA153"
        '
        'BarEditItem20
        '
        Me.BarEditItem20.Edit = Me.BarEditItem20Edit
        Me.BarEditItem20.EditValue = CType(0, Short)
        Me.BarEditItem20.EditWidth = 110
        Me.BarEditItem20.Id = 280
        Me.BarEditItem20.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem20.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem20.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem20.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem20.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem20.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem20.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarEditItem20.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem20.Name = "BarEditItem20"
        Me.BarEditItem20.Tag = CType(0, Short)
        '
        'BarEditItem20Edit
        '
        Me.BarEditItem20Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20Edit.Appearance.Options.UseFont = True
        Me.BarEditItem20Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem20Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarEditItem20Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem20Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem20Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem20Edit.AutoHeight = False
        Me.BarEditItem20Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarEditItem20Edit.DropDownRows = 8
        Me.BarEditItem20Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Rectangle", CType(0, Short), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Triangle", CType(1, Short), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ellipse", CType(2, Short), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Frame", CType(3, Short), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Donut", CType(4, Short), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Trapezoid", CType(5, Short), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Parallelogram", CType(6, Short), 2)})
        Me.BarEditItem20Edit.Name = "BarEditItem20Edit"
        Me.BarEditItem20Edit.SmallImages = Me.ImageTwite16
        '
        'BarEditItem16
        '
        Me.BarEditItem16.Edit = Me.BarEditItem16Edit
        Me.BarEditItem16.EditValue = CType(1, Short)
        Me.BarEditItem16.EditWidth = 100
        Me.BarEditItem16.Id = 281
        Me.BarEditItem16.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem16.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem16.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem16.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem16.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem16.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem16.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarEditItem16.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem16.Name = "BarEditItem16"
        '
        'BarEditItem16Edit
        '
        Me.BarEditItem16Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16Edit.Appearance.Options.UseFont = True
        Me.BarEditItem16Edit.Appearance.Options.UseTextOptions = True
        Me.BarEditItem16Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem16Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem16Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarEditItem16Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem16Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarEditItem16Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarEditItem16Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem16Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem16Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarEditItem16Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem16Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem16Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem16Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarEditItem16Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem16Edit.AutoHeight = False
        Me.BarEditItem16Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarEditItem16Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Small", CType(0, Short), 13), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Medium", CType(1, Short), 12), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Large", CType(2, Short), 11)})
        Me.BarEditItem16Edit.Name = "BarEditItem16Edit"
        Me.BarEditItem16Edit.SmallImages = Me.ImageTwite16
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "Show Grid"
        Me.BarCheckItem2.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem2.Id = 282
        Me.BarCheckItem2.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarCheckItem2.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'BarButtonItemA154
        '
        Me.BarButtonItemA154.Caption = "Set Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Names"
        Me.BarButtonItemA154.Id = 283
        Me.BarButtonItemA154.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.tabs
        Me.BarButtonItemA154.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA154.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA154.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA154.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA154.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA154.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA154.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA154.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA154.Name = "BarButtonItemA154"
        '
        'BarButtonItemA155
        '
        Me.BarButtonItemA155.Caption = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panels"
        Me.BarButtonItemA155.Id = 284
        Me.BarButtonItemA155.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA155.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA155.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA155.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA155.Name = "BarButtonItemA155"
        '
        'BarButtonItemA156
        '
        Me.BarButtonItemA156.Caption = "Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panel"
        Me.BarButtonItemA156.Id = 285
        Me.BarButtonItemA156.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA156.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA156.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA156.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA156.Name = "BarButtonItemA156"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Id = 286
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = Global.TempScan.My.Resources.Resources.add
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItemA490
        '
        Me.BarButtonItemA490.Caption = "Help"
        Me.BarButtonItemA490.Id = 287
        Me.BarButtonItemA490.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA490.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA490.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA490.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA490.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA490.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA490.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA490.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA490.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA490.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA490.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA490.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA490.Name = "BarButtonItemA490"
        '
        'BarButtonItemA491
        '
        Me.BarButtonItemA491.Caption = "Manual"
        Me.BarButtonItemA491.Id = 288
        Me.BarButtonItemA491.ImageOptions.LargeImageIndex = 76
        Me.BarButtonItemA491.Name = "BarButtonItemA491"
        '
        'BarEditItem17
        '
        Me.BarEditItem17.Edit = Me.RepositoryItemTextEdit5
        Me.BarEditItem17.EditWidth = 70
        Me.BarEditItem17.Id = 289
        Me.BarEditItem17.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem17.ItemAppearance.Disabled.Options.UseFont = True
    End Sub

End Class
