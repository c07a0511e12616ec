Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BarButtonItemA112.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA112.Name = "BarButtonItemA112"
        ToolTipTitleItem1.Appearance.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem1.Text = "TempScan"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Displays the TempScan ID that is currently connected the the computer."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarButtonItemA112.SuperTip = SuperToolTip1
        Me.BarStaticItem6.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.BarStaticItem6.Caption = "TempScan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.BarStaticItem6.Id = 212
        Me.BarStaticItem6.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem6.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem6.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem6.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem6.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem6.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem6.ItemInMenuAppearance.Normal.Options.UseTextOptions = True
        Me.BarStaticItem6.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.Width = 50
        Me.BarStaticItem7.Caption = "TempScan ID"
        Me.BarStaticItem7.Id = 213
        Me.BarStaticItem7.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem7.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem7.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem7.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem7.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem7.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem7.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem7.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem7.Name = "BarStaticItem7"
        Me.BarStaticItem8.Caption = "TempScan ID"
        Me.BarStaticItem8.Id = 214
        Me.BarStaticItem8.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem8.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarStaticItem8.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem8.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarStaticItem8.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem8.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem8.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarStaticItem8.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarStaticItem8.Name = "BarStaticItem8"
        Me.BarButtonItemA113.Edit = Me.BarButtonItemA113Edit
        Me.BarButtonItemA113.EditValue = "????"
        Me.BarButtonItemA113.EditWidth = 80
        Me.BarButtonItemA113.Id = 215
        Me.BarButtonItemA113.Name = "BarButtonItemA113"
        ToolTipTitleItem2.Appearance.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem2.Text = "TempScan"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Displays the TempScan ID that is currently connected the the computer."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BarButtonItemA113.SuperTip = SuperToolTip2
        Me.BarButtonItemA114.Edit = Me.BarButtonItemA114Edit
        Me.BarButtonItemA114.EditValue = "????"
        Me.BarButtonItemA114.EditWidth = 80
        Me.BarButtonItemA114.Id = 216
        Me.BarButtonItemA114.Name = "BarButtonItemA114"
        ToolTipTitleItem5.Appearance.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem5.Appearance.Options.UseImage = True
        ToolTipTitleItem5.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem5.Text = "TempScan"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Displays the TempScan ID that is currently connected the the computer."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BarButtonItemA114.SuperTip = SuperToolTip5
        Me.BarButtonItemA115.Edit = Me.BarButtonItemA115Edit
        Me.BarButtonItemA115.EditValue = "????"
        Me.BarButtonItemA115.EditWidth = 80
        Me.BarButtonItemA115.Id = 217
        Me.BarButtonItemA115.Name = "BarButtonItemA115"
        ToolTipTitleItem6.Appearance.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem6.Appearance.Options.UseImage = True
        ToolTipTitleItem6.Image = Global.TempScan.My.Resources.Resources.a32
        ToolTipTitleItem6.Text = "TempScan"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Displays the TempScan ID that is currently connected the the computer."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.BarButtonItemA115.SuperTip = SuperToolTip6
        Me.BarButtonItemA116.Edit = Me.BarButtonItemA116Edit
        Me.BarButtonItemA116.EditWidth = 200
        Me.BarButtonItemA116.Id = 218
        Me.BarButtonItemA116.Name = "BarButtonItemA116"
        ToolTipTitleItem7.Appearance.Image = CType(resources.GetObject("resource.Image66"), System.Drawing.Image)
        ToolTipTitleItem7.Appearance.Options.UseImage = True
        ToolTipTitleItem7.Image = CType(resources.GetObject("ToolTipTitleItem92.Image"), System.Drawing.Image)
        ToolTipTitleItem7.Text = "Date Time"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "The date and time the last update from the TempScan was recieved."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.BarButtonItemA116.SuperTip = SuperToolTip7
        Me.BarButtonItemA117.Edit = Me.BarButtonItemA117Edit
        Me.BarButtonItemA117.EditWidth = 200
        Me.BarButtonItemA117.Id = 219
        Me.BarButtonItemA117.Name = "BarButtonItemA117"
        ToolTipTitleItem9.Appearance.Image = CType(resources.GetObject("resource.Image67"), System.Drawing.Image)
        ToolTipTitleItem9.Appearance.Options.UseImage = True
        ToolTipTitleItem9.Image = CType(resources.GetObject("ToolTipTitleItem93.Image"), System.Drawing.Image)
        ToolTipTitleItem9.Text = "Date Time"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "The date and time the last update from the TempScan was recieved."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.BarButtonItemA117.SuperTip = SuperToolTip9
        Me.BarButtonItemA118.Edit = Me.BarButtonItemA118Edit
        Me.BarButtonItemA118.EditWidth = 200
        Me.BarButtonItemA118.Id = 220
        Me.BarButtonItemA118.Name = "BarButtonItemA118"
        ToolTipTitleItem10.Appearance.Image = CType(resources.GetObject("resource.Image68"), System.Drawing.Image)
        ToolTipTitleItem10.Appearance.Options.UseImage = True
        ToolTipTitleItem10.Image = CType(resources.GetObject("ToolTipTitleItem94.Image"), System.Drawing.Image)
        ToolTipTitleItem10.Text = "Date Time"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "The date and time the last update from the TempScan was recieved."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.BarButtonItemA118.SuperTip = SuperToolTip10
        Me.BarButtonItemA120.Caption = "Standard"
        Me.BarButtonItemA120.Id = 221
        Me.BarButtonItemA120.ImageOptions.LargeImageIndex = 29
        Me.BarButtonItemA120.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA120.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA120.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA120.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA120.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA120.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA120.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA120.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA120.Name = "BarButtonItemA120"
        ToolTipTitleItem14.Appearance.Image = CType(resources.GetObject("resource.Image69"), System.Drawing.Image)
        ToolTipTitleItem14.Appearance.Options.UseImage = True
        ToolTipTitleItem14.Image = CType(resources.GetObject("ToolTipTitleItem95.Image"), System.Drawing.Image)
        ToolTipTitleItem14.Text = "Standard"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Displays the standard (fixed) view of the compressorsstatus including temperatur" &
    "es pressures and activity."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.BarButtonItemA120.SuperTip = SuperToolTip14
        Me.BarButtonItemA121.Caption = "Graphic"
        Me.BarButtonItemA121.Id = 222
        Me.BarButtonItemA121.ImageOptions.LargeImageIndex = 26
        Me.BarButtonItemA121.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA121.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItemA121.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA121.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemA121.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA121.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemA121.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA121.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemA121.Name = "BarButtonItemA121"
        ToolTipTitleItem15.Appearance.Image = CType(resources.GetObject("resource.Image70"), System.Drawing.Image)
        ToolTipTitleItem15.Appearance.Options.UseImage = True
        ToolTipTitleItem15.Image = CType(resources.GetObject("ToolTipTitleItem96.Image"), System.Drawing.Image)
        ToolTipTitleItem15.Text = "Graphic"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Displays the standard (user drawn) view of the compressorsstatus including temper" &
    "atures pressures and activity."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.BarButtonItemA121.SuperTip = SuperToolTip15
        Me.BarButtonItemA122.Edit = Me.BarButtonItemA122Edit
        Me.BarButtonItemA122.EditHeight = 50
        Me.BarButtonItemA122.EditWidth = 130
        Me.BarButtonItemA122.Id = 223
        Me.BarButtonItemA122.Name = "BarButtonItemA122"
        ToolTipTitleItem19.Appearance.Image = CType(resources.GetObject("resource.Image71"), System.Drawing.Image)
        ToolTipTitleItem19.Appearance.Options.UseImage = True
        ToolTipTitleItem19.Image = CType(resources.GetObject("ToolTipTitleItem97.Image"), System.Drawing.Image)
        ToolTipTitleItem19.Text = "Channel."
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Select ethier to display the channel numbers by the TempScan channel numbers or t" &
    "he nams that have been given to each channel."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.BarButtonItemA122.SuperTip = SuperToolTip19
        Me.BarButtonItemA122Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA122Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA122Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA122Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA122Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA122Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA122Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA122Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA122Edit.Columns = 1
        Me.BarButtonItemA122Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Channel Name"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Channel Number")})
        Me.BarButtonItemA122Edit.Name = "BarButtonItemA122Edit"
        Me.BarButtonItemA123.Edit = Me.BarButtonItemA123Edit
        Me.BarButtonItemA123.EditHeight = 50
        Me.BarButtonItemA123.EditWidth = 130
        Me.BarButtonItemA123.Id = 224
        Me.BarButtonItemA123.Name = "BarButtonItemA123"
        ToolTipTitleItem20.Appearance.Image = CType(resources.GetObject("resource.Image72"), System.Drawing.Image)
        ToolTipTitleItem20.Appearance.Options.UseImage = True
        ToolTipTitleItem20.Image = CType(resources.GetObject("ToolTipTitleItem98.Image"), System.Drawing.Image)
        ToolTipTitleItem20.Text = "Channel"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Select ethier to display the channel numbers by the TempScan channel numbers or t" &
    "he nams that have been given to each channel."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.BarButtonItemA123.SuperTip = SuperToolTip20
        Me.BarButtonItemA123Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA123Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA123Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA123Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA123Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA123Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA123Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA123Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA123Edit.Columns = 1
        Me.BarButtonItemA123Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Channel Name"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Channel Number")})
        Me.BarButtonItemA123Edit.Name = "BarButtonItemA123Edit"
        Me.BarEditItem11.Edit = Me.BarEditItem11Edit
        Me.BarEditItem11.EditHeight = 25
        Me.BarEditItem11.EditWidth = 70
        Me.BarEditItem11.Id = 225
        Me.BarEditItem11.Name = "BarEditItem11"
        ToolTipTitleItem21.Appearance.Image = CType(resources.GetObject("resource.Image73"), System.Drawing.Image)
        ToolTipTitleItem21.Appearance.Options.UseImage = True
        ToolTipTitleItem21.Image = CType(resources.GetObject("ToolTipTitleItem99.Image"), System.Drawing.Image)
        ToolTipTitleItem21.Text = "Room Status"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = resources.GetString("ToolTipItem91.Text")
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.BarEditItem11.SuperTip = SuperToolTip21
        Me.BarEditItem11Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem11Edit.Appearance.Options.UseFont = True
        Me.BarEditItem11Edit.Appearance.Options.UseTextOptions = True
        Me.BarEditItem11Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem11Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem11Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem11Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarEditItem11Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem11Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem11Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem11Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarEditItem11Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem11Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem11Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem11Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarEditItem11Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem11Edit.AutoHeight = False
        Me.BarEditItem11Edit.Name = "BarEditItem11Edit"
        Me.BarEditItem11Edit.ReadOnly = True
        Me.BarEditItem12.Edit = Me.BarEditItem12Edit
        Me.BarEditItem12.EditHeight = 25
        Me.BarEditItem12.EditWidth = 70
        Me.BarEditItem12.Id = 226
        Me.BarEditItem12.Name = "BarEditItem12"
        ToolTipTitleItem22.Appearance.Image = CType(resources.GetObject("resource.Image74"), System.Drawing.Image)
        ToolTipTitleItem22.Appearance.Options.UseImage = True
        ToolTipTitleItem22.Image = CType(resources.GetObject("ToolTipTitleItem100.Image"), System.Drawing.Image)
        ToolTipTitleItem22.Text = "Status"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = resources.GetString("ToolTipItem92.Text")
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.BarEditItem12.SuperTip = SuperToolTip22
        Me.BarEditItem12Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem12Edit.Appearance.Options.UseFont = True
        Me.BarEditItem12Edit.Appearance.Options.UseTextOptions = True
        Me.BarEditItem12Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem12Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem12Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem12Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarEditItem12Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem12Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem12Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem12Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarEditItem12Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem12Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem12Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem12Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarEditItem12Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem12Edit.AutoHeight = False
        Me.BarEditItem12Edit.Name = "BarEditItem12Edit"
        Me.BarEditItem12Edit.ReadOnly = True
        Me.BarEditItem12Edit.UseReadOnlyAppearance = False
        Me.BarEditItem13.Edit = Me.BarEditItem13Edit
        Me.BarEditItem13.EditHeight = 25
        Me.BarEditItem13.EditWidth = 190
        Me.BarEditItem13.Id = 228
        Me.BarEditItem13.Name = "BarEditItem13"
        ToolTipTitleItem23.Appearance.Image = CType(resources.GetObject("resource.Image75"), System.Drawing.Image)
        ToolTipTitleItem23.Appearance.Options.UseImage = True
        ToolTipTitleItem23.Image = CType(resources.GetObject("ToolTipTitleItem101.Image"), System.Drawing.Image)
        ToolTipTitleItem23.Text = "Status"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = resources.GetString("ToolTipItem93.Text")
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.BarEditItem13.SuperTip = SuperToolTip23
        Me.BarEditItem13Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem13Edit.Appearance.Options.UseFont = True
        Me.BarEditItem13Edit.Appearance.Options.UseTextOptions = True
        Me.BarEditItem13Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem13Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem13Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarEditItem13Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarEditItem13Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem13Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem13Edit.AppearanceFocused.Options.UseFont = True
        Me.BarEditItem13Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarEditItem13Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem13Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarEditItem13Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarEditItem13Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarEditItem13Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem13Edit.AutoHeight = False
        Me.BarEditItem13Edit.Name = "BarEditItem13Edit"
        Me.BarEditItem13Edit.ReadOnly = True
        Me.BarEditItem13Edit.UseReadOnlyAppearance = False
        Me.BarButtonItemA130.Caption = "Setup Channels"
        Me.BarButtonItemA130.Id = 229
        Me.BarButtonItemA130.ImageOptions.LargeImageIndex = 65
        Me.BarButtonItemA130.Name = "BarButtonItemA130"
        ToolTipTitleItem24.Appearance.Image = CType(resources.GetObject("resource.Image76"), System.Drawing.Image)
        ToolTipTitleItem24.Appearance.Options.UseImage = True
        ToolTipTitleItem24.Image = CType(resources.GetObject("ToolTipTitleItem102.Image"), System.Drawing.Image)
        ToolTipTitleItem24.Text = "Setup"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Select this to start setting up the channels to display in each of the select roo" &
    "ms."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.BarButtonItemA130.SuperTip = SuperToolTip24
        Me.BarButtonItemA131.Caption = "Finish Setup"
        Me.BarButtonItemA131.Id = 232
        Me.BarButtonItemA131.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA131.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemA131.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA131.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemA131.Name = "BarButtonItemA131"
        ToolTipTitleItem25.Appearance.Image = CType(resources.GetObject("resource.Image77"), System.Drawing.Image)
        ToolTipTitleItem25.Appearance.Options.UseImage = True
        ToolTipTitleItem25.Image = CType(resources.GetObject("ToolTipTitleItem103.Image"), System.Drawing.Image)
        ToolTipTitleItem25.Text = "Finish"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "This will finish the setting up of the channels." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If less than 10 were " &
    "selected, only the selected channels will be displayed."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.BarButtonItemA131.SuperTip = SuperToolTip25
        Me.BarEditItem14.Caption = "Room\Channel (group box) Selected "
        Me.BarEditItem14.Edit = Me.RepositoryItemTextEdit2
        Me.BarEditItem14.EditWidth = 200
        Me.BarEditItem14.Id = 233
        Me.BarEditItem14.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem14.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem14.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem14.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem14.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem14.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem14.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem14.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem14.Name = "BarEditItem14"
        ToolTipTitleItem26.Appearance.Image = CType(resources.GetObject("resource.Image78"), System.Drawing.Image)
        ToolTipTitleItem26.Appearance.Options.UseImage = True
        ToolTipTitleItem26.Image = CType(resources.GetObject("ToolTipTitleItem104.Image"), System.Drawing.Image)
        ToolTipTitleItem26.Text = "Room Number"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "This will display the room number when it is selected when setting up the channel" &
    "s to display."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.BarEditItem14.SuperTip = SuperToolTip26
        Me.RepositoryItemTextEdit2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit2.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit2.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit2.AppearanceDisabled.Options.UseFont = True
        Me.RepositoryItemTextEdit2.AppearanceDisabled.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit2.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit2.AppearanceFocused.Options.UseFont = True
        Me.RepositoryItemTextEdit2.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit2.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit2.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit2.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.RepositoryItemTextEdit2.ReadOnly = True
        Me.RepositoryItemTextEdit2.UseReadOnlyAppearance = False
        Me.BarEditItem15.Caption = "Channels Selected"
        Me.BarEditItem15.Edit = Me.RepositoryItemTextEdit3
        Me.BarEditItem15.EditWidth = 300
        Me.BarEditItem15.Id = 234
        Me.BarEditItem15.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem15.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem15.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem15.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem15.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem15.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem15.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem15.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem15.Name = "BarEditItem15"
        ToolTipTitleItem27.Appearance.Image = CType(resources.GetObject("resource.Image79"), System.Drawing.Image)
        ToolTipTitleItem27.Appearance.Options.UseImage = True
        ToolTipTitleItem27.Image = CType(resources.GetObject("ToolTipTitleItem105.Image"), System.Drawing.Image)
        ToolTipTitleItem27.Text = "Channels Selected."
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "This will display each of the channels (up to 10) that will be displayed for the s" &
    "elected room."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.BarEditItem15.SuperTip = SuperToolTip27
        Me.RepositoryItemTextEdit3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit3.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit3.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit3.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit3.AppearanceDisabled.Options.UseFont = True
        Me.RepositoryItemTextEdit3.AppearanceDisabled.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit3.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit3.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit3.AppearanceFocused.Options.UseFont = True
        Me.RepositoryItemTextEdit3.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit3.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        Me.RepositoryItemTextEdit3.ReadOnly = True
        Me.RepositoryItemTextEdit3.UseReadOnlyAppearance = False
        Me.BarButtonItemA132.Caption = "Delete Last Selection"
        Me.BarButtonItemA132.Id = 235
        Me.BarButtonItemA132.ImageOptions.LargeImageIndex = 11
        Me.BarButtonItemA132.Name = "BarButtonItemA132"
        ToolTipTitleItem28.Appearance.Image = CType(resources.GetObject("resource.Image80"), System.Drawing.Image)
        ToolTipTitleItem28.Appearance.Options.UseImage = True
        ToolTipTitleItem28.Image = CType(resources.GetObject("ToolTipTitleItem106.Image"), System.Drawing.Image)
        ToolTipTitleItem28.Text = "Delete"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Delets the last channel that was selected."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.BarButtonItemA132.SuperTip = SuperToolTip28
        Me.BarButtonItemA133.Caption = "Cancel Selection"
        Me.BarButtonItemA133.Id = 236
        Me.BarButtonItemA133.ImageOptions.LargeImageIndex = 1
        Me.BarButtonItemA133.Name = "BarButtonItemA133"
        ToolTipTitleItem29.Text = "Cancel"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "This will cancel the channel selection proccess and clear any channels selected f" &
    "or the selected room number."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.BarButtonItemA133.SuperTip = SuperToolTip29
        Me.BarButtonItemA134.Caption = "CompScan"
        Me.BarButtonItemA134.Id = 237
        Me.BarButtonItemA134.ImageOptions.LargeImageIndex = 31
        Me.BarButtonItemA134.Name = "BarButtonItemA134"
        ToolTipTitleItem30.Appearance.Image = CType(resources.GetObject("resource.Image81"), System.Drawing.Image)
        ToolTipTitleItem30.Appearance.Options.UseImage = True
        ToolTipTitleItem30.Image = CType(resources.GetObject("ToolTipTitleItem108.Image"), System.Drawing.Image)
        ToolTipTitleItem30.Text = "MultiScan."
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Displays individual compressors data." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CompScans or MultiScans must" &
    " be connected for this function to operate."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.BarButtonItemA134.SuperTip = SuperToolTip30
        Me.BarEditItem19.Edit = Me.BarEditItem19Edit
        Me.BarEditItem19.EditValue = CType(0, Short)
        Me.BarEditItem19.EditWidth = 110
        Me.BarEditItem19.Id = 243
        Me.BarEditItem19.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem19.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem19.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem19.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem19.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarEditItem19.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarEditItem19.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarEditItem19.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarEditItem19.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarEditItem19.Name = "BarEditItem19"
        ToolTipTitleItem31.Appearance.Image = CType(resources.GetObject("resource.Image82"), System.Drawing.Image)
        ToolTipTitleItem31.Appearance.Options.UseImage = True
        ToolTipTitleItem31.Image = CType(resources.GetObject("ToolTipTitleItem109.Image"), System.Drawing.Image)
        ToolTipTitleItem31.Text = "Add a Panel or Room."
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = resources.GetString("ToolTipItem101.Text")
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.BarEditItem19.SuperTip = SuperToolTip31
        Me.BarEditItem19Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
    End Sub

End Class
