Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarEditItem6 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPageGroup39 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup48 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup49 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PopupMenu4 As DevExpress.XtraBars.PopupMenu

    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem1"
        Me.BarButtonItem5.Id = 11
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem1"
        Me.BarButtonItem6.Id = 11
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem1"
        Me.BarButtonItem7.Id = 11
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem1"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem1"
        Me.BarButtonItem9.Id = 11
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(944, 736)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(184, 21)
        Me.SimpleButton1.TabIndex = 150
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Visible = False
        '
        'BarEditItem6
        '
        Me.BarEditItem6.Edit = Nothing
        Me.BarEditItem6.EditHeight = 40
        Me.BarEditItem6.EditValue = CType(0, Short)
        Me.BarEditItem6.EditWidth = 100
        Me.BarEditItem6.Id = 95
        Me.BarEditItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarEditItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarEditItem6.Name = "BarEditItem6"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.AllowTextClipping = False
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA45, True)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA18)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA17)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA33)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA32)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItemA46)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.ShowCaptionButton = False
        Me.RibbonPageGroup22.Text = "Graph Display Functions"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Print" & vbCrLf & "Preview"
        Me.BarButtonItem10.Id = 99
        Me.BarButtonItem10.ImageOptions.LargeImageIndex = 61
        Me.BarButtonItem10.ItemAppearance.Hovered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem10.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem10.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem10.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem10.ItemAppearance.Pressed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem10.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonPageGroup39
        '
        Me.RibbonPageGroup39.AllowTextClipping = False
        Me.RibbonPageGroup39.ItemLinks.Add(Me.BarButtonItemA102)
        Me.RibbonPageGroup39.Name = "RibbonPageGroup39"
        Me.RibbonPageGroup39.ShowCaptionButton = False
        Me.RibbonPageGroup39.Text = "Time to Next Update"
        '
        'RibbonPageGroup48
        '
        Me.RibbonPageGroup48.AllowTextClipping = False
        Me.RibbonPageGroup48.ItemLinks.Add(Me.BarButtonItemA100)
        Me.RibbonPageGroup48.ItemLinks.Add(Me.BarButtonItemA101)
        Me.RibbonPageGroup48.Name = "RibbonPageGroup48"
        Me.RibbonPageGroup48.ShowCaptionButton = False
        Me.RibbonPageGroup48.Text = "Views"
        '
        'RibbonPageGroup49
        '
        Me.RibbonPageGroup49.AllowTextClipping = False
        Me.RibbonPageGroup49.ItemLinks.Add(Me.BarButtonItemA100)
        Me.RibbonPageGroup49.ItemLinks.Add(Me.BarButtonItemA101)
        Me.RibbonPageGroup49.Name = "RibbonPageGroup49"
        Me.RibbonPageGroup49.ShowCaptionButton = False
        Me.RibbonPageGroup49.Text = "Views"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'PopupMenu4
        '
        Me.PopupMenu4.Name = "PopupMenu4"
        Me.PopupMenu4.Ribbon = Me.ribbonControl1
        '
        'Timer_re_send
        '
        Me.Timer_re_send.Interval = 1500
        '
        'FRMmdi
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1651, 725)
        Me.Controls.Add(Me.TextEditColourTest)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.TextInA)
        Me.Controls.Add(Me.ribbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "FRMmdi"
        Me.Ribbon = Me.ribbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selviren Instruments TempScan"
        CType(Me.BarButtonItemA23Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA35Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA36Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA44Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA065Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA066Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA43Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA069Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA070Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA42Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA27Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA072Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA073Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA074Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA075Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA076Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA077Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA079Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA080Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA095Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA102Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA103Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA104Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA110Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA111Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA112Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA113Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA114Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA115Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA116Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA117Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA118Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA40Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA122Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarButtonItemA123Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem11Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem12Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem13Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem19Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageTwite16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem22Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem20Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarEditItem16Edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditColourTest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
