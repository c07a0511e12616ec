Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItemA075)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        Me.RibbonPageGroup31.ShowCaptionButton = False
        Me.RibbonPageGroup31.Text = "Max/Min"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage6.Appearance.Options.UseFont = True
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup29, Me.RibbonPageGroup32, Me.RibbonPageGroup33, Me.RibbonPageGroup35, Me.RibbonPageGroup34, Me.RibbonPageGroup43})
        Me.RibbonPage6.Image = CType(resources.GetObject("RibbonPage6.Image"), System.Drawing.Image)
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Alarms"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.AllowTextClipping = False
        Me.RibbonPageGroup29.ItemLinks.Add(Me.BarButtonItemA090)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.BarButtonItemA091)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        Me.RibbonPageGroup29.ShowCaptionButton = False
        Me.RibbonPageGroup29.Text = "Upload From TempScan"
        '
        'RibbonPageGroup32
        '
        Me.RibbonPageGroup32.AllowTextClipping = False
        Me.RibbonPageGroup32.ItemLinks.Add(Me.BarButtonItemA092)
        Me.RibbonPageGroup32.ItemLinks.Add(Me.BarButtonItemA093)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        Me.RibbonPageGroup32.ShowCaptionButton = False
        Me.RibbonPageGroup32.Text = "Printing"
        '
        'RibbonPageGroup33
        '
        Me.RibbonPageGroup33.AllowTextClipping = False
        Me.RibbonPageGroup33.ItemLinks.Add(Me.BarButtonItemA094)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        Me.RibbonPageGroup33.ShowCaptionButton = False
        Me.RibbonPageGroup33.Text = "TempScan"
        '
        'RibbonPageGroup35
        '
        Me.RibbonPageGroup35.AllowTextClipping = False
        Me.RibbonPageGroup35.ItemLinks.Add(Me.BarButtonItemA098)
        Me.RibbonPageGroup35.Name = "RibbonPageGroup35"
        Me.RibbonPageGroup35.ShowCaptionButton = False
        Me.RibbonPageGroup35.Text = "Database"
        '
        'RibbonPageGroup34
        '
        Me.RibbonPageGroup34.AllowTextClipping = False
        Me.RibbonPageGroup34.ItemLinks.Add(Me.BarButtonItemA095)
        Me.RibbonPageGroup34.ItemLinks.Add(Me.BarButtonItemA097)
        Me.RibbonPageGroup34.Name = "RibbonPageGroup34"
        Me.RibbonPageGroup34.ShowCaptionButton = False
        Me.RibbonPageGroup34.Text = "Shadeing && No. of Alarms"
        '
        'RibbonPageGroup43
        '
        Me.RibbonPageGroup43.AllowTextClipping = False
        Me.RibbonPageGroup43.ItemLinks.Add(Me.BarStaticItem5)
        Me.RibbonPageGroup43.ItemLinks.Add(Me.BarButtonItemA112)
        Me.RibbonPageGroup43.Name = "RibbonPageGroup43"
        Me.RibbonPageGroup43.ShowCaptionButton = False
        Me.RibbonPageGroup43.Text = "ID"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage7.Appearance.Options.UseFont = True
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup36, Me.RibbonPageGroup37, Me.RibbonPageGroup52, Me.RibbonPageGroup50, Me.RibbonPageGroup44, Me.RibbonPageGroup56, Me.RibbonPageGroup58, Me.RibbonPageGroup57, Me.RibbonPageGroup60, Me.RibbonPageGroup59, Me.RibbonPageGroup61, Me.RibbonPageGroup62})
        Me.RibbonPage7.Image = CType(resources.GetObject("RibbonPage7.Image"), System.Drawing.Image)
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Room Status"
        '
        'RibbonPageGroup36
        '
        Me.RibbonPageGroup36.AllowTextClipping = False
        Me.RibbonPageGroup36.ItemLinks.Add(Me.BarButtonItemA100)
        Me.RibbonPageGroup36.ItemLinks.Add(Me.BarButtonItemA101)
        Me.RibbonPageGroup36.Name = "RibbonPageGroup36"
        Me.RibbonPageGroup36.ShowCaptionButton = False
        Me.RibbonPageGroup36.Text = "Views"
        '
        'RibbonPageGroup37
        '
        Me.RibbonPageGroup37.AllowTextClipping = False
        Me.RibbonPageGroup37.ItemLinks.Add(Me.BarButtonItemA116, True)
        Me.RibbonPageGroup37.ItemLinks.Add(Me.BarButtonItemA102)
        Me.RibbonPageGroup37.Name = "RibbonPageGroup37"
        Me.RibbonPageGroup37.ShowCaptionButton = False
        Me.RibbonPageGroup37.Text = "Time to Next and Last Update"
        '
        'RibbonPageGroup52
        '
        Me.RibbonPageGroup52.AllowTextClipping = False
        Me.RibbonPageGroup52.ItemLinks.Add(Me.BarStaticItem11)
        Me.RibbonPageGroup52.ItemLinks.Add(Me.BarEditItem11)
        Me.RibbonPageGroup52.Name = "RibbonPageGroup52"
        Me.RibbonPageGroup52.ShowCaptionButton = False
        Me.RibbonPageGroup52.Text = "Communications"
        '
        'RibbonPageGroup50
        '
        Me.RibbonPageGroup50.AllowTextClipping = False
        Me.RibbonPageGroup50.ItemLinks.Add(Me.BarButtonItemA122)
        Me.RibbonPageGroup50.Name = "RibbonPageGroup50"
        Me.RibbonPageGroup50.ShowCaptionButton = False
        Me.RibbonPageGroup50.Text = "Channel Display"
        '
        'RibbonPageGroup44
        '
        Me.RibbonPageGroup44.AllowTextClipping = False
        Me.RibbonPageGroup44.ItemLinks.Add(Me.BarStaticItem6)
        Me.RibbonPageGroup44.ItemLinks.Add(Me.BarButtonItemA113)
        Me.RibbonPageGroup44.Name = "RibbonPageGroup44"
        Me.RibbonPageGroup44.ShowCaptionButton = False
        Me.RibbonPageGroup44.Text = "ID"
        '
        'RibbonPageGroup56
        '
        Me.RibbonPageGroup56.AllowTextClipping = False
        Me.RibbonPageGroup56.ItemLinks.Add(Me.BarButtonItemA146)
        Me.RibbonPageGroup56.ItemLinks.Add(Me.BarButtonItemA147)
        Me.RibbonPageGroup56.Name = "RibbonPageGroup56"
        Me.RibbonPageGroup56.ShowCaptionButton = False
        Me.RibbonPageGroup56.Text = "Print Graphic"
        '
        'RibbonPageGroup58
        '
        Me.RibbonPageGroup58.AllowTextClipping = False
        Me.RibbonPageGroup58.ItemLinks.Add(Me.BarButtonItemA140)
        Me.RibbonPageGroup58.ItemLinks.Add(Me.BarButtonItemA141)
        Me.RibbonPageGroup58.Name = "RibbonPageGroup58"
        Me.RibbonPageGroup58.ShowCaptionButton = False
        Me.RibbonPageGroup58.Text = "Lock/Unlock Panels"
        '
        'RibbonPageGroup57
        '
        Me.RibbonPageGroup57.AllowTextClipping = False
        Me.RibbonPageGroup57.ItemLinks.Add(Me.BarEditItem19)
        Me.RibbonPageGroup57.Name = "RibbonPageGroup57"
        Me.RibbonPageGroup57.ShowCaptionButton = False
        Me.RibbonPageGroup57.Text = "Place a Panel"
        '
        'RibbonPageGroup60
        '
        Me.RibbonPageGroup60.AllowTextClipping = False
        Me.RibbonPageGroup60.ItemLinks.Add(Me.BarEditItem22)
        Me.RibbonPageGroup60.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup60.Name = "RibbonPageGroup60"
        Me.RibbonPageGroup60.ShowCaptionButton = False
        Me.RibbonPageGroup60.Text = "Set Grid"
        '
        'RibbonPageGroup59
        '
        Me.RibbonPageGroup59.AllowTextClipping = False
        Me.RibbonPageGroup59.ItemLinks.Add(Me.BarButtonItemA145)
        Me.RibbonPageGroup59.Name = "RibbonPageGroup59"
        Me.RibbonPageGroup59.ShowCaptionButton = False
        Me.RibbonPageGroup59.Text = "Tabs"
        '
        'RibbonPageGroup61
        '
        Me.RibbonPageGroup61.ItemLinks.Add(Me.BarButtonItemA142)
        Me.RibbonPageGroup61.Name = "RibbonPageGroup61"
        Me.RibbonPageGroup61.Text = "Save"
        '
        'RibbonPageGroup62
        '
        Me.RibbonPageGroup62.AllowTextClipping = False
        Me.RibbonPageGroup62.ItemLinks.Add(Me.BarButtonItemA143)
        Me.RibbonPageGroup62.Name = "RibbonPageGroup62"
        Me.RibbonPageGroup62.ShowCaptionButton = False
        Me.RibbonPageGroup62.Text = "Delete."
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage8.Appearance.Options.UseFont = True
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup38, Me.RibbonPageGroup53, Me.RibbonPageGroup51, Me.RibbonPageGroup45, Me.RibbonPageGroup55})
        Me.RibbonPage8.Image = CType(resources.GetObject("RibbonPage8.Image"), System.Drawing.Image)
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "Multi Temp Rooms"
        '
        'RibbonPageGroup38
        '
        Me.RibbonPageGroup38.AllowTextClipping = False
        Me.RibbonPageGroup38.ItemLinks.Add(Me.BarButtonItemA117)
        Me.RibbonPageGroup38.ItemLinks.Add(Me.BarButtonItemA103)
        Me.RibbonPageGroup38.Name = "RibbonPageGroup38"
        Me.RibbonPageGroup38.ShowCaptionButton = False
        Me.RibbonPageGroup38.Text = "Time to Next and Last Update"
        '
        'RibbonPageGroup53
        '
        Me.RibbonPageGroup53.AllowTextClipping = False
        Me.RibbonPageGroup53.ItemLinks.Add(Me.BarStaticItem12)
        Me.RibbonPageGroup53.ItemLinks.Add(Me.BarEditItem12)
        Me.RibbonPageGroup53.Name = "RibbonPageGroup53"
        Me.RibbonPageGroup53.ShowCaptionButton = False
        Me.RibbonPageGroup53.Text = "Communications"
        '
        'RibbonPageGroup51
        '
        Me.RibbonPageGroup51.AllowTextClipping = False
        Me.RibbonPageGroup51.ItemLinks.Add(Me.BarButtonItemA123)
        Me.RibbonPageGroup51.Name = "RibbonPageGroup51"
        Me.RibbonPageGroup51.ShowCaptionButton = False
        Me.RibbonPageGroup51.Text = "Channel Display"
        '
        'RibbonPageGroup45
        '
        Me.RibbonPageGroup45.AllowTextClipping = False
        Me.RibbonPageGroup45.ItemLinks.Add(Me.BarStaticItem7)
        Me.RibbonPageGroup45.ItemLinks.Add(Me.BarButtonItemA114)
        Me.RibbonPageGroup45.Name = "RibbonPageGroup45"
        Me.RibbonPageGroup45.ShowCaptionButton = False
        Me.RibbonPageGroup45.Text = "ID"
        '
        'RibbonPageGroup55
        '
        Me.RibbonPageGroup55.AllowTextClipping = False
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarButtonItemA130)
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarEditItem14)
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarEditItem15)
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarButtonItemA132)
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarButtonItemA133)
        Me.RibbonPageGroup55.ItemLinks.Add(Me.BarButtonItemA131)
        Me.RibbonPageGroup55.Name = "RibbonPageGroup55"
        Me.RibbonPageGroup55.ShowCaptionButton = False
        Me.RibbonPageGroup55.Text = "Setting up Channels"
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RibbonPage9.Appearance.Options.UseFont = True
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup47, Me.RibbonPageGroup40, Me.RibbonPageGroup54, Me.RibbonPageGroup46, Me.RibbonPageGroup63, Me.RibbonPageGroup64, Me.RibbonPageGroup65, Me.RibbonPageGroup66, Me.RibbonPageGroup67, Me.RibbonPageGroup68, Me.RibbonPageGroup69})
        Me.RibbonPage9.Image = CType(resources.GetObject("RibbonPage9.Image"), System.Drawing.Image)
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "Compressor/Condenser Status"
        '
        'RibbonPageGroup47
        '
        Me.RibbonPageGroup47.AllowTextClipping = False
        Me.RibbonPageGroup47.ItemLinks.Add(Me.BarButtonItemA120)
        Me.RibbonPageGroup47.ItemLinks.Add(Me.BarButtonItemA121)
        Me.RibbonPageGroup47.ItemLinks.Add(Me.BarButtonItemA134)
        Me.RibbonPageGroup47.Name = "RibbonPageGroup47"
        Me.RibbonPageGroup47.ShowCaptionButton = False
        Me.RibbonPageGroup47.Text = "Views"
        '
        'RibbonPageGroup40
        '
        Me.RibbonPageGroup40.AllowTextClipping = False
        Me.RibbonPageGroup40.ItemLinks.Add(Me.BarButtonItemA118)
        Me.RibbonPageGroup40.ItemLinks.Add(Me.BarButtonItemA104)
        Me.RibbonPageGroup40.Name = "RibbonPageGroup40"
        Me.RibbonPageGroup40.ShowCaptionButton = False
        Me.RibbonPageGroup40.Text = "Time to Next and Last Update"
        '
        'RibbonPageGroup54
        '
        Me.RibbonPageGroup54.AllowTextClipping = False
        Me.RibbonPageGroup54.ItemLinks.Add(Me.BarStaticItem13)
        Me.RibbonPageGroup54.ItemLinks.Add(Me.BarEditItem13)
        Me.RibbonPageGroup54.Name = "RibbonPageGroup54"
        Me.RibbonPageGroup54.ShowCaptionButton = False
        Me.RibbonPageGroup54.Text = "Communications"
        '
        'RibbonPageGroup46
        '
        Me.RibbonPageGroup46.AllowTextClipping = False
        Me.RibbonPageGroup46.ItemLinks.Add(Me.BarStaticItem8)
        Me.RibbonPageGroup46.ItemLinks.Add(Me.BarButtonItemA115)
        Me.RibbonPageGroup46.Name = "RibbonPageGroup46"
        Me.RibbonPageGroup46.ShowCaptionButton = False
        Me.RibbonPageGroup46.Text = "ID"
        '
        'RibbonPageGroup63
        '
        Me.RibbonPageGroup63.AllowTextClipping = False
        Me.RibbonPageGroup63.ItemLinks.Add(Me.BarButtonItemA150)
        Me.RibbonPageGroup63.ItemLinks.Add(Me.BarButtonItemA151)
        Me.RibbonPageGroup63.Name = "RibbonPageGroup63"
        Me.RibbonPageGroup63.ShowCaptionButton = False
        Me.RibbonPageGroup63.Text = "Print Graphic."
        '
        'RibbonPageGroup64
        '
        Me.RibbonPageGroup64.AllowTextClipping = False
        Me.RibbonPageGroup64.ItemLinks.Add(Me.BarButtonItemA152)
        Me.RibbonPageGroup64.ItemLinks.Add(Me.BarButtonItemA153)
        Me.RibbonPageGroup64.Name = "RibbonPageGroup64"
        Me.RibbonPageGroup64.ShowCaptionButton = False
        Me.RibbonPageGroup64.Text = "Lock/Unlock Panels"
        '
        'RibbonPageGroup65
        '
        Me.RibbonPageGroup65.AllowTextClipping = False
        Me.RibbonPageGroup65.ItemLinks.Add(Me.BarEditItem20)
        Me.RibbonPageGroup65.Name = "RibbonPageGroup65"
        Me.RibbonPageGroup65.ShowCaptionButton = False
        Me.RibbonPageGroup65.Text = "Place a Panel"
        '
        'RibbonPageGroup66
        '
        Me.RibbonPageGroup66.AllowTextClipping = False
        Me.RibbonPageGroup66.ItemLinks.Add(Me.BarEditItem16)
        Me.RibbonPageGroup66.ItemLinks.Add(Me.BarCheckItem2)
        Me.RibbonPageGroup66.Name = "RibbonPageGroup66"
        Me.RibbonPageGroup66.ShowCaptionButton = False
        Me.RibbonPageGroup66.Text = "Set Grid"
        '
        'RibbonPageGroup67
        '
        Me.RibbonPageGroup67.AllowTextClipping = False
        Me.RibbonPageGroup67.ItemLinks.Add(Me.BarButtonItemA154)
        Me.RibbonPageGroup67.Name = "RibbonPageGroup67"
        Me.RibbonPageGroup67.ShowCaptionButton = False
        Me.RibbonPageGroup67.Text = "Tabs"
        '
        'RibbonPageGroup68
        '
        Me.RibbonPageGroup68.AllowTextClipping = False
        Me.RibbonPageGroup68.ItemLinks.Add(Me.BarButtonItemA155)
        Me.RibbonPageGroup68.Name = "RibbonPageGroup68"
        Me.RibbonPageGroup68.ShowCaptionButton = False
        Me.RibbonPageGroup68.Text = "Save"
        '
        'RibbonPageGroup69
        '
        Me.RibbonPageGroup69.AllowTextClipping = False
        Me.RibbonPageGroup69.ItemLinks.Add(Me.BarButtonItemA156)
        Me.RibbonPageGroup69.Name = "RibbonPageGroup69"
        Me.RibbonPageGroup69.ShowCaptionButton = False
        Me.RibbonPageGroup69.Text = "Delete"
        '
        'ImageCollection16
        '
        Me.ImageCollection16.ImageStream = CType(resources.GetObject("ImageCollection16.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection16.InsertGalleryImage("add_16x16.png", "images/actions/add_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/add_16x16.png"), 0)
        Me.ImageCollection16.Images.SetKeyName(0, "add_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("addfile_16x16.png", "images/actions/addfile_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/addfile_16x16.png"), 1)
        Me.ImageCollection16.Images.SetKeyName(1, "addfile_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("additem_16x16.png", "images/actions/additem_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/additem_16x16.png"), 2)
        Me.ImageCollection16.Images.SetKeyName(2, "additem_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("apply_16x16.png", "images/actions/apply_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/apply_16x16.png"), 3)
        Me.ImageCollection16.Images.SetKeyName(3, "apply_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("cancel_16x16.png", "images/actions/cancel_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/cancel_16x16.png"), 4)
        Me.ImageCollection16.Images.SetKeyName(4, "cancel_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("clear_16x16.png", "images/actions/clear_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clear_16x16.png"), 5)
        Me.ImageCollection16.Images.SetKeyName(5, "clear_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("clearformatting_16x16.png", "images/actions/clearformatting_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearformatting_16x16.png"), 6)
        Me.ImageCollection16.Images.SetKeyName(6, "clearformatting_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("cleartablestyle_16x16.png", "images/actions/cleartablestyle_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/cleartablestyle_16x16.png"), 7)
        Me.ImageCollection16.Images.SetKeyName(7, "cleartablestyle_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("clip_16x16.png", "images/actions/clip_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clip_16x16.png"), 8)
        Me.ImageCollection16.Images.SetKeyName(8, "clip_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("close_16x16.png", "images/actions/close_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/close_16x16.png"), 9)
        Me.ImageCollection16.Images.SetKeyName(9, "close_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("convert_16x16.png", "images/actions/convert_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/convert_16x16.png"), 10)
        Me.ImageCollection16.Images.SetKeyName(10, "convert_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("converttorange_16x16.png", "images/actions/converttorange_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/converttorange_16x16.png"), 11)
        Me.ImageCollection16.Images.SetKeyName(11, "converttorange_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletelist_16x16.png", "images/actions/deletelist_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/deletelist_16x16.png"), 12)
        Me.ImageCollection16.Images.SetKeyName(12, "deletelist_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletelist2_16x16.png", "images/actions/deletelist2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/deletelist2_16x16.png"), 13)
        Me.ImageCollection16.Images.SetKeyName(13, "deletelist2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("down_16x16.png", "images/actions/down_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/down_16x16.png"), 14)
        Me.ImageCollection16.Images.SetKeyName(14, "down_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("download_16x16.png", "images/actions/download_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/download_16x16.png"), 15)
        Me.ImageCollection16.Images.SetKeyName(15, "download_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("editname_16x16.png", "images/actions/editname_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/editname_16x16.png"), 16)
        Me.ImageCollection16.Images.SetKeyName(16, "editname_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("fill_16x16.png", "images/actions/fill_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/fill_16x16.png"), 17)
        Me.ImageCollection16.Images.SetKeyName(17, "fill_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("formatastable_16x16.png", "images/actions/formatastable_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/formatastable_16x16.png"), 18)
        Me.ImageCollection16.Images.SetKeyName(18, "formatastable_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("group_16x16.png", "images/actions/group_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/group_16x16.png"), 19)
        Me.ImageCollection16.Images.SetKeyName(19, "group_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("group2_16x16.png", "images/actions/group2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/group2_16x16.png"), 20)
        Me.ImageCollection16.Images.SetKeyName(20, "group2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("hide_16x16.png", "images/actions/hide_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/hide_16x16.png"), 21)
        Me.ImageCollection16.Images.SetKeyName(21, "hide_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("importimage_16x16.png", "images/actions/importimage_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/importimage_16x16.png"), 22)
        Me.ImageCollection16.Images.SetKeyName(22, "importimage_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insert_16x16.png", "images/actions/insert_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/insert_16x16.png"), 23)
        Me.ImageCollection16.Images.SetKeyName(23, "insert_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("left_16x16.png", "images/actions/left_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/left_16x16.png"), 24)
        Me.ImageCollection16.Images.SetKeyName(24, "left_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("loadfrom_16x16.png", "images/actions/loadfrom_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/loadfrom_16x16.png"), 25)
        Me.ImageCollection16.Images.SetKeyName(25, "loadfrom_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("merge_16x16.png", "images/actions/merge_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/merge_16x16.png"), 26)
        Me.ImageCollection16.Images.SetKeyName(26, "merge_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("new_16x16.png", "images/actions/new_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/new_16x16.png"), 27)
        Me.ImageCollection16.Images.SetKeyName(27, "new_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("newtablestyle_16x16.png", "images/actions/newtablestyle_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/newtablestyle_16x16.png"), 28)
        Me.ImageCollection16.Images.SetKeyName(28, "newtablestyle_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("open_16x16.png", "images/actions/open_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/open_16x16.png"), 29)
        Me.ImageCollection16.Images.SetKeyName(29, "open_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("open2_16x16.png", "images/actions/open2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/open2_16x16.png"), 30)
        Me.ImageCollection16.Images.SetKeyName(30, "open2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("openhyperlink_16x16.png", "images/actions/openhyperlink_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/openhyperlink_16x16.png"), 31)
        Me.ImageCollection16.Images.SetKeyName(31, "openhyperlink_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("reading_16x16.png", "images/actions/reading_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/reading_16x16.png"), 32)
        Me.ImageCollection16.Images.SetKeyName(32, "reading_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("refresh_16x16.png", "images/actions/refresh_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/refresh_16x16.png"), 33)
        Me.ImageCollection16.Images.SetKeyName(33, "refresh_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("refresh2_16x16.png", "images/actions/refresh2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/refresh2_16x16.png"), 34)
        Me.ImageCollection16.Images.SetKeyName(34, "refresh2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("remove_16x16.png", "images/actions/remove_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/remove_16x16.png"), 35)
        Me.ImageCollection16.Images.SetKeyName(35, "remove_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("removeitem_16x16.png", "images/actions/removeitem_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/removeitem_16x16.png"), 36)
        Me.ImageCollection16.Images.SetKeyName(36, "removeitem_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("reset_16x16.png", "images/actions/reset_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/reset_16x16.png"), 37)
        Me.ImageCollection16.Images.SetKeyName(37, "reset_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("reset2_16x16.png", "images/actions/reset2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/reset2_16x16.png"), 38)
        Me.ImageCollection16.Images.SetKeyName(38, "reset2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("right_16x16.png", "images/actions/right_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/right_16x16.png"), 39)
        Me.ImageCollection16.Images.SetKeyName(39, "right_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("selectall_16x16.png", "images/actions/selectall_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/selectall_16x16.png"), 40)
        Me.ImageCollection16.Images.SetKeyName(40, "selectall_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("selectall2_16x16.png", "images/actions/selectall2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/selectall2_16x16.png"), 41)
        Me.ImageCollection16.Images.SetKeyName(41, "selectall2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("show_16x16.png", "images/actions/show_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/show_16x16.png"), 42)
        Me.ImageCollection16.Images.SetKeyName(42, "show_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("squeeze_16x16.png", "images/actions/squeeze_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/squeeze_16x16.png"), 43)
        Me.ImageCollection16.Images.SetKeyName(43, "squeeze_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("stretch_16x16.png", "images/actions/stretch_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/stretch_16x16.png"), 44)
        Me.ImageCollection16.Images.SetKeyName(44, "stretch_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("switchrowcolumn_16x16.png", "images/actions/switchrowcolumn_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/switchrowcolumn_16x16.png"), 45)
        Me.ImageCollection16.Images.SetKeyName(45, "switchrowcolumn_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("trash_16x16.png", "images/actions/trash_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/trash_16x16.png"), 46)
        Me.ImageCollection16.Images.SetKeyName(46, "trash_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("up2_16x16.png", "images/actions/up2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/up2_16x16.png"), 47)
        Me.ImageCollection16.Images.SetKeyName(47, "up2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontalbottom_16x16.png", "images/alignment/alignhorizontalbottom_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontalbottom_16x16.png"), 48)
        Me.ImageCollection16.Images.SetKeyName(48, "alignhorizontalbottom_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontalbottom2_16x16.png", "images/alignment/alignhorizontalbottom2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontalbottom2_16x16.png"), 49)
        Me.ImageCollection16.Images.SetKeyName(49, "alignhorizontalbottom2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontalcenter_16x16.png", "images/alignment/alignhorizontalcenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontalcenter_16x16.png"), 50)
        Me.ImageCollection16.Images.SetKeyName(50, "alignhorizontalcenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontalcenter2_16x16.png", "images/alignment/alignhorizontalcenter2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontalcenter2_16x16.png"), 51)
        Me.ImageCollection16.Images.SetKeyName(51, "alignhorizontalcenter2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontaltop_16x16.png", "images/alignment/alignhorizontaltop_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontaltop_16x16.png"), 52)
        Me.ImageCollection16.Images.SetKeyName(52, "alignhorizontaltop_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignhorizontaltop2_16x16.png", "images/alignment/alignhorizontaltop2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignhorizontaltop2_16x16.png"), 53)
        Me.ImageCollection16.Images.SetKeyName(53, "alignhorizontaltop2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalcenter_16x16.png", "images/alignment/alignverticalcenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalcenter_16x16.png"), 54)
        Me.ImageCollection16.Images.SetKeyName(54, "alignverticalcenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalcenter2_16x16.png", "images/alignment/alignverticalcenter2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalcenter2_16x16.png"), 55)
        Me.ImageCollection16.Images.SetKeyName(55, "alignverticalcenter2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalleft_16x16.png", "images/alignment/alignverticalleft_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalleft_16x16.png"), 56)
        Me.ImageCollection16.Images.SetKeyName(56, "alignverticalleft_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalleft2_16x16.png", "images/alignment/alignverticalleft2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalleft2_16x16.png"), 57)
        Me.ImageCollection16.Images.SetKeyName(57, "alignverticalleft2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalright_16x16.png", "images/alignment/alignverticalright_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalright_16x16.png"), 58)
        Me.ImageCollection16.Images.SetKeyName(58, "alignverticalright_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("alignverticalright2_16x16.png", "images/alignment/alignverticalright2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/alignverticalright2_16x16.png"), 59)
        Me.ImageCollection16.Images.SetKeyName(59, "alignverticalright2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("contentarrangeincolums_16x16.png", "images/alignment/contentarrangeincolums_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/contentarrangeincolums_16x16.png"), 60)
        Me.ImageCollection16.Images.SetKeyName(60, "contentarrangeincolums_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("contentarrangeinrows_16x16.png", "images/alignment/contentarrangeinrows_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/contentarrangeinrows_16x16.png"), 61)
        Me.ImageCollection16.Images.SetKeyName(61, "contentarrangeinrows_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("contentautoarrange_16x16.png", "images/alignment/contentautoarrange_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/contentautoarrange_16x16.png"), 62)
        Me.ImageCollection16.Images.SetKeyName(62, "contentautoarrange_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("mergeacross_16x16.png", "images/alignment/mergeacross_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/mergeacross_16x16.png"), 63)
        Me.ImageCollection16.Images.SetKeyName(63, "mergeacross_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("mergecells_16x16.png", "images/alignment/mergecells_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/mergecells_16x16.png"), 64)
        Me.ImageCollection16.Images.SetKeyName(64, "mergecells_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("mergecenter_16x16.png", "images/alignment/mergecenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/mergecenter_16x16.png"), 65)
        Me.ImageCollection16.Images.SetKeyName(65, "mergecenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("unmergecells_16x16.png", "images/alignment/unmergecells_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/unmergecells_16x16.png"), 66)
        Me.ImageCollection16.Images.SetKeyName(66, "unmergecells_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("wraptext2_16x16.png", "images/alignment/wraptext2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/alignment/wraptext2_16x16.png"), 67)
        Me.ImageCollection16.Images.SetKeyName(67, "wraptext2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("dropandhighlowlines_16x16.png", "images/analysis/dropandhighlowlines_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/dropandhighlowlines_16x16.png"), 68)
        Me.ImageCollection16.Images.SetKeyName(68, "dropandhighlowlines_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("droplines_16x16.png", "images/analysis/droplines_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/droplines_16x16.png"), 69)
        Me.ImageCollection16.Images.SetKeyName(69, "droplines_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("errorbars_16x16.png", "images/analysis/errorbars_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/errorbars_16x16.png"), 70)
        Me.ImageCollection16.Images.SetKeyName(70, "errorbars_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("errorbarsnone_16x16.png", "images/analysis/errorbarsnone_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/errorbarsnone_16x16.png"), 71)
        Me.ImageCollection16.Images.SetKeyName(71, "errorbarsnone_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("errorbarspercentage_16x16.png", "images/analysis/errorbarspercentage_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/errorbarspercentage_16x16.png"), 72)
        Me.ImageCollection16.Images.SetKeyName(72, "errorbarspercentage_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("errorbarsstandarddeviation_16x16.png", "images/analysis/errorbarsstandarddeviation_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/errorbarsstandarddeviation_16x16.png"), 73)
        Me.ImageCollection16.Images.SetKeyName(73, "errorbarsstandarddeviation_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("highlowlines_16x16.png", "images/analysis/highlowlines_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/highlowlines_16x16.png"), 74)
        Me.ImageCollection16.Images.SetKeyName(74, "highlowlines_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("linestyle_16x16.png", "images/analysis/linestyle_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/linestyle_16x16.png"), 75)
        Me.ImageCollection16.Images.SetKeyName(75, "linestyle_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("nonelines_16x16.png", "images/analysis/nonelines_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/nonelines_16x16.png"), 76)
        Me.ImageCollection16.Images.SetKeyName(76, "nonelines_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("serieslines_16x16.png", "images/analysis/serieslines_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/serieslines_16x16.png"), 77)
        Me.ImageCollection16.Images.SetKeyName(77, "serieslines_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("updownbars_16x16.png", "images/analysis/updownbars_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/updownbars_16x16.png"), 78)
        Me.ImageCollection16.Images.SetKeyName(78, "updownbars_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("updownbarsnone_16x16.png", "images/analysis/updownbarsnone_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/analysis/updownbarsnone_16x16.png"), 79)
        Me.ImageCollection16.Images.SetKeyName(79, "updownbarsnone_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("colormixer_16x16.png", "images/appearance/colormixer_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/appearance/colormixer_16x16.png"), 80)
        Me.ImageCollection16.Images.SetKeyName(80, "colormixer_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("globalcolorscheme_16x16.png", "images/appearance/globalcolorscheme_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/appearance/globalcolorscheme_16x16.png"), 81)
        Me.ImageCollection16.Images.SetKeyName(81, "globalcolorscheme_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("loadtheme_16x16.png", "images/appearance/loadtheme_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/appearance/loadtheme_16x16.png"), 82)
        Me.ImageCollection16.Images.SetKeyName(82, "loadtheme_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("localcolorscheme_16x16.png", "images/appearance/localcolorscheme_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/appearance/localcolorscheme_16x16.png"), 83)
        Me.ImageCollection16.Images.SetKeyName(83, "localcolorscheme_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("savetheme_16x16.png", "images/appearance/savetheme_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/appearance/savetheme_16x16.png"), 84)
        Me.ImageCollection16.Images.SetKeyName(84, "savetheme_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("behindtext_16x16.png", "images/arrange/behindtext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/behindtext_16x16.png"), 85)
        Me.ImageCollection16.Images.SetKeyName(85, "behindtext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bringforward_16x16.png", "images/arrange/bringforward_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/bringforward_16x16.png"), 86)
        Me.ImageCollection16.Images.SetKeyName(86, "bringforward_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bringtofront_16x16.png", "images/arrange/bringtofront_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/bringtofront_16x16.png"), 87)
        Me.ImageCollection16.Images.SetKeyName(87, "bringtofront_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bringtofrontoftext_16x16.png", "images/arrange/bringtofrontoftext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/bringtofrontoftext_16x16.png"), 88)
        Me.ImageCollection16.Images.SetKeyName(88, "bringtofrontoftext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("editwrappoints_16x16.png", "images/arrange/editwrappoints_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/editwrappoints_16x16.png"), 89)
        Me.ImageCollection16.Images.SetKeyName(89, "editwrappoints_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("infrontoftext_16x16.png", "images/arrange/infrontoftext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/infrontoftext_16x16.png"), 90)
        Me.ImageCollection16.Images.SetKeyName(90, "infrontoftext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("inlinewithtext_16x16.png", "images/arrange/inlinewithtext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/inlinewithtext_16x16.png"), 91)
        Me.ImageCollection16.Images.SetKeyName(91, "inlinewithtext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("morelayoutoptions_16x16.png", "images/arrange/morelayoutoptions_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/morelayoutoptions_16x16.png"), 92)
        Me.ImageCollection16.Images.SetKeyName(92, "morelayoutoptions_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sendbackward_16x16.png", "images/arrange/sendbackward_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/sendbackward_16x16.png"), 93)
        Me.ImageCollection16.Images.SetKeyName(93, "sendbackward_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sendbehindtext_16x16.png", "images/arrange/sendbehindtext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/sendbehindtext_16x16.png"), 94)
        Me.ImageCollection16.Images.SetKeyName(94, "sendbehindtext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sendtoback_16x16.png", "images/arrange/sendtoback_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/sendtoback_16x16.png"), 95)
        Me.ImageCollection16.Images.SetKeyName(95, "sendtoback_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("square_16x16.png", "images/arrange/square_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/square_16x16.png"), 96)
        Me.ImageCollection16.Images.SetKeyName(96, "square_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("through_16x16.png", "images/arrange/through_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/through_16x16.png"), 97)
        Me.ImageCollection16.Images.SetKeyName(97, "through_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("tight_16x16.png", "images/arrange/tight_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/tight_16x16.png"), 98)
        Me.ImageCollection16.Images.SetKeyName(98, "tight_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("topandbottom_16x16.png", "images/arrange/topandbottom_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/topandbottom_16x16.png"), 99)
        Me.ImageCollection16.Images.SetKeyName(99, "topandbottom_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_bottomcenter_16x16.png", "images/arrange/withtextwrapping_bottomcenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_bottomcenter_16x16.png"), 100)
        Me.ImageCollection16.Images.SetKeyName(100, "withtextwrapping_bottomcenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_bottomleft_16x16.png", "images/arrange/withtextwrapping_bottomleft_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_bottomleft_16x16.png"), 101)
        Me.ImageCollection16.Images.SetKeyName(101, "withtextwrapping_bottomleft_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_bottomright_16x16.png", "images/arrange/withtextwrapping_bottomright_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_bottomright_16x16.png"), 102)
        Me.ImageCollection16.Images.SetKeyName(102, "withtextwrapping_bottomright_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_centercenter_16x16.png", "images/arrange/withtextwrapping_centercenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_centercenter_16x16.png"), 103)
        Me.ImageCollection16.Images.SetKeyName(103, "withtextwrapping_centercenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_centerleft_16x16.png", "images/arrange/withtextwrapping_centerleft_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_centerleft_16x16.png"), 104)
        Me.ImageCollection16.Images.SetKeyName(104, "withtextwrapping_centerleft_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_centerright_16x16.png", "images/arrange/withtextwrapping_centerright_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_centerright_16x16.png"), 105)
        Me.ImageCollection16.Images.SetKeyName(105, "withtextwrapping_centerright_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_topcenter_16x16.png", "images/arrange/withtextwrapping_topcenter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_topcenter_16x16.png"), 106)
        Me.ImageCollection16.Images.SetKeyName(106, "withtextwrapping_topcenter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_topleft_16x16.png", "images/arrange/withtextwrapping_topleft_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_topleft_16x16.png"), 107)
        Me.ImageCollection16.Images.SetKeyName(107, "withtextwrapping_topleft_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("withtextwrapping_topright_16x16.png", "images/arrange/withtextwrapping_topright_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/withtextwrapping_topright_16x16.png"), 108)
        Me.ImageCollection16.Images.SetKeyName(108, "withtextwrapping_topright_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("wraptext_16x16.png", "images/arrange/wraptext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrange/wraptext_16x16.png"), 109)
        Me.ImageCollection16.Images.SetKeyName(109, "wraptext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("doublefirst_16x16.png", "images/arrows/doublefirst_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/doublefirst_16x16.png"), 110)
        Me.ImageCollection16.Images.SetKeyName(110, "doublefirst_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("doublelast_16x16.png", "images/arrows/doublelast_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/doublelast_16x16.png"), 111)
        Me.ImageCollection16.Images.SetKeyName(111, "doublelast_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("doublenext_16x16.png", "images/arrows/doublenext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/doublenext_16x16.png"), 112)
        Me.ImageCollection16.Images.SetKeyName(112, "doublenext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("doubleprev_16x16.png", "images/arrows/doubleprev_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/doubleprev_16x16.png"), 113)
        Me.ImageCollection16.Images.SetKeyName(113, "doubleprev_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("first_16x16.png", "images/arrows/first_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/first_16x16.png"), 114)
        Me.ImageCollection16.Images.SetKeyName(114, "first_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("last_16x16.png", "images/arrows/last_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/last_16x16.png"), 115)
        Me.ImageCollection16.Images.SetKeyName(115, "last_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("movedown_16x16.png", "images/arrows/movedown_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/movedown_16x16.png"), 116)
        Me.ImageCollection16.Images.SetKeyName(116, "movedown_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("moveup_16x16.png", "images/arrows/moveup_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/moveup_16x16.png"), 117)
        Me.ImageCollection16.Images.SetKeyName(117, "moveup_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("next_16x16.png", "images/arrows/next_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/next_16x16.png"), 118)
        Me.ImageCollection16.Images.SetKeyName(118, "next_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pause_16x16.png", "images/arrows/pause_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/pause_16x16.png"), 119)
        Me.ImageCollection16.Images.SetKeyName(119, "pause_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("play_16x16.png", "images/arrows/play_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/play_16x16.png"), 120)
        Me.ImageCollection16.Images.SetKeyName(120, "play_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("prev_16x16.png", "images/arrows/prev_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/prev_16x16.png"), 121)
        Me.ImageCollection16.Images.SetKeyName(121, "prev_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("record_16x16.png", "images/arrows/record_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/record_16x16.png"), 122)
        Me.ImageCollection16.Images.SetKeyName(122, "record_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("stop_16x16.png", "images/arrows/stop_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/arrows/stop_16x16.png"), 123)
        Me.ImageCollection16.Images.SetKeyName(123, "stop_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bochangehistory_16x16.png", "images/business%20objects/bochangehistory_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bochangehistory_16x16.png"), 124)
        Me.ImageCollection16.Images.SetKeyName(124, "bochangehistory_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bocontact_16x16.png", "images/business%20objects/bocontact_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bocontact_16x16.png"), 125)
        Me.ImageCollection16.Images.SetKeyName(125, "bocontact_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bocontact2_16x16.png", "images/business%20objects/bocontact2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bocontact2_16x16.png"), 126)
        Me.ImageCollection16.Images.SetKeyName(126, "bocontact2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bocountry_16x16.png", "images/business%20objects/bocountry_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bocountry_16x16.png"), 127)
        Me.ImageCollection16.Images.SetKeyName(127, "bocountry_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bocustomer_16x16.png", "images/business%20objects/bocustomer_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bocustomer_16x16.png"), 128)
        Me.ImageCollection16.Images.SetKeyName(128, "bocustomer_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bodepartment_16x16.png", "images/business%20objects/bodepartment_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bodepartment_16x16.png"), 129)
        Me.ImageCollection16.Images.SetKeyName(129, "bodepartment_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bodetails_16x16.png", "images/business%20objects/bodetails_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bodetails_16x16.png"), 130)
        Me.ImageCollection16.Images.SetKeyName(130, "bodetails_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("boemployee_16x16.png", "images/business%20objects/boemployee_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/boemployee_16x16.png"), 131)
        Me.ImageCollection16.Images.SetKeyName(131, "boemployee_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bofileattachment_16x16.png", "images/business%20objects/bofileattachment_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/business%20objects/bofileattachment_16x16.png"), 132)
        Me.ImageCollection16.Images.SetKeyName(132, "bofileattachment_16x16.png")
    End Sub
End Class
