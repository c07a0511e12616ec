Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim superToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip114 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem114 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem114 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim toolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim superToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip135 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem135 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem135 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        toolTipTitleItem37.Appearance.Image = CType(resources.GetObject("resource.Image13"), System.Drawing.Image)
        toolTipTitleItem37.Appearance.Options.UseImage = True
        toolTipTitleItem37.Image = CType(resources.GetObject("ToolTipTitleItem22.Image"), System.Drawing.Image)
        toolTipTitleItem37.Text = "Print"
        toolTipItem37.LeftIndent = 6
        toolTipItem37.Text = "Select to print the text grid or the graph imediatly depending on which is currently displayed."
        superToolTip37.Items.Add(toolTipTitleItem37)
        superToolTip37.Items.Add(toolTipItem37)
        Me.BarButtonItemA19.SuperTip = superToolTip37
        ' 
        ' BarButtonItemA16
        ' 
        Me.BarButtonItemA16.Caption = "Select" & vbCrLf & "Display"
        Me.BarButtonItemA16.Id = 36
        Me.BarButtonItemA16.ImageOptions.LargeImageIndex = 2
        Me.BarButtonItemA16.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA16.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA16.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA16.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA16.Name = "BarButtonItemA16"
        toolTipTitleItem13.Appearance.Image = CType(resources.GetObject("resource.Image14"), System.Drawing.Image)
        toolTipTitleItem13.Appearance.Options.UseImage = True
        toolTipTitleItem13.Image = CType(resources.GetObject("ToolTipTitleItem23.Image"), System.Drawing.Image)
        toolTipTitleItem13.Text = "Select"
        toolTipItem13.LeftIndent = 6
        toolTipItem13.Text = "For selecting the channels to be displayed in the grid and the graph."
        superToolTip13.Items.Add(toolTipTitleItem13)
        superToolTip13.Items.Add(toolTipItem13)
        Me.BarButtonItemA16.SuperTip = superToolTip13
        ' 
        ' BarButtonItemA20
        ' 
        Me.BarButtonItemA20.Caption = "Clear" & vbCrLf & "TempScan"
        Me.BarButtonItemA20.Id = 40
        Me.BarButtonItemA20.ImageOptions.LargeImageIndex = 49
        Me.BarButtonItemA20.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA20.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA20.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA20.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA20.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA20.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA20.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA20.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA20.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA20.Name = "BarButtonItemA20"
        toolTipTitleItem114.Appearance.Image = My.Resources.Resources.a32
        toolTipTitleItem114.Appearance.Options.UseImage = True
        toolTipTitleItem114.Image = My.Resources.Resources.a32
        toolTipTitleItem114.Text = "TempScan"
        toolTipItem114.LeftIndent = 6
        toolTipItem114.Text = "Select to delete all data that is logged in the TempScan."
        superToolTip114.Items.Add(toolTipTitleItem114)
        superToolTip114.Items.Add(toolTipItem114)
        Me.BarButtonItemA20.SuperTip = superToolTip114
        ' 
        ' BarButtonItemA22
        ' 
        Me.BarButtonItemA22.Caption = "Convert MDB"
        Me.BarButtonItemA22.Id = 42
        Me.BarButtonItemA22.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA22.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA22.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA22.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA22.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA22.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA22.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA22.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA22.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA22.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA22.Name = "BarButtonItemA22"
        toolTipTitleItem15.Appearance.Image = CType(resources.GetObject("resource.Image15"), System.Drawing.Image)
        toolTipTitleItem15.Appearance.Options.UseImage = True
        toolTipTitleItem15.Image = CType(resources.GetObject("ToolTipTitleItem25.Image"), System.Drawing.Image)
        toolTipTitleItem15.Text = "Convert Database"
        toolTipItem15.LeftIndent = 6
        toolTipItem15.Text = resources.GetString("ToolTipItem21.Text")
        toolTipTitleItem16.LeftIndent = 6
        toolTipTitleItem16.Text = "Convert Database"
        superToolTip15.Items.Add(toolTipTitleItem15)
        superToolTip15.Items.Add(toolTipItem15)
        superToolTip15.Items.Add(toolTipTitleItem16)
        Me.BarButtonItemA22.SuperTip = superToolTip15
        ' 
        ' BarButtonItemA23
        ' 
        Me.BarButtonItemA23.CaptionAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BarButtonItemA23.Edit = Me.BarButtonItemA23Edit
        Me.BarButtonItemA23.EditWidth = 120
        Me.BarButtonItemA23.Id = 70
        Me.BarButtonItemA23.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA23.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA23.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA23.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA23.Name = "BarButtonItemA23"
        toolTipTitleItem38.Appearance.Image = CType(resources.GetObject("resource.Image16"), System.Drawing.Image)
        toolTipTitleItem38.Appearance.Options.UseImage = True
        toolTipTitleItem38.Image = CType(resources.GetObject("ToolTipTitleItem27.Image"), System.Drawing.Image)
        toolTipTitleItem38.Text = "Database"
        toolTipItem38.LeftIndent = 6
        toolTipItem38.Text = "Select to open a save database."
        superToolTip38.Items.Add(toolTipTitleItem38)
        superToolTip38.Items.Add(toolTipItem38)
        Me.BarButtonItemA23.SuperTip = superToolTip38
        ' 
        ' BarStaticItem1
        ' 
        Me.BarStaticItem1.Caption = "Open Saved Table"
        Me.BarStaticItem1.Id = 78
        Me.BarStaticItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem1.Width = 120
        ' 
        ' BarButtonItemA24
        ' 
        Me.BarButtonItemA24.Caption = "Delete Saved"
        Me.BarButtonItemA24.Id = 80
        Me.BarButtonItemA24.ImageOptions.Image = My.Resources.Resources.databasedelete
        Me.BarButtonItemA24.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA24.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA24.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA24.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA24.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA24.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA24.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA24.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA24.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA24.Name = "BarButtonItemA24"
        toolTipTitleItem17.Appearance.Image = My.Resources.Resources.databasedelete
        toolTipTitleItem17.Appearance.Options.UseImage = True
        toolTipTitleItem17.Image = My.Resources.Resources.databasedelete
        toolTipTitleItem17.Text = "Database"
        toolTipItem19.LeftIndent = 6
        toolTipItem19.Text = "Select to delete the currently displayed saved database." & vbCrLf & "You cannot delete the database called ""Current""."
        superToolTip16.Items.Add(toolTipTitleItem17)
        superToolTip16.Items.Add(toolTipItem19)
        Me.BarButtonItemA24.SuperTip = superToolTip16
        ' 
        ' BarButtonItemA25
        ' 
        Me.BarButtonItemA25.Caption = "Save  Table"
        Me.BarButtonItemA25.Id = 81
        Me.BarButtonItemA25.ImageOptions.Image = My.Resources.Resources.databaseok
        Me.BarButtonItemA25.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA25.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA25.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA25.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA25.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA25.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA25.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA25.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA25.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA25.Name = "BarButtonItemA25"
        toolTipTitleItem39.Appearance.Image = My.Resources.Resources.databaseok
        toolTipTitleItem39.Appearance.Options.UseImage = True
        toolTipTitleItem39.Image = My.Resources.Resources.databaseok
        toolTipTitleItem39.Text = "Database"
        toolTipItem39.LeftIndent = 6
        toolTipItem39.Text = "Select to save the current displayed database after selecting the name for the database."
        superToolTip39.Items.Add(toolTipTitleItem39)
        superToolTip39.Items.Add(toolTipItem39)
        Me.BarButtonItemA25.SuperTip = superToolTip39
        ' 
        ' BarButtonItemA17
        ' 
        Me.BarButtonItemA17.Caption = "Graph "
        Me.BarButtonItemA17.Id = 82
        Me.BarButtonItemA17.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA17.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA17.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA17.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA17.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA17.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA17.Name = "BarButtonItemA17"
        toolTipTitleItem19.Appearance.Image = CType(resources.GetObject("resource.Image17"), System.Drawing.Image)
        toolTipTitleItem19.Appearance.Options.UseImage = True
        toolTipTitleItem19.Image = CType(resources.GetObject("ToolTipTitleItem30.Image"), System.Drawing.Image)
        toolTipTitleItem19.Text = "Graph"
        toolTipItem23.LeftIndent = 6
        toolTipItem23.Text = "Toggels beteewn displaying the data logged in a graph and displaying the data logged in a text grid."
        superToolTip17.Items.Add(toolTipTitleItem19)
        superToolTip17.Items.Add(toolTipItem23)
        Me.BarButtonItemA17.SuperTip = superToolTip17
        ' 
        ' BarButtonItemA18
        ' 
        Me.BarButtonItemA18.Caption = "Ribbon"
        Me.BarButtonItemA18.Id = 83
        Me.BarButtonItemA18.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA18.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA18.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA18.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA18.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA18.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA18.Name = "BarButtonItemA18"
        toolTipTitleItem20.Appearance.Image = CType(resources.GetObject("resource.Image18"), System.Drawing.Image)
        toolTipTitleItem20.Appearance.Options.UseImage = True
        toolTipTitleItem20.Image = CType(resources.GetObject("ToolTipTitleItem31.Image"), System.Drawing.Image)
        toolTipTitleItem20.Text = "Ribbon"
        toolTipItem24.LeftIndent = 6
        toolTipItem24.Text = "Toggels between displaying the graph ribbon and not."
        superToolTip18.Items.Add(toolTipTitleItem20)
        superToolTip18.Items.Add(toolTipItem24)
        Me.BarButtonItemA18.SuperTip = superToolTip18
        ' 
        ' BarButtonItemA26
        ' 
        Me.BarButtonItemA26.AllowRightClickInMenu = False
        Me.BarButtonItemA26.Caption = "Shading"
        Me.BarButtonItemA26.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA26.Id = 91
        Me.BarButtonItemA26.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA26.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA26.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA26.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA26.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA26.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA26.Name = "BarButtonItemA26"
        toolTipTitleItem21.Appearance.Image = CType(resources.GetObject("resource.Image19"), System.Drawing.Image)
        toolTipTitleItem21.Appearance.Options.UseImage = True
        toolTipTitleItem21.Image = CType(resources.GetObject("ToolTipTitleItem32.Image"), System.Drawing.Image)
        toolTipTitleItem21.Text = "Shadding"
        toolTipItem25.LeftIndent = 6
        toolTipItem25.Text = "Select to shade every second row in the text grid display."
        superToolTip19.Items.Add(toolTipTitleItem21)
        superToolTip19.Items.Add(toolTipItem25)
        Me.BarButtonItemA26.SuperTip = superToolTip19
        ' 
        ' BarEditItem1
        ' 
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 97
        Me.BarEditItem1.Name = "BarEditItem1"
        ' 
        ' BarEditItem2
        ' 
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemRadioGroup1
        Me.BarEditItem2.Id = 98
        Me.BarEditItem2.Name = "BarEditItem2"
        ' 
        ' BarButtonItemA28
        ' 
        Me.BarButtonItemA28.Caption = "Print" & vbCrLf & "Preview"
        Me.BarButtonItemA28.Id = 99
        Me.BarButtonItemA28.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA28.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA28.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA28.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA28.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA28.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA28.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA28.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA28.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA28.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA28.Name = "BarButtonItemA28"
        toolTipTitleItem40.Appearance.Image = CType(resources.GetObject("resource.Image20"), System.Drawing.Image)
        toolTipTitleItem40.Appearance.Options.UseImage = True
        toolTipTitleItem40.Image = CType(resources.GetObject("ToolTipTitleItem33.Image"), System.Drawing.Image)
        toolTipTitleItem40.Text = "Print"
        toolTipItem40.LeftIndent = 6
        toolTipItem40.Text = "Selects the printer dialog which a printer can be selected and setup before printing."
        superToolTip20.Items.Add(toolTipTitleItem40)
        superToolTip20.Items.Add(toolTipItem40)
        Me.BarButtonItemA28.SuperTip = superToolTip20
        ' 
        ' BarEditItem3
        ' 
        Me.BarEditItem3.Caption = "Temps"
        Me.BarEditItem3.Edit = Me.RepositoryItemCheckEdit1
        Me.BarEditItem3.Id = 100
        Me.BarEditItem3.Name = "BarEditItem3"
        ' 
        ' BarButtonItemA30
        ' 
        Me.BarButtonItemA30.Caption = "Pressure"
        Me.BarButtonItemA30.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA30.Id = 101
        Me.BarButtonItemA30.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA30.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA30.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA30.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA30.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA30.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA30.Name = "BarButtonItemA30"
        ' 
        ' BarToggleSwitchItem1
        ' 
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 102
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        ' 
        ' BarButtonItemA29
        ' 
        Me.BarButtonItemA29.Caption = "Temperature"
        Me.BarButtonItemA29.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA29.Id = 103
        Me.BarButtonItemA29.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA29.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA29.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA29.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA29.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA29.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA29.Name = "BarButtonItemA29"
        ' 
        ' BarButtonItemA31
        ' 
        Me.BarButtonItemA31.Caption = "Level"
        Me.BarButtonItemA31.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA31.Id = 104
        Me.BarButtonItemA31.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA31.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA31.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA31.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA31.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA31.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA31.Name = "BarButtonItemA31"
        ' 
        ' BarButtonItemA32
        ' 
        Me.BarButtonItemA32.Caption = "Cursor"
        Me.BarButtonItemA32.Edit = Me.RepositoryItemComboBox1
        Me.BarButtonItemA32.EditWidth = 80
        Me.BarButtonItemA32.Id = 105
        Me.BarButtonItemA32.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA32.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA32.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA32.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA32.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA32.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA32.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA32.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA32.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA32.Name = "BarButtonItemA32"
        toolTipTitleItem22.Appearance.Image = CType(resources.GetObject("resource.Image21"), System.Drawing.Image)
        toolTipTitleItem22.Appearance.Options.UseImage = True
        toolTipTitleItem22.Image = CType(resources.GetObject("ToolTipTitleItem34.Image"), System.Drawing.Image)
        toolTipTitleItem22.Text = "Crosshair Options"
        toolTipItem26.LeftIndent = 6
        toolTipItem26.Text = "Select the type of crosshair (moveing the curser over the graph to show values etc.) that will be shown."
        superToolTip21.Items.Add(toolTipTitleItem22)
        superToolTip21.Items.Add(toolTipItem26)
        Me.BarButtonItemA32.SuperTip = superToolTip21
        ' 
        ' BarButtonItem1
        ' 
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 106
        Me.BarButtonItem1.Name = "BarButtonItem1"
        ' 
        ' BarButtonItemA33
        ' 
        Me.BarButtonItemA33.Caption = "Zoom" & vbCrLf & "Reset"
        Me.BarButtonItemA33.Id = 107
        Me.BarButtonItemA33.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA33.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA33.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA33.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA33.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA33.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA33.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA33.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA33.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA33.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA33.Name = "BarButtonItemA33"
        toolTipTitleItem23.Appearance.Image = CType(resources.GetObject("resource.Image22"), System.Drawing.Image)
        toolTipTitleItem23.Appearance.Options.UseImage = True
        toolTipTitleItem23.Image = CType(resources.GetObject("ToolTipTitleItem35.Image"), System.Drawing.Image)
        toolTipTitleItem23.Text = "Zoom"
        toolTipItem27.LeftIndent = 6
        toolTipItem27.Text = "Restes the zoom level to the original size."
        superToolTip22.Items.Add(toolTipTitleItem23)
        superToolTip22.Items.Add(toolTipItem27)
        Me.BarButtonItemA33.SuperTip = superToolTip22
        ' 
        ' BarEditItem4
        ' 
        Me.BarEditItem4.Edit = Nothing
        Me.BarEditItem4.Id = 108
        Me.BarEditItem4.ImageOptions.Image = CType(resources.GetObject("BarEditItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarEditItem4.Name = "BarEditItem4"
        toolTipTitleItem135.Text = "Graph to Display"
        toolTipItem135.LeftIndent = 6
        toolTipItem135.Text = "Select the radio button to select the required graph to display." & vbCrLf & "If none (for the required display) were selected in the ""Select Channels"" section." & vbCrLf & "There will be nothing displayed."
        superToolTip135.Items.Add(toolTipTitleItem135)
        superToolTip135.Items.Add(toolTipItem135)
        Me.BarEditItem4.SuperTip = superToolTip135
        ' 
        ' BarEditItem5
        ' 
        Me.BarEditItem5.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarEditItem5.Edit = Nothing
        Me.BarEditItem5.EditHeight = 70
        Me.BarEditItem5.EditWidth = 110
        Me.BarEditItem5.Id = 109
        Me.BarEditItem5.Name = "BarEditItem5"
        ' 
        ' BarButtonItem2
        ' 
        Me.BarButtonItem2.ActAsDropDown = True
        Me.BarButtonItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem2.DropDownControl = Me.PopupMenu1
        Me.BarButtonItem2.Id = 111
        Me.BarButtonItem2.Name = "BarButtonItem2"
        ' 
        ' PopupMenu1
        ' 
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.ribbonControl1
        ' 
        ' BarButtonItemA35
        ' 
        Me.BarButtonItemA35.Caption = "From"
        Me.BarButtonItemA35.Edit = Me.BarButtonItemA35Edit
        Me.BarButtonItemA35.EditValue = New Date(2016, 10, 15, 8, 29, 31, 724)
        Me.BarButtonItemA35.EditWidth = 160
        Me.BarButtonItemA35.Id = 112
        Me.BarButtonItemA35.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA35.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA35.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA35.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA35.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA35.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BarButtonItemA35.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA35.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BarButtonItemA35.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA35.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BarButtonItemA35.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA35.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BarButtonItemA35.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA35.Name = "BarButtonItemA35"
        ' 
        ' BarButtonItemA36
        ' 
        Me.BarButtonItemA36.Caption = "To"
        Me.BarButtonItemA36.Edit = Me.BarButtonItemA36Edit
        Me.BarButtonItemA36.EditValue = New Date(2016, 10, 15, 8, 29, 9, 659)
        Me.BarButtonItemA36.EditWidth = 160
        Me.BarButtonItemA36.Id = 113
        Me.BarButtonItemA36.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA36.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA36.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA36.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA36.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA36.Name = "BarButtonItemA36"
        ' 
        ' BarButtonItemA37
        ' 
        Me.BarButtonItemA37.Caption = "From"
        Me.BarButtonItemA37.Edit = Nothing
        Me.BarButtonItemA37.EditWidth = 160
        Me.BarButtonItemA37.Id = 114
        Me.BarButtonItemA37.Name = "BarButtonItemA37"
        ' 
        ' BarButtonItemA40
        ' 
        Me.BarButtonItemA40.CanOpenEdit = False
        Me.BarButtonItemA40.Caption = "From"
        Me.BarButtonItemA40.Edit = Me.BarButtonItemA40Edit
        Me.BarButtonItemA40.EditWidth = 160
        Me.BarButtonItemA40.Id = 115
        Me.BarButtonItemA40.Name = "BarButtonItemA40"
        ' 
        ' BarButtonItemA41
        ' 
        Me.BarButtonItemA41.Caption = "From"
        Me.BarButtonItemA41.Edit = Nothing
        Me.BarButtonItemA41.EditWidth = 160
        Me.BarButtonItemA41.Id = 116
        Me.BarButtonItemA41.Name = "BarButtonItemA41"
        ' 
        ' BarButtonItemA46
        ' 
        Me.BarButtonItemA46.BindableChecked = True
        Me.BarButtonItemA46.Caption = "Display Legend"
        Me.BarButtonItemA46.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA46.Checked = True
        Me.BarButtonItemA46.Id = 119
        Me.BarButtonItemA46.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA46.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA46.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA46.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA46.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
    End Sub
End Class
