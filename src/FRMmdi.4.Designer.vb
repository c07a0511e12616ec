Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Dim SuperToolTip173 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem171 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem183 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip174 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem172 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem184 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip175 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem173 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem185 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip176 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem174 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem186 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip177 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem175 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem187 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip178 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem176 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem188 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip179 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem177 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem189 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip180 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem178 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem190 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip181 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem179 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem191 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip182 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem180 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem192 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip183 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem181 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem193 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip184 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem182 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem194 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip185 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem183 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem195 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip186 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem184 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem196 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip187 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem185 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem197 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem186 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()

        CType(BarButtonItemA46.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA46.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA46.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA46.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA46.Name = "BarButtonItemA46"
        ToolTipTitleItem171.Appearance.Image = CType(resources.GetObject("resource.Image23"), System.Drawing.Image)
        ToolTipTitleItem171.Appearance.Options.UseImage = True
        ToolTipTitleItem171.Image = CType(resources.GetObject("ToolTipTitleItem37.Image"), System.Drawing.Image)
        ToolTipTitleItem171.Text = "Legend"
        ToolTipItem183.LeftIndent = 6
        ToolTipItem183.Text = "Selects wether to display the graph legend or not."
        SuperToolTip173.Items.Add(ToolTipTitleItem171)
        SuperToolTip173.Items.Add(ToolTipItem183)
        BarButtonItemA46.SuperTip = SuperToolTip173
        '
        'BarButtonItemA45
        '
        BarButtonItemA45.Caption = "Series Markers"
        BarButtonItemA45.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        BarButtonItemA45.Id = 120
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA45.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA45.Name = "BarButtonItemA45"
        ToolTipTitleItem172.Appearance.Image = CType(resources.GetObject("resource.Image24"), System.Drawing.Image)
        ToolTipTitleItem172.Appearance.Options.UseImage = True
        ToolTipTitleItem172.Image = CType(resources.GetObject("ToolTipTitleItem38.Image"), System.Drawing.Image)
        ToolTipTitleItem172.Text = "Markers"
        ToolTipItem184.LeftIndent = 6
        ToolTipItem184.Text = "Selectes wether to display the markers at the cursor position in the graph."
        SuperToolTip174.Items.Add(ToolTipTitleItem172)
        SuperToolTip174.Items.Add(ToolTipItem184)
        BarButtonItemA45.SuperTip = SuperToolTip174
        '
        'BarButtonItemA44
        '
        BarButtonItemA44.Caption = "No. of Points"
        BarButtonItemA44.Edit = Me.BarButtonItemA44Edit
        BarButtonItemA44.EditWidth = 40
        BarButtonItemA44.Id = 121
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA44.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA44.Name = "BarButtonItemA44"
        ToolTipTitleItem173.Appearance.Image = CType(resources.GetObject("resource.Image25"), System.Drawing.Image)
        ToolTipTitleItem173.Appearance.Options.UseImage = True
        ToolTipTitleItem173.Image = CType(resources.GetObject("ToolTipTitleItem39.Image"), System.Drawing.Image)
        ToolTipTitleItem173.Text = "Points"
        ToolTipItem185.LeftIndent = 6
        ToolTipItem185.Text = "Displays the number of records in the currently displayed database."
        SuperToolTip175.Items.Add(ToolTipTitleItem173)
        SuperToolTip175.Items.Add(ToolTipItem185)
        BarButtonItemA44.SuperTip = SuperToolTip175
        '
        'BarButtonItemA054
        '
        BarButtonItemA054.Caption = "NEW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        BarButtonItemA054.Id = 122
        BarButtonItemA054.ImageOptions.LargeImageIndex = 42
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA054.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA054.Name = "BarButtonItemA054"
        ToolTipTitleItem174.Appearance.Image = CType(resources.GetObject("resource.Image26"), System.Drawing.Image)
        ToolTipTitleItem174.Appearance.Options.UseImage = True
        ToolTipTitleItem174.Image = CType(resources.GetObject("ToolTipTitleItem40.Image"), System.Drawing.Image)
        ToolTipTitleItem174.Text = "Up Load New"
        ToolTipItem186.LeftIndent = 6
        ToolTipItem186.Text = "Uploads all new data from the TempScan and adds the records to the current data " &
    "logged."
        SuperToolTip176.Items.Add(ToolTipTitleItem174)
        SuperToolTip176.Items.Add(ToolTipItem186)
        BarButtonItemA054.SuperTip = SuperToolTip176
        '
        'BarButtonItemA055
        '
        BarButtonItemA055.Caption = "ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        BarButtonItemA055.Id = 123
        BarButtonItemA055.ImageOptions.LargeImageIndex = 43
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(BarButtonItemA055.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA055.Name = "BarButtonItemA055"
        ToolTipTitleItem175.Appearance.Image = CType(resources.GetObject("resource.Image27"), System.Drawing.Image)
        ToolTipTitleItem175.Appearance.Options.UseImage = True
        ToolTipTitleItem175.Image = CType(resources.GetObject("ToolTipTitleItem41.Image"), System.Drawing.Image)
        ToolTipTitleItem175.Text = "Up load All"
        ToolTipItem187.LeftIndent = 6
        ToolTipItem187.Text = "Uploads all data logged in the TempScan and delets all of the current data logged" &
    " on the computer."
        SuperToolTip177.Items.Add(ToolTipTitleItem175)
        SuperToolTip177.Items.Add(ToolTipItem187)
        BarButtonItemA055.SuperTip = SuperToolTip177
        '
        'BarToggleSwitchItem2
        '
        BarToggleSwitchItem2.Caption = "BarToggleSwitchItem2"
        BarToggleSwitchItem2.Id = 125
        BarToggleSwitchItem2.Name = "BarToggleSwitchItem2"
        '
        'BarButtonItemA056
        '
        BarButtonItemA056.Caption = "Series Marker"
        BarButtonItemA056.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.AfterText
        BarButtonItemA056.Id = 127
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA056.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA056.Name = "BarButtonItemA056"
        ToolTipTitleItem176.Appearance.Image = CType(resources.GetObject("resource.Image28"), System.Drawing.Image)
        ToolTipTitleItem176.Appearance.Options.UseImage = True
        ToolTipTitleItem176.Image = CType(resources.GetObject("ToolTipTitleItem42.Image"), System.Drawing.Image)
        ToolTipTitleItem176.Text = "Markers"
        ToolTipItem188.LeftIndent = 6
        ToolTipItem188.Text = "Selectes wether to display the markers at the cursor position in the graph."
        SuperToolTip178.Items.Add(ToolTipTitleItem176)
        SuperToolTip178.Items.Add(ToolTipItem188)
        BarButtonItemA056.SuperTip = SuperToolTip178
        '
        'BarButtonItemA059
        '
        BarButtonItemA059.BindableChecked = True
        BarButtonItemA059.Caption = "Display Legend"
        BarButtonItemA059.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.AfterText
        BarButtonItemA059.Checked = True
        BarButtonItemA059.Id = 128
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA059.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA059.Name = "BarButtonItemA059"
        ToolTipTitleItem177.Appearance.Image = CType(resources.GetObject("resource.Image29"), System.Drawing.Image)
        ToolTipTitleItem177.Appearance.Options.UseImage = True
        ToolTipTitleItem177.Image = CType(resources.GetObject("ToolTipTitleItem43.Image"), System.Drawing.Image)
        ToolTipTitleItem177.Text = "Legend"
        ToolTipItem189.LeftIndent = 6
        ToolTipItem189.Text = "Selects wether to display the graph legend or not."
        SuperToolTip179.Items.Add(ToolTipTitleItem177)
        SuperToolTip179.Items.Add(ToolTipItem189)
        BarButtonItemA059.SuperTip = SuperToolTip179
        '
        'BarButtonItemA060
        '
        BarButtonItemA060.Caption = "Reset Zoom"
        BarButtonItemA060.Id = 129
        BarButtonItemA060.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA060.ImageOptions.Image"), System.Drawing.Image)
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA060.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA060.Name = "BarButtonItemA060"
        ToolTipTitleItem178.Appearance.Image = CType(resources.GetObject("resource.Image30"), System.Drawing.Image)
        ToolTipTitleItem178.Appearance.Options.UseImage = True
        ToolTipTitleItem178.Image = CType(resources.GetObject("ToolTipTitleItem44.Image"), System.Drawing.Image)
        ToolTipTitleItem178.Text = "Zoom"
        ToolTipItem190.LeftIndent = 6
        ToolTipItem190.Text = "Restes the zoom level to the original size."
        SuperToolTip180.Items.Add(ToolTipTitleItem178)
        SuperToolTip180.Items.Add(ToolTipItem190)
        BarButtonItemA060.SuperTip = SuperToolTip180
        '
        'BarButtonItemA061
        '
        BarButtonItemA061.Caption = "Quick Print"
        BarButtonItemA061.Id = 130
        BarButtonItemA061.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA061.ImageOptions.Image"), System.Drawing.Image)
        BarButtonItemA061.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA061.ImageOptions.LargeImage"), System.Drawing.Image)
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA061.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA061.Name = "BarButtonItemA061"
        ToolTipTitleItem179.Appearance.Image = CType(resources.GetObject("resource.Image31"), System.Drawing.Image)
        ToolTipTitleItem179.Appearance.Options.UseImage = True
        ToolTipTitleItem179.Image = CType(resources.GetObject("ToolTipTitleItem45.Image"), System.Drawing.Image)
        ToolTipTitleItem179.Text = "Print"
        ToolTipItem191.LeftIndent = 6
        ToolTipItem191.Text = "Select to print the text grid or the graph imediatly depending on which is curren" &
    "tly displayed."
        SuperToolTip181.Items.Add(ToolTipTitleItem179)
        SuperToolTip181.Items.Add(ToolTipItem191)
        BarButtonItemA061.SuperTip = SuperToolTip181
        '
        'BarButtonItemA057
        '
        BarButtonItemA057.Caption = "Graph"
        BarButtonItemA057.Id = 131
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA057.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA057.Name = "BarButtonItemA057"
        ToolTipTitleItem180.Appearance.Image = CType(resources.GetObject("resource.Image32"), System.Drawing.Image)
        ToolTipTitleItem180.Appearance.Options.UseImage = True
        ToolTipTitleItem180.Image = CType(resources.GetObject("ToolTipTitleItem46.Image"), System.Drawing.Image)
        ToolTipTitleItem180.Text = "Graph."
        ToolTipItem192.LeftIndent = 6
        ToolTipItem192.Text = "Toggels beteewn displaying the data logged in a graph and displaying the data log" &
    "ged in a text grid."
        SuperToolTip182.Items.Add(ToolTipTitleItem180)
        SuperToolTip182.Items.Add(ToolTipItem192)
        BarButtonItemA057.SuperTip = SuperToolTip182
        '
        'BarButtonItemA058
        '
        BarButtonItemA058.Caption = "Ribbon"
        BarButtonItemA058.Id = 132
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA058.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA058.Name = "BarButtonItemA058"
        ToolTipTitleItem181.Appearance.Image = CType(resources.GetObject("resource.Image33"), System.Drawing.Image)
        ToolTipTitleItem181.Appearance.Options.UseImage = True
        ToolTipTitleItem181.Image = CType(resources.GetObject("ToolTipTitleItem47.Image"), System.Drawing.Image)
        ToolTipTitleItem181.Text = "Ribbon"
        ToolTipItem193.LeftIndent = 6
        ToolTipItem193.Text = "Toggels between displaying the graph ribbon and not."
        SuperToolTip183.Items.Add(ToolTipTitleItem181)
        SuperToolTip183.Items.Add(ToolTipItem193)
        BarButtonItemA058.SuperTip = SuperToolTip183
        '
        'BarButtonItem3
        '
        BarButtonItem3.Caption = "BarButtonItem3"
        BarButtonItem3.Id = 133
        BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItemA062
        '
        BarButtonItemA062.Caption = "Print Preview"
        BarButtonItemA062.Id = 134
        BarButtonItemA062.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA062.ImageOptions.Image"), System.Drawing.Image)
        BarButtonItemA062.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemA062.ImageOptions.LargeImage"), System.Drawing.Image)
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA062.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA062.Name = "BarButtonItemA062"
        ToolTipTitleItem182.Appearance.Image = CType(resources.GetObject("resource.Image34"), System.Drawing.Image)
        ToolTipTitleItem182.Appearance.Options.UseImage = True
        ToolTipTitleItem182.Image = CType(resources.GetObject("ToolTipTitleItem48.Image"), System.Drawing.Image)
        ToolTipTitleItem182.Text = "Print"
        ToolTipItem194.LeftIndent = 6
        ToolTipItem194.Text = "Selects the printer dialog which a printer can be selected and setup before print" &
    "ing."
        SuperToolTip184.Items.Add(ToolTipTitleItem182)
        SuperToolTip184.Items.Add(ToolTipItem194)
        BarButtonItemA062.SuperTip = SuperToolTip184
        '
        'BarButtonItemA063
        '
        BarButtonItemA063.Caption = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TempScan"
        BarButtonItemA063.Id = 135
        BarButtonItemA063.ImageOptions.LargeImageIndex = 49
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA063.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA063.Name = "BarButtonItemA063"
        ToolTipTitleItem183.Appearance.Image = My.Resources.Resources.a32
        ToolTipTitleItem183.Appearance.Options.UseImage = True
        ToolTipTitleItem183.Image = My.Resources.Resources.a32
        ToolTipTitleItem183.Text = "TempScan"
        ToolTipItem195.LeftIndent = 6
        ToolTipItem195.Text = "Select to delete all data that is logged in the TempScan."
        SuperToolTip185.Items.Add(ToolTipTitleItem183)
        SuperToolTip185.Items.Add(ToolTipItem195)
        BarButtonItemA063.SuperTip = SuperToolTip185
        '
        'BarButtonItemA064
        '
        BarButtonItemA064.Caption = "Convert MDB"
        BarButtonItemA064.Id = 136
        BarButtonItemA064.ImageOptions.Image = CType(resources.GetObject("BarButtonItemA064.ImageOptions.Image"), System.Drawing.Image)
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(BarButtonItemA064.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        BarButtonItemA064.Name = "BarButtonItemA064"
        ToolTipTitleItem184.Appearance.Image = CType(resources.GetObject("resource.Image35"), System.Drawing.Image)
        ToolTipTitleItem184.Appearance.Options.UseImage = True
        ToolTipTitleItem184.Image = CType(resources.GetObject("ToolTipTitleItem50.Image"), System.Drawing.Image)
        ToolTipTitleItem184.Text = "Convert Database"
        ToolTipItem196.LeftIndent = 6
        ToolTipItem196.Text = resources.GetString("ToolTipItem45.Text")
        ToolTipTitleItem186.LeftIndent = 6
        ToolTipTitleItem186.Text = "Convert Database"
        SuperToolTip186.Items.Add(ToolTipTitleItem184)
        SuperToolTip186.Items.Add(ToolTipItem196)
        SuperToolTip186.Items.Add(ToolTipTitleItem186)
        BarButtonItemA064.SuperTip = SuperToolTip186
        '
        'BarButtonItemA065
        '
        BarButtonItemA065.Caption = "No. of Points"
        BarButtonItemA065.Edit = Me.BarButtonItemA065Edit
        BarButtonItemA065.EditWidth = 40
        BarButtonItemA065.Id = 137
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Normal.Options.UseFont = True
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemAppearance, DevExpress.XtraBars.StateAppearances).Pressed.Options.UseFont = True
        CType(BarButtonItemA065.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Disabled.Options.UseFont = True
        CType(BarButtonItemA065.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Font = New System.Drawing.Font("Arial", 9.0!)
        CType(BarButtonItemA065.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Hovered.Options.UseFont = True
        CType(BarButtonItemA065.ItemInMenuAppearance, DevExpress.XtraBars.StateAppearances).Normal.Font = New System.Drawing.Font("Arial", 9.0!)
    End Sub

End Class
