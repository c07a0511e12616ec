Imports DevExpress.BonusSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors

Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BarEditItem17.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem17.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem17.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem17.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem17.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem17.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarEditItem17.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.BarEditItem17.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem17.Name = "BarEditItem17"
        Me.RepositoryItemTextEdit5.Appearance.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.RepositoryItemTextEdit5.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit5.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.RepositoryItemTextEdit5.AppearanceDisabled.Options.UseFont = True
        Me.RepositoryItemTextEdit5.AppearanceFocused.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.RepositoryItemTextEdit5.AppearanceFocused.Options.UseFont = True
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        Me.BarStaticItem11.Id = 290
        Me.BarStaticItem11.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem11.ItemAppearance.Disabled.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem11.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem11.ItemAppearance.Disabled.Options.UseForeColor = True
        Me.BarStaticItem11.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem11.ItemAppearance.Hovered.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem11.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem11.ItemAppearance.Hovered.Options.UseForeColor = True
        Me.BarStaticItem11.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem11.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem11.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem11.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem11.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem11.ItemAppearance.Pressed.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem11.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem11.ItemAppearance.Pressed.Options.UseForeColor = True
        Me.BarStaticItem11.ItemInMenuAppearance.Normal.BackColor = System.Drawing.Color.Red
        Me.BarStaticItem11.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem11.ItemInMenuAppearance.Normal.Options.UseBackColor = True
        Me.BarStaticItem11.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem11.ItemInMenuAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem11.Name = "BarStaticItem11"
        Me.BarStaticItem11.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem11.Width = 70
        Me.BarStaticItem12.Id = 291
        Me.BarStaticItem12.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem12.ItemAppearance.Disabled.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem12.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem12.ItemAppearance.Disabled.Options.UseForeColor = True
        Me.BarStaticItem12.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem12.ItemAppearance.Hovered.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem12.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem12.ItemAppearance.Hovered.Options.UseForeColor = True
        Me.BarStaticItem12.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem12.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem12.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem12.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem12.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem12.ItemAppearance.Pressed.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem12.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem12.ItemAppearance.Pressed.Options.UseForeColor = True
        Me.BarStaticItem12.Name = "BarStaticItem12"
        Me.BarStaticItem12.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.BarStaticItem12.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem12.Width = 70
        Me.BarStaticItem13.Id = 292
        Me.BarStaticItem13.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem13.ItemAppearance.Disabled.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem13.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem13.ItemAppearance.Disabled.Options.UseForeColor = True
        Me.BarStaticItem13.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem13.ItemAppearance.Hovered.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem13.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem13.ItemAppearance.Hovered.Options.UseForeColor = True
        Me.BarStaticItem13.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem13.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem13.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem13.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem13.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem13.ItemAppearance.Pressed.ForeColor = System.Drawing.Color.Red
        Me.BarStaticItem13.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem13.ItemAppearance.Pressed.Options.UseForeColor = True
        Me.BarStaticItem13.Name = "BarStaticItem13"
        Me.BarStaticItem13.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.BarStaticItem13.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem13.Width = 200
        Me.BarButtonItem14.Caption = "About && Web"
        Me.BarButtonItem14.Id = 299
        Me.BarButtonItem14.ImageOptions.LargeImage = My.Resources.Resources.Logo4smallest
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem15.Id = 300
        Me.BarButtonItem15.ImageOptions.LargeImageIndex = 77
        Me.BarButtonItem15.Name = "BarButtonItem15"
        Me.BarButtonItemA492.Caption = "About"
        Me.BarButtonItemA492.Id = 301
        Me.BarButtonItemA492.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA492.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA492.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA492.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA492.Name = "BarButtonItemA492"
        Me.BarEditItem18.Edit = Me.RepositoryItemTextEdit6
        Me.BarEditItem18.EditWidth = 0
        Me.BarEditItem18.Id = 302
        Me.BarEditItem18.Name = "BarEditItem18"
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        Me.BarButtonItemA494.Caption = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DataBase"
        Me.BarButtonItemA494.Id = 303
        Me.BarButtonItemA494.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA494.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA494.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA494.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA494.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA494.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA494.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA494.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA494.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA494.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA494.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA494.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA494.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA494.Name = "BarButtonItemA494"
        ToolTipTitleItem1.Appearance.Image = CType(resources.GetObject("resource.Image90"), System.Drawing.Image)
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = CType(resources.GetObject("ToolTipTitleItem117.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Data Base"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Select to delete all data that is logged in the current database."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarButtonItemA494.SuperTip = SuperToolTip1
        Me.BarButtonItemA493.Caption = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DataBase"
        Me.BarButtonItemA493.Id = 304
        Me.BarButtonItemA493.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA493.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA493.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA493.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA493.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA493.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA493.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA493.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA493.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA493.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA493.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA493.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA493.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA493.Name = "BarButtonItemA493"
        ToolTipTitleItem2.Appearance.Image = CType(resources.GetObject("resource.Image91"), System.Drawing.Image)
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = CType(resources.GetObject("ToolTipTitleItem118.Image"), System.Drawing.Image)
        ToolTipTitleItem2.Text = "Data Base"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Select to delete all data that is logged in the current database."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BarButtonItemA493.SuperTip = SuperToolTip2
        Me.ImageCollection32.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection32.ImageStream = CType(resources.GetObject("ImageCollection32.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection32.InsertGalleryImage("cut_32x32.png", "images/edit/cut_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/edit/cut_32x32.png"), 0)
        Me.ImageCollection32.Images.SetKeyName(0, "cut_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("delete_32x32.png", "images/edit/delete_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/edit/delete_32x32.png"), 1)
        Me.ImageCollection32.Images.SetKeyName(1, "delete_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("paste_32x32.png", "images/edit/paste_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/edit/paste_32x32.png"), 2)
        Me.ImageCollection32.Images.SetKeyName(2, "paste_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("find_32x32.png", "images/find/find_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/find/find_32x32.png"), 3)
        Me.ImageCollection32.Images.SetKeyName(3, "find_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylefullcircular_32x32.png", "images/gauges/gaugestylefullcircular_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylefullcircular_32x32.png"), 4)
        Me.ImageCollection32.Images.SetKeyName(4, "gaugestylefullcircular_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylehalfcircular_32x32.png", "images/gauges/gaugestylehalfcircular_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylehalfcircular_32x32.png"), 5)
        Me.ImageCollection32.Images.SetKeyName(5, "gaugestylehalfcircular_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestyleleftquartercircular_32x32.png", "images/gauges/gaugestyleleftquartercircular_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestyleleftquartercircular_32x32.png"), 6)
        Me.ImageCollection32.Images.SetKeyName(6, "gaugestyleleftquartercircular_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylelinearhorizontal_32x32.png", "images/gauges/gaugestylelinearhorizontal_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylelinearhorizontal_32x32.png"), 7)
        Me.ImageCollection32.Images.SetKeyName(7, "gaugestylelinearhorizontal_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylelinearvertical_32x32.png", "images/gauges/gaugestylelinearvertical_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylelinearvertical_32x32.png"), 8)
        Me.ImageCollection32.Images.SetKeyName(8, "gaugestylelinearvertical_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylerightquartercircular_32x32.png", "images/gauges/gaugestylerightquartercircular_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylerightquartercircular_32x32.png"), 9)
        Me.ImageCollection32.Images.SetKeyName(9, "gaugestylerightquartercircular_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("gaugestylethreeforthcircular_32x32.png", "images/gauges/gaugestylethreeforthcircular_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/gauges/gaugestylethreeforthcircular_32x32.png"), 10)
        Me.ImageCollection32.Images.SetKeyName(10, "gaugestylethreeforthcircular_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("backward_32x32.png", "images/navigation/backward_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/backward_32x32.png"), 11)
        Me.ImageCollection32.Images.SetKeyName(11, "backward_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("forward_32x32.png", "images/navigation/forward_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/forward_32x32.png"), 12)
        Me.ImageCollection32.Images.SetKeyName(12, "forward_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("home_32x32.png", "images/navigation/home_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/home_32x32.png"), 13)
        Me.ImageCollection32.Images.SetKeyName(13, "home_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("next_32x32.png", "images/navigation/next_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/next_32x32.png"), 14)
        Me.ImageCollection32.Images.SetKeyName(14, "next_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("previous_32x32.png", "images/navigation/previous_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/previous_32x32.png"), 15)
        Me.ImageCollection32.Images.SetKeyName(15, "previous_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("print_32x32.png", "images/print/print_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/print/print_32x32.png"), 16)
        Me.ImageCollection32.Images.SetKeyName(16, "print_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("technology_32x32.png", "images/programming/technology_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/technology_32x32.png"), 17)
        Me.ImageCollection32.Images.SetKeyName(17, "technology_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("switchtimescalesto_32x32.png", "images/scheduling/switchtimescalesto_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/switchtimescalesto_32x32.png"), 18)
        Me.ImageCollection32.Images.SetKeyName(18, "switchtimescalesto_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("time_32x32.png", "images/scheduling/time_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/time_32x32.png"), 19)
        Me.ImageCollection32.Images.SetKeyName(19, "time_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("properties_32x32.png", "images/setup/properties_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/setup/properties_32x32.png"), 20)
        Me.ImageCollection32.Images.SetKeyName(20, "properties_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("example_32x32.png", "images/support/example_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/example_32x32.png"), 21)
        Me.ImageCollection32.Images.SetKeyName(21, "example_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("suggestion_32x32.png", "images/support/suggestion_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/suggestion_32x32.png"), 22)
        Me.ImageCollection32.Images.SetKeyName(22, "suggestion_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("zoom_32x32.png", "images/zoom/zoom_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom_32x32.png"), 23)
        Me.ImageCollection32.Images.SetKeyName(23, "zoom_32x32.png")
        Me.ImageCollection32.InsertGalleryImage("zoom100_32x32.png", "images/zoom/zoom100_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom100_32x32.png"), 24)
        Me.ImageCollection32.Images.SetKeyName(24, "zoom100_32x32.png")
        Me.ImageCollection32.Images.SetKeyName(25, "options.png")
        Me.ImageCollection32.Images.SetKeyName(26, "organization.png")
        Me.ImageCollection32.Images.SetKeyName(27, "organization-delete.png")
        Me.ImageCollection32.Images.SetKeyName(28, "organization-remove.png")
        Me.ImageCollection32.Images.SetKeyName(29, "a-32.png")
        Me.ImageCollection32.Images.SetKeyName(30, "thermometer-twite.fw.png")
        Me.ImageCollection32.Images.SetKeyName(31, "recipcompw.png")
        Me.ImageCollection32.Images.SetKeyName(32, "defrost.png")
        Me.ImageCollection32.Images.SetKeyName(33, "autocascade-system.fw.png")
        Me.ImageCollection32.Images.SetKeyName(34, "conderser32.jpg")
        Me.ImageCollection32.Images.SetKeyName(35, "downloadall.png")
        Me.ImageCollection32.Images.SetKeyName(36, "downloadchannel.png")
        Me.ImageCollection32.Images.SetKeyName(37, "uploadall.fw.png")
        Me.ImageCollection32.Images.SetKeyName(38, "uploadchannel.png")
        Me.ImageCollection32.Images.SetKeyName(39, "a-32-down.fw.png")
        Me.ImageCollection32.Images.SetKeyName(40, "uploadnew1.fw.png")
        Me.ImageCollection32.Images.SetKeyName(41, "uploadnew.png")
        Me.ImageCollection32.Images.SetKeyName(42, "uploadnew2.fw.png")
        Me.ImageCollection32.Images.SetKeyName(43, "uploadallhistory.fw - Copy.png")
        Me.ImageCollection32.Images.SetKeyName(44, "database-ok.png")
        Me.ImageCollection32.Images.SetKeyName(45, "database-remove.png")
        Me.ImageCollection32.Images.SetKeyName(46, "database-add.png")
        Me.ImageCollection32.Images.SetKeyName(47, "database-import.png")
        Me.ImageCollection32.Images.SetKeyName(48, "database-export.png")
        Me.ImageCollection32.Images.SetKeyName(49, "a-32ClearDB.fw.png")
        Me.ImageCollection32.Images.SetKeyName(50, "database-delete.png")
        Me.ImageCollection32.Images.SetKeyName(51, "calendar.png")
        Me.ImageCollection32.Images.SetKeyName(52, "calendar-mail.png")
        Me.ImageCollection32.Images.SetKeyName(53, "calendar-ok.png")
        Me.ImageCollection32.Images.SetKeyName(54, "calendar-remove.png")
        Me.ImageCollection32.Images.SetKeyName(55, "calendar-save.png")
        Me.ImageCollection32.Images.SetKeyName(56, "calendar-search.png")
        Me.ImageCollection32.Images.SetKeyName(57, "calendar-update.png")
        Me.ImageCollection32.Images.SetKeyName(58, "light_on.png")
        Me.ImageCollection32.Images.SetKeyName(59, "print.png")
        Me.ImageCollection32.Images.SetKeyName(60, "print_setup.png")
        Me.ImageCollection32.Images.SetKeyName(61, "print-check.png")
        Me.ImageCollection32.Images.SetKeyName(62, "save.png")
        Me.ImageCollection32.Images.SetKeyName(63, "save_all.png")
        Me.ImageCollection32.Images.SetKeyName(64, "sort.png")
        Me.ImageCollection32.Images.SetKeyName(65, "tools.png")
        Me.ImageCollection32.Images.SetKeyName(66, "window_spreadsheet.png")
        Me.ImageCollection32.Images.SetKeyName(67, "zoom_in.png")
        Me.ImageCollection32.Images.SetKeyName(68, "zoom_out.png")
        Me.ImageCollection32.Images.SetKeyName(69, "Security_lock.png")
        Me.ImageCollection32.Images.SetKeyName(70, "Security_unlock.png")
        Me.ImageCollection32.Images.SetKeyName(71, "panel-1-32.png")
        Me.ImageCollection32.Images.SetKeyName(72, "panel-2-32.png")
        Me.ImageCollection32.Images.SetKeyName(73, "panel-3-32.png")
        Me.ImageCollection32.Images.SetKeyName(74, "panel-4-32.png")
        Me.ImageCollection32.Images.SetKeyName(75, "tabs.png")
        Me.ImageCollection32.Images.SetKeyName(76, "PDF.fw.png")
        Me.ImageCollection32.Images.SetKeyName(77, "Logo-4small.fw.png")
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.settings1, Me.RibbonPageGroup70})
        Me.RibbonPage1.Image = CType(resources.GetObject("RibbonPage1.Image"), System.Drawing.Image)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Connection"
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemP01)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemP02)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Select TempScan Model"
        Me.settings1.AllowTextClipping = False
        Me.settings1.ItemLinks.Add(Me.SkinRibbonGalleryBarItem1)
        Me.settings1.ItemLinks.Add(Me.BarButtonItemA500)
        Me.settings1.Name = "settings1"
        Me.settings1.ShowCaptionButton = False
        Me.settings1.Text = "Windows Theme Selection"
        Me.RibbonPageGroup70.AllowTextClipping = False
        Me.RibbonPageGroup70.ItemLinks.Add(Me.BarButtonItemA490)
        Me.RibbonPageGroup70.ItemLinks.Add(Me.BarButtonItemA491)
        Me.RibbonPageGroup70.ItemLinks.Add(Me.BarButtonItemA492)
        Me.RibbonPageGroup70.Name = "RibbonPageGroup70"
        Me.RibbonPageGroup70.ShowCaptionButton = False
        Me.RibbonPageGroup70.Text = "Help and Manual"
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupA01, Me.RibbonPageGroupA02, Me.RibbonPageGroupA03, Me.RibbonPageGroupA04, Me.RibbonPageGroupA05, Me.RibbonPageGroupA06, Me.RibbonPageGroupA07, Me.RibbonPageGroupA08, Me.RibbonPageGroupA09, Me.RibbonPageGroup41})
        Me.RibbonPage2.Image = CType(resources.GetObject("RibbonPage2.Image"), System.Drawing.Image)
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Gen Settings"
        Me.RibbonPageGroupA01.AllowTextClipping = False
        Me.RibbonPageGroupA01.ItemLinks.Add(Me.BarButtonItemA01)
        Me.RibbonPageGroupA01.Name = "RibbonPageGroupA01"
        Me.RibbonPageGroupA01.ShowCaptionButton = False
        Me.RibbonPageGroupA01.Text = "Temperatures"
        Me.RibbonPageGroupA02.AllowTextClipping = False
        Me.RibbonPageGroupA02.ItemLinks.Add(Me.BarButtonItemA02)
        Me.RibbonPageGroupA02.Name = "RibbonPageGroupA02"
        Me.RibbonPageGroupA02.ShowCaptionButton = False
        Me.RibbonPageGroupA02.Text = "Defrost"
        Me.RibbonPageGroupA03.AllowTextClipping = False
        Me.RibbonPageGroupA03.ItemLinks.Add(Me.BarButtonItemA03)
        Me.RibbonPageGroupA03.Name = "RibbonPageGroupA03"
        Me.RibbonPageGroupA03.ShowCaptionButton = False
        Me.RibbonPageGroupA03.Text = "Compressors"
        Me.RibbonPageGroupA04.AllowTextClipping = False
        Me.RibbonPageGroupA04.ItemLinks.Add(Me.BarButtonItemA04)
        Me.RibbonPageGroupA04.Name = "RibbonPageGroupA04"
        Me.RibbonPageGroupA04.ShowCaptionButton = False
        Me.RibbonPageGroupA04.Text = "Condensers"
        Me.RibbonPageGroupA05.AllowTextClipping = False
        Me.RibbonPageGroupA05.ItemLinks.Add(Me.BarButtonItemA05)
        Me.RibbonPageGroupA05.Name = "RibbonPageGroupA05"
        Me.RibbonPageGroupA05.ShowCaptionButton = False
        Me.RibbonPageGroupA05.Text = "Level"
        Me.RibbonPageGroupA06.AllowTextClipping = False
        Me.RibbonPageGroupA06.ItemLinks.Add(Me.BarButtonItemA06)
        Me.RibbonPageGroupA06.Name = "RibbonPageGroupA06"
        Me.RibbonPageGroupA06.ShowCaptionButton = False
        Me.RibbonPageGroupA06.Text = "Upload"
        Me.RibbonPageGroupA07.AllowTextClipping = False
        Me.RibbonPageGroupA07.ItemLinks.Add(Me.BarButtonItemA07)
        Me.RibbonPageGroupA07.Name = "RibbonPageGroupA07"
        Me.RibbonPageGroupA07.ShowCaptionButton = False
        Me.RibbonPageGroupA07.Text = "Upload"
        Me.RibbonPageGroupA08.AllowTextClipping = False
        Me.RibbonPageGroupA08.ItemLinks.Add(Me.BarButtonItemA08)
        Me.RibbonPageGroupA08.Name = "RibbonPageGroupA08"
        Me.RibbonPageGroupA08.ShowCaptionButton = False
        Me.RibbonPageGroupA08.Text = "Download"
        Me.RibbonPageGroupA09.AllowTextClipping = False
        Me.RibbonPageGroupA09.ItemLinks.Add(Me.BarButtonItemA09)
        Me.RibbonPageGroupA09.Name = "RibbonPageGroupA09"
        Me.RibbonPageGroupA09.ShowCaptionButton = False
        Me.RibbonPageGroupA09.Text = "Download"
        Me.RibbonPageGroup41.AllowTextClipping = False
        Me.RibbonPageGroup41.ItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonPageGroup41.ItemLinks.Add(Me.BarButtonItemA110)
        Me.RibbonPageGroup41.Name = "RibbonPageGroup41"
        Me.RibbonPageGroup41.ShowCaptionButton = False
        Me.RibbonPageGroup41.Text = "ID"
        Me.RibbonPage3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage3.Appearance.Options.UseFont = True
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup5, Me.RibbonPageGroup7, Me.RibbonPageGroup42})
        Me.RibbonPage3.Image = CType(resources.GetObject("RibbonPage3.Image"), System.Drawing.Image)
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Set Load Shed"
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemA10)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        ToolTipTitleItem3.Text = "Send"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Send the new loadsheding order" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the TempScan"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.RibbonPageGroup2.SuperTip = SuperToolTip3
        Me.RibbonPageGroup2.Text = "TempScan"
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItemA11)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Setup"
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItemA12)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Finish"
        Me.RibbonPageGroup7.AllowTextClipping = False
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItemA13)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Printing"
        Me.RibbonPageGroup42.AllowTextClipping = False
        Me.RibbonPageGroup42.ItemLinks.Add(Me.BarStaticItem4)
        Me.RibbonPageGroup42.ItemLinks.Add(Me.BarButtonItemA111)
        Me.RibbonPageGroup42.Name = "RibbonPageGroup42"
        Me.RibbonPageGroup42.ShowCaptionButton = False
        Me.RibbonPageGroup42.Text = "ID"
        Me.RibbonPage4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage4.Appearance.Options.UseFont = True
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12, Me.RibbonPageGroup14, Me.RibbonPageGroup20, Me.RibbonPageGroup13, Me.RibbonPageGroup19, Me.RibbonPageGroup15, Me.RibbonPageGroup11, Me.RibbonPageGroup10, Me.RibbonPageGroup16, Me.RibbonPageGroup17})
        Me.RibbonPage4.Image = CType(resources.GetObject("RibbonPage4.Image"), System.Drawing.Image)
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "History"
        Me.RibbonPageGroup12.AllowTextClipping = False
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemA14)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemA15)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        Me.RibbonPageGroup12.Text = "Load From TempScan"
        Me.RibbonPageGroup14.AllowTextClipping = False
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItemA16)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = "Channels"
        Me.RibbonPageGroup20.AllowTextClipping = False
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA45, True)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA18)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA17)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA085)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA086)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA087)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA33)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA32)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemA46)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        Me.RibbonPageGroup20.Text = "Graph Display Functions"
        Me.RibbonPageGroup13.AllowTextClipping = False
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItemA19)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItemA28)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        Me.RibbonPageGroup13.Text = "Printing"
        Me.RibbonPageGroup19.AllowTextClipping = False
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItemA20)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItemA493)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        Me.RibbonPageGroup19.Text = "Clear Data Logged"
        Me.RibbonPageGroup15.AllowTextClipping = False
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemA22)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemA24)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemA25)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        Me.RibbonPageGroup15.Text = "Database Files"
        Me.RibbonPageGroup11.AllowTextClipping = False
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItemA44)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItemA23)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        Me.RibbonPageGroup11.Text = "Database Tables"
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItemA42, True)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItemA43)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Display From - To.   Date and Time"
        Me.RibbonPageGroup16.AllowTextClipping = False
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItemA26)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItemA27)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        Me.RibbonPageGroup16.Text = "Channel Display"
        Me.RibbonPageGroup17.AllowTextClipping = False
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItemA076)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItemA077)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        Me.RibbonPageGroup17.Text = "Show Above / Below"
        Me.RibbonPage5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage5.Appearance.Options.UseFont = True
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup18, Me.RibbonPageGroup21, Me.RibbonPageGroup23, Me.RibbonPageGroup24, Me.RibbonPageGroup25, Me.RibbonPageGroup26, Me.RibbonPageGroup28, Me.RibbonPageGroup30, Me.RibbonPageGroup31})
        Me.RibbonPage5.Image = CType(resources.GetObject("RibbonPage5.Image"), System.Drawing.Image)
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Power Used"
        Me.RibbonPageGroup18.AllowTextClipping = False
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItemA054)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItemA055)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        Me.RibbonPageGroup18.Text = "Load From TempScan"
        Me.RibbonPageGroup21.AllowTextClipping = False
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemA058)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemA057)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemA056, True)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemA059)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemA060)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.ShowCaptionButton = False
        Me.RibbonPageGroup21.Text = "Graph Display Functions"
        Me.RibbonPageGroup23.AllowTextClipping = False
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItemA061)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItemA062)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.ShowCaptionButton = False
        Me.RibbonPageGroup23.Text = "Printing"
        Me.RibbonPageGroup24.AllowTextClipping = False
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItemA063)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItemA494)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.ShowCaptionButton = False
        Me.RibbonPageGroup24.Text = "Clear Data Logged"
        Me.RibbonPageGroup25.AllowTextClipping = False
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItemA064)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItemA067)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItemA068)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.ShowCaptionButton = False
        Me.RibbonPageGroup25.Text = "Current"
        Me.RibbonPageGroup26.AllowTextClipping = False
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItemA065)
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItemA066)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        Me.RibbonPageGroup26.ShowCaptionButton = False
        Me.RibbonPageGroup26.Text = "Database Tables"
        Me.RibbonPageGroup28.AllowTextClipping = False
        Me.RibbonPageGroup28.ItemLinks.Add(Me.BarButtonItemA069)
        Me.RibbonPageGroup28.ItemLinks.Add(Me.BarButtonItemA070)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.ShowCaptionButton = False
        Me.RibbonPageGroup28.Text = "Display From - To.   Date and Time"
        Me.RibbonPageGroup30.AllowTextClipping = False
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItemA072, True)
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItemA073)
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItemA080, False, "", "", True)
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItemA079, False, "", "", True)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        Me.RibbonPageGroup30.ShowCaptionButton = False
        Me.RibbonPageGroup30.Text = "Show Above / Below"
        Me.RibbonPageGroup31.AllowTextClipping = False
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItemA071)
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItemA074)
    End Sub
End Class
