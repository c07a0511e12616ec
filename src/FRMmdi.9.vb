Imports System.Math
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting


Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart7()
        Dim SuperToolTip76 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem76 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem76 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip77 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem77 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip78 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem78 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem23 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip79 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem80 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem79 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem24 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem81 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip80 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem82 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem80 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip81 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem83 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem81 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip82 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem84 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip83 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem85 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem83 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip84 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem86 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem84 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip85 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem87 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip86 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem88 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem86 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip87 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem89 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem87 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip88 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem90 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem88 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip89 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem91 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem89 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip90 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem92 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem90 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip91 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem93 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem91 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip92 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem94 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem92 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip93 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem95 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem93 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip94 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem94 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip95 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem95 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Me.BarButtonItemA076.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA076.Name = "BarButtonItemA076"
        ToolTipTitleItem76.Appearance.Image = CType(resources.GetObject("resource.Image48"), System.Drawing.Image)
        ToolTipTitleItem76.Appearance.Options.UseImage = True
        ToolTipTitleItem76.Image = CType(resources.GetObject("ToolTipTitleItem66.Image"), System.Drawing.Image)
        ToolTipTitleItem76.Text = "Above"
        ToolTipItem76.LeftIndent = 6
        ToolTipItem76.Text = "Select a value that the text grid will display any value above the selected valu" &
    "e in a different colour (on the right of the same box in ""Power Used"" window)."
        SuperToolTip76.Items.Add(ToolTipTitleItem76)
        SuperToolTip76.Items.Add(ToolTipItem76)
        Me.BarButtonItemA076.SuperTip = SuperToolTip76
        Me.BarButtonItemA077.Caption = "Below"
        Me.BarButtonItemA077.Edit = Me.BarButtonItemA077Edit
        Me.BarButtonItemA077.EditWidth = 70
        Me.BarButtonItemA077.Id = 167
        Me.BarButtonItemA077.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA077.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA077.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA077.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA077.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA077.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA077.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA077.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA077.Name = "BarButtonItemA077"
        ToolTipTitleItem77.Appearance.Image = CType(resources.GetObject("resource.Image49"), System.Drawing.Image)
        ToolTipTitleItem77.Appearance.Options.UseImage = True
        ToolTipTitleItem77.Image = CType(resources.GetObject("ToolTipTitleItem67.Image"), System.Drawing.Image)
        ToolTipTitleItem77.Text = "Below"
        ToolTipItem77.LeftIndent = 6
        ToolTipItem77.Text = "Select a value that the text grid will display any value below the selected valu" &
    "e in a different colour (on the right of the same box in ""Power Used"" window)."
        SuperToolTip77.Items.Add(ToolTipTitleItem77)
        SuperToolTip77.Items.Add(ToolTipItem77)
        Me.BarButtonItemA077.SuperTip = SuperToolTip77
        Me.BarButtonItemA079.Edit = Me.BarButtonItemA079Edit
        Me.BarButtonItemA079.Id = 168
        Me.BarButtonItemA079.Name = "BarButtonItemA079"
        ToolTipTitleItem78.Appearance.Image = CType(resources.GetObject("resource.Image50"), System.Drawing.Image)
        ToolTipTitleItem78.Appearance.Options.UseImage = True
        ToolTipTitleItem78.Image = CType(resources.GetObject("ToolTipTitleItem68.Image"), System.Drawing.Image)
        ToolTipTitleItem78.Text = "Below Text Colour"
        ToolTipItem78.LeftIndent = 6
        ToolTipItem78.Text = "Sets thew colour to use for the values that are below the selected value in the " &
    "drop down box in this and the ""History"" window."
        ToolTipTitleItem79.LeftIndent = 6
        ToolTipTitleItem79.Text = "Used for both Power and History Data Logs"
        SuperToolTip78.Items.Add(ToolTipTitleItem78)
        SuperToolTip78.Items.Add(ToolTipItem78)
        SuperToolTip78.Items.Add(ToolTipSeparatorItem23)
        SuperToolTip78.Items.Add(ToolTipTitleItem79)
        Me.BarButtonItemA079.SuperTip = SuperToolTip78
        Me.BarButtonItemA080.Edit = Me.BarButtonItemA080Edit
        Me.BarButtonItemA080.Id = 169
        Me.BarButtonItemA080.Name = "BarButtonItemA080"
        ToolTipTitleItem80.Appearance.Image = CType(resources.GetObject("resource.Image51"), System.Drawing.Image)
        ToolTipTitleItem80.Appearance.Options.UseImage = True
        ToolTipTitleItem80.Image = CType(resources.GetObject("ToolTipTitleItem70.Image"), System.Drawing.Image)
        ToolTipTitleItem80.Text = "Above Text Colour"
        ToolTipItem79.LeftIndent = 6
        ToolTipItem79.Text = "Sets thew colour to use for the values that are above the selected value in the d" &
    "rop down box in this and the ""History"" window."
        ToolTipTitleItem81.LeftIndent = 6
        ToolTipTitleItem81.Text = "Used for both Power and History Data Logs"
        SuperToolTip79.Items.Add(ToolTipTitleItem80)
        SuperToolTip79.Items.Add(ToolTipItem79)
        SuperToolTip79.Items.Add(ToolTipSeparatorItem24)
        SuperToolTip79.Items.Add(ToolTipTitleItem81)
        Me.BarButtonItemA080.SuperTip = SuperToolTip79
        Me.BarButtonItemA085.Caption = "Level"
        Me.BarButtonItemA085.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA085.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.BarButtonItemA085.Id = 184
        Me.BarButtonItemA085.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA085.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA085.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA085.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA085.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA085.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA085.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA085.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA085.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA085.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA085.Name = "BarButtonItemA085"
        ToolTipTitleItem82.Appearance.Image = CType(resources.GetObject("resource.Image52"), System.Drawing.Image)
        ToolTipTitleItem82.Appearance.Options.UseImage = True
        ToolTipTitleItem82.Image = CType(resources.GetObject("ToolTipTitleItem72.Image"), System.Drawing.Image)
        ToolTipTitleItem82.Text = "Level"
        ToolTipItem80.LeftIndent = 6
        ToolTipItem80.Text = "Select to display the data logged for the level."
        SuperToolTip80.Items.Add(ToolTipTitleItem82)
        SuperToolTip80.Items.Add(ToolTipItem80)
        Me.BarButtonItemA085.SuperTip = SuperToolTip80
        Me.BarButtonItemA086.Caption = "Press"
        Me.BarButtonItemA086.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA086.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.BarButtonItemA086.Id = 185
        Me.BarButtonItemA086.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA086.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA086.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA086.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA086.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA086.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA086.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA086.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA086.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA086.Name = "BarButtonItemA086"
        ToolTipTitleItem83.Appearance.Image = CType(resources.GetObject("resource.Image53"), System.Drawing.Image)
        ToolTipTitleItem83.Appearance.Options.UseImage = True
        ToolTipTitleItem83.Image = CType(resources.GetObject("ToolTipTitleItem73.Image"), System.Drawing.Image)
        ToolTipTitleItem83.Text = "Pressure"
        ToolTipItem81.LeftIndent = 6
        ToolTipItem81.Text = "Select to display the data logged for the pressures."
        SuperToolTip81.Items.Add(ToolTipTitleItem83)
        SuperToolTip81.Items.Add(ToolTipItem81)
        Me.BarButtonItemA086.SuperTip = SuperToolTip81
        Me.BarButtonItemA087.Caption = "Temp"
        Me.BarButtonItemA087.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA087.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.BarButtonItemA087.Id = 186
        Me.BarButtonItemA087.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA087.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA087.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA087.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA087.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA087.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA087.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA087.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA087.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA087.Name = "BarButtonItemA087"
        ToolTipTitleItem84.Appearance.Image = CType(resources.GetObject("resource.Image54"), System.Drawing.Image)
        ToolTipTitleItem84.Appearance.Options.UseImage = True
        ToolTipTitleItem84.Image = CType(resources.GetObject("ToolTipTitleItem74.Image"), System.Drawing.Image)
        ToolTipTitleItem84.Text = "Temperature"
        ToolTipItem82.LeftIndent = 6
        ToolTipItem82.Text = "Select to display the data logged for the temperatures."
        SuperToolTip82.Items.Add(ToolTipTitleItem84)
        SuperToolTip82.Items.Add(ToolTipItem82)
        Me.BarButtonItemA087.SuperTip = SuperToolTip82
        Me.BarEditItem7.Edit = Me.RepositoryItemPictureEdit1
        Me.BarEditItem7.Id = 187
        Me.BarEditItem7.Name = "BarEditItem7"
        Me.BarEditItem9.Caption = "BarEditItem9"
        Me.BarEditItem9.Edit = Me.RepositoryItemPopupContainerEdit1
        Me.BarEditItem9.Id = 188
        Me.BarEditItem9.Name = "BarEditItem9"
        Me.BarButtonItemA090.Caption = "NEW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BarButtonItemA090.Id = 189
        Me.BarButtonItemA090.ImageOptions.LargeImageIndex = 42
        Me.BarButtonItemA090.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA090.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA090.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA090.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA090.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA090.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA090.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA090.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA090.Name = "BarButtonItemA090"
        ToolTipTitleItem85.Appearance.Image = CType(resources.GetObject("resource.Image55"), System.Drawing.Image)
        ToolTipTitleItem85.Appearance.Options.UseImage = True
        ToolTipTitleItem85.Image = CType(resources.GetObject("ToolTipTitleItem75.Image"), System.Drawing.Image)
        ToolTipTitleItem85.Text = "Up Load New"
        ToolTipItem83.LeftIndent = 6
        ToolTipItem83.Text = "Uploads all new data from the TempScan and adds the records to the current data l" &
    "ogged."
        SuperToolTip83.Items.Add(ToolTipTitleItem85)
        SuperToolTip83.Items.Add(ToolTipItem83)
        Me.BarButtonItemA090.SuperTip = SuperToolTip83
        Me.BarButtonItemA091.Caption = "ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BarButtonItemA091.Id = 190
        Me.BarButtonItemA091.ImageOptions.LargeImageIndex = 43
        Me.BarButtonItemA091.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA091.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA091.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA091.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA091.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.BarButtonItemA091.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA091.Name = "BarButtonItemA091"
        Me.BarButtonItemA092.Caption = "Quick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Print"
        Me.BarButtonItemA092.Id = 191
        Me.BarButtonItemA092.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA092.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA092.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA092.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA092.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA092.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA092.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA092.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA092.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA092.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA092.Name = "BarButtonItemA092"
        ToolTipTitleItem86.Appearance.Image = CType(resources.GetObject("resource.Image56"), System.Drawing.Image)
        ToolTipTitleItem86.Appearance.Options.UseImage = True
        ToolTipTitleItem86.Image = CType(resources.GetObject("ToolTipTitleItem76.Image"), System.Drawing.Image)
        ToolTipTitleItem86.Text = "Print"
        ToolTipItem84.LeftIndent = 6
        ToolTipItem84.Text = "Select to print the text grid or the graph imediatly depending on which is curren" &
    "tly displayed."
        SuperToolTip84.Items.Add(ToolTipTitleItem86)
        SuperToolTip84.Items.Add(ToolTipItem84)
        Me.BarButtonItemA092.SuperTip = SuperToolTip84
        Me.BarButtonItemA093.Caption = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Preview"
        Me.BarButtonItemA093.Id = 192
        Me.BarButtonItemA093.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA093.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA093.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA093.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA093.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA093.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA093.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA093.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA093.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA093.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA093.Name = "BarButtonItemA093"
        ToolTipTitleItem87.Appearance.Image = CType(resources.GetObject("resource.Image57"), System.Drawing.Image)
        ToolTipTitleItem87.Appearance.Options.UseImage = True
        ToolTipTitleItem87.Image = CType(resources.GetObject("ToolTipTitleItem77.Image"), System.Drawing.Image)
        ToolTipTitleItem87.Text = "Print"
        ToolTipItem85.LeftIndent = 6
        ToolTipItem85.Text = "Selects the printer dialog which a printer can be selected and setup before print" &
    "ing."
        SuperToolTip85.Items.Add(ToolTipTitleItem87)
        SuperToolTip85.Items.Add(ToolTipItem85)
        Me.BarButtonItemA093.SuperTip = SuperToolTip85
        Me.BarButtonItemA094.Caption = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ALL"
        Me.BarButtonItemA094.Id = 193
        Me.BarButtonItemA094.ImageOptions.LargeImageIndex = 49
        Me.BarButtonItemA094.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA094.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA094.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA094.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA094.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA094.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA094.Name = "BarButtonItemA094"
        ToolTipTitleItem88.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem88.Appearance.Options.UseImage = True
        ToolTipTitleItem88.Image = My.Resources.Resources.a32
        ToolTipTitleItem88.Text = "TempScan"
        ToolTipItem86.LeftIndent = 6
        ToolTipItem86.Text = "Select to delete all alarm data that is logged in the TempScan."
        SuperToolTip86.Items.Add(ToolTipTitleItem88)
        SuperToolTip86.Items.Add(ToolTipItem86)
        Me.BarButtonItemA094.SuperTip = SuperToolTip86
        Me.BarButtonItemA095.Caption = "No. of Alarms"
        Me.BarButtonItemA095.Edit = Me.BarButtonItemA095Edit
        Me.BarButtonItemA095.EditWidth = 50
        Me.BarButtonItemA095.Id = 194
        Me.BarButtonItemA095.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA095.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA095.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA095.Name = "BarButtonItemA095"
        ToolTipTitleItem89.Appearance.Image = CType(resources.GetObject("resource.Image58"), System.Drawing.Image)
        ToolTipTitleItem89.Appearance.Options.UseImage = True
        ToolTipTitleItem89.Image = CType(resources.GetObject("ToolTipTitleItem79.Image"), System.Drawing.Image)
        ToolTipTitleItem89.Text = "Alarms"
        ToolTipItem87.LeftIndent = 6
        ToolTipItem87.Text = "Displays the number of alarms in the database."
        SuperToolTip87.Items.Add(ToolTipTitleItem89)
        SuperToolTip87.Items.Add(ToolTipItem87)
        Me.BarButtonItemA095.SuperTip = SuperToolTip87
        Me.BarEditItem10.Caption = "Shadeing"
        Me.BarEditItem10.Edit = Me.RepositoryItemCheckEdit2
        Me.BarEditItem10.Id = 195
        Me.BarEditItem10.Name = "BarEditItem10"
        Me.BarButtonItemA097.Caption = "Shading"
        Me.BarButtonItemA097.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarButtonItemA097.Id = 197
        Me.BarButtonItemA097.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA097.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA097.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA097.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA097.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA097.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA097.Name = "BarButtonItemA097"
        ToolTipTitleItem90.Appearance.Image = CType(resources.GetObject("resource.Image59"), System.Drawing.Image)
        ToolTipTitleItem90.Appearance.Options.UseImage = True
        ToolTipTitleItem90.Image = CType(resources.GetObject("ToolTipTitleItem80.Image"), System.Drawing.Image)
        ToolTipTitleItem90.Text = "Shading"
        ToolTipItem88.LeftIndent = 6
        ToolTipItem88.Text = "Select to shade every second row in the text grid display."
        SuperToolTip88.Items.Add(ToolTipTitleItem90)
        SuperToolTip88.Items.Add(ToolTipItem88)
        Me.BarButtonItemA097.SuperTip = SuperToolTip88
        Me.BarButtonItemA098.Caption = "Clear ALL"
        Me.BarButtonItemA098.Id = 198
        Me.BarButtonItemA098.ImageOptions.LargeImageIndex = 50
        Me.BarButtonItemA098.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA098.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA098.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA098.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA098.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA098.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA098.Name = "BarButtonItemA098"
        ToolTipTitleItem91.Appearance.Image = CType(resources.GetObject("resource.Image60"), System.Drawing.Image)
        ToolTipTitleItem91.Appearance.Options.UseImage = True
        ToolTipTitleItem91.Image = CType(resources.GetObject("ToolTipTitleItem81.Image"), System.Drawing.Image)
        ToolTipTitleItem91.Text = "Clear"
        ToolTipItem89.LeftIndent = 6
        ToolTipItem89.Text = "Clear all alarms in the database."
        SuperToolTip89.Items.Add(ToolTipTitleItem91)
        SuperToolTip89.Items.Add(ToolTipItem89)
        Me.BarButtonItemA098.SuperTip = SuperToolTip89
        Me.BarButtonItemA100.Caption = "Standard"
        Me.BarButtonItemA100.Id = 199
        Me.BarButtonItemA100.ImageOptions.LargeImageIndex = 8
        Me.BarButtonItemA100.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA100.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA100.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA100.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA100.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA100.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA100.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA100.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA100.Name = "BarButtonItemA100"
        ToolTipTitleItem92.Appearance.Image = CType(resources.GetObject("resource.Image61"), System.Drawing.Image)
        ToolTipTitleItem92.Appearance.Options.UseImage = True
        ToolTipTitleItem92.Image = CType(resources.GetObject("ToolTipTitleItem82.Image"), System.Drawing.Image)
        ToolTipTitleItem92.Text = "Standard"
        ToolTipItem90.LeftIndent = 6
        ToolTipItem90.Text = "Displays the standard (fixed) view of the room status including temperatures and " &
    "activity."
        SuperToolTip90.Items.Add(ToolTipTitleItem92)
        SuperToolTip90.Items.Add(ToolTipItem90)
        Me.BarButtonItemA100.SuperTip = SuperToolTip90
        Me.BarButtonItemA101.Caption = "Graphic"
        Me.BarButtonItemA101.Id = 200
        Me.BarButtonItemA101.ImageOptions.LargeImageIndex = 26
        Me.BarButtonItemA101.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA101.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA101.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA101.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA101.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA101.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA101.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA101.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA101.Name = "BarButtonItemA101"
        ToolTipTitleItem93.Appearance.Image = CType(resources.GetObject("resource.Image62"), System.Drawing.Image)
        ToolTipTitleItem93.Appearance.Options.UseImage = True
        ToolTipTitleItem93.Image = CType(resources.GetObject("ToolTipTitleItem83.Image"), System.Drawing.Image)
        ToolTipTitleItem93.Text = "Graphic"
        ToolTipItem91.LeftIndent = 6
        ToolTipItem91.Text = "Displays the standard (user drawn) view of the compressorsstatus including temper" &
    "atures pressures and activity."
        SuperToolTip91.Items.Add(ToolTipTitleItem93)
        SuperToolTip91.Items.Add(ToolTipItem91)
        Me.BarButtonItemA101.SuperTip = SuperToolTip91
        Me.BarButtonItemA102.Edit = Me.BarButtonItemA102Edit
        Me.BarButtonItemA102.EditHeight = 10
        Me.BarButtonItemA102.EditWidth = 200
        Me.BarButtonItemA102.Id = 201
        Me.BarButtonItemA102.Name = "BarButtonItemA102"
        ToolTipTitleItem94.Appearance.Image = CType(resources.GetObject("resource.Image63"), System.Drawing.Image)
        ToolTipTitleItem94.Appearance.Options.UseImage = True
        ToolTipTitleItem94.Image = CType(resources.GetObject("ToolTipTitleItem84.Image"), System.Drawing.Image)
        ToolTipTitleItem94.Text = "Count Down."
        ToolTipItem92.LeftIndent = 6
        ToolTipItem92.Text = "The count down of when the next data will be got from the TempScan."
        SuperToolTip92.Items.Add(ToolTipTitleItem94)
        SuperToolTip92.Items.Add(ToolTipItem92)
        Me.BarButtonItemA102.SuperTip = SuperToolTip92
        Me.BarButtonItemA103.Edit = Me.BarButtonItemA103Edit
        Me.BarButtonItemA103.EditHeight = 10
        Me.BarButtonItemA103.EditWidth = 200
        Me.BarButtonItemA103.Id = 202
        Me.BarButtonItemA103.Name = "BarButtonItemA103"
        ToolTipTitleItem95.Appearance.Image = CType(resources.GetObject("resource.Image64"), System.Drawing.Image)
        ToolTipTitleItem95.Appearance.Options.UseImage = True
        ToolTipTitleItem95.Image = CType(resources.GetObject("ToolTipTitleItem85.Image"), System.Drawing.Image)
        ToolTipTitleItem95.Text = "Count Down."
        ToolTipItem93.LeftIndent = 6
        ToolTipItem93.Text = "The count down of when the next data will be got from the TempScan."
        SuperToolTip93.Items.Add(ToolTipTitleItem95)
        SuperToolTip93.Items.Add(ToolTipItem93)
        Me.BarButtonItemA103.SuperTip = SuperToolTip93
        Me.BarButtonItemA104.Edit = Me.BarButtonItemA104Edit
        Me.BarButtonItemA104.EditHeight = 10
        Me.BarButtonItemA104.EditWidth = 200
        Me.BarButtonItemA104.Id = 203
        Me.BarButtonItemA104.Name = "BarButtonItemA104"
        ToolTipTitleItem96.Appearance.Image = CType(resources.GetObject("resource.Image65"), System.Drawing.Image)
        ToolTipTitleItem96.Appearance.Options.UseImage = True
        ToolTipTitleItem96.Image = CType(resources.GetObject("ToolTipTitleItem86.Image"), System.Drawing.Image)
        ToolTipTitleItem96.Text = "Count Down."
        ToolTipItem94.LeftIndent = 6
        ToolTipItem94.Text = "The count down of when the next data will be got from the TempScan."
        SuperToolTip94.Items.Add(ToolTipTitleItem96)
        SuperToolTip94.Items.Add(ToolTipItem94)
        Me.BarButtonItemA104.SuperTip = SuperToolTip94
        Me.BarStaticItem3.Caption = "TempScan ID"
        Me.BarStaticItem3.Id = 206
        Me.BarStaticItem3.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem3.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem3.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem3.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem3.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem3.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarButtonItemA110.Edit = Me.BarButtonItemA110Edit
        Me.BarButtonItemA110.EditValue = "????"
        Me.BarButtonItemA110.EditWidth = 80
        Me.BarButtonItemA110.Id = 207
        Me.BarButtonItemA110.Name = "BarButtonItemA110"
        Me.BarStaticItem4.Caption = "TempScan ID"
        Me.BarStaticItem4.Id = 208
        Me.BarStaticItem4.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem4.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem4.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem4.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem4.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarStaticItem4.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarButtonItemA111.Edit = Me.BarButtonItemA111Edit
        Me.BarButtonItemA111.EditValue = "????"
        Me.BarButtonItemA111.EditWidth = 80
        Me.BarButtonItemA111.Id = 209
        Me.BarButtonItemA111.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA111.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA111.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA111.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA111.Name = "BarButtonItemA111"
        ToolTipTitleItem97.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem97.Appearance.Options.UseImage = True
        ToolTipTitleItem97.Image = My.Resources.Resources.a32
        ToolTipTitleItem97.Text = "TempScan ID"
        ToolTipItem95.LeftIndent = 6
        ToolTipItem95.Text = "The TempScan ID that the computer is currently connected to."
        SuperToolTip95.Items.Add(ToolTipTitleItem97)
        SuperToolTip95.Items.Add(ToolTipItem95)
        Me.BarButtonItemA111.SuperTip = SuperToolTip95
        Me.BarStaticItem5.Caption = "TempScan ID"
        Me.BarStaticItem5.Id = 210
        Me.BarStaticItem5.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem5.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem5.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem5.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem5.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem5.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem5.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem5.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarButtonItemA112.Edit = Me.BarButtonItemA112Edit
        Me.BarButtonItemA112.EditValue = "????"
        Me.BarButtonItemA112.EditWidth = 80
        Me.BarButtonItemA112.Id = 211
        Me.BarButtonItemA112.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA112.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA112.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112.ItemAppearance.Normal.Options.UseFont = True

    End Sub
End Class
