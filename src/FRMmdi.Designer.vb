Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarButtonItemA23Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA35Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA36Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA44Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA065Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA066Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA43Edit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItemA069Edit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItemA070Edit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItemA42Edit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRadioGroup2 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarButtonItemA27Edit = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarButtonItemA072Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA073Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA074Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA075Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA076Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA077Edit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItemA079Edit = New DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit()
        Me.BarButtonItemA080Edit = New DevExpress.XtraEditors.Repository.RepositoryItemColorPickEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.BarButtonItemA095Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarButtonItemA102Edit = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItemA103Edit = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItemA104Edit = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItemA110Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA111Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA112Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA113Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA114Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA115Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA116Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA117Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA118Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA40Edit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.SkinRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItemP01 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemP02 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA01 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA02 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA03 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA04 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA05 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA06 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA07 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA08 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA09 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA10 = New DevExpress.XtraBars.BarButtonItem()
        Me.GalleryDropDown2 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.BarButtonItemA11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA23 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA17 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItemA18 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItemA26 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA30 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItemA29 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA31 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA32 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem5 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemA35 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA36 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA37 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA40 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA41 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA46 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA45 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA44 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA054 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA055 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToggleSwitchItem2 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItemA056 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA059 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA060 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA061 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA057 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItemA058 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA062 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA063 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA064 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA065 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA066 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA067 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA068 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA071 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA43 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA069 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA070 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA42 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem8 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA27 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA072 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA073 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA074 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA075 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA076 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA077 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA079 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA080 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA085 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA086 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA087 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarEditItem7 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem9 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA090 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA091 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA092 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA093 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA094 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA095 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem10 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA097 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA098 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA100 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA101 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA102 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA103 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA104 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA110 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA111 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA112 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem6 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem7 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem8 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA113 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA114 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA115 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA116 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA117 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA118 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA120 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA121 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA122 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA122Edit = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarButtonItemA123 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemA123Edit = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarEditItem11 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem11Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem12 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem12Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem13 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem13Edit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA130 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA131 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem14 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem15 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA132 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA133 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA134 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem19 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem19Edit = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageTwite16 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarStaticItem9 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA500 = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinRibbonGalleryBarItem3 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.RibbonGalleryBarItem2 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.SkinRibbonGalleryBarItem4 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.RibbonGalleryBarItem3 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.RibbonGalleryBarItem4 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.GalleryDropDown4 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu3 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SkinRibbonGalleryBarItem5 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.BarLinkContainerItem1 = New DevExpress.XtraBars.BarLinkContainerItem()
        Me.BarStaticItem10 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemA140 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA141 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA142 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA145 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem21 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BarEditItem22 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem22Edit = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA146 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA147 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA143 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA150 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA151 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA152 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA153 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem20 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem20Edit = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BarEditItem16 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem16Edit = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemA154 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA155 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA156 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA490 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA491 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem17 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarStaticItem11 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem12 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem13 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA492 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem18 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItemA494 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemA493 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection32 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.settings1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup70 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupA01 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA02 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA03 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA04 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA05 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA06 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA07 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA08 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupA09 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup41 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup42 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup34 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup43 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup36 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup37 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup52 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup50 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup44 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup56 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup58 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup57 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup60 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup59 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup61 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup62 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup38 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup53 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup51 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup45 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup55 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup47 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup40 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup54 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup46 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup63 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup64 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup65 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup66 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup67 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup68 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup69 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageCollection16 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GalleryDropDown3 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SkinRibbonGalleryBarItem2 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.ImageCollLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.TimerAutoConnectA = New System.Windows.Forms.Timer(Me.components)
        Me.TextInA = New DevExpress.XtraEditors.MemoEdit()
        Me.TextEditColourTest = New DevExpress.XtraEditors.TextEdit()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarEditItem6 = New DevExpress.XtraBars.BarEditItem()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.StatusTimerA = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonPageGroup39 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup48 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup49 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PopupMenu4 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Timer_re_send = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Status_Updated = New System.Windows.Forms.Timer(Me.components)
        DirectCast(Me.BarButtonItemA23Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA35Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA36Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA44Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA065Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA066Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA43Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA069Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA070Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA42Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemRadioGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA27Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA072Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA073Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA074Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA075Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA076Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA077Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA079Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA080Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA095Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA102Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA103Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA104Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA110Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA111Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA112Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA113Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA114Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA115Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA116Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA117Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA118Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA40Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA122Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarButtonItemA123Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem11Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem12Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem13Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem19Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ImageTwite16, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem22Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem20Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.BarEditItem16Edit, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ImageCollection32, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ImageCollection16, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ImageCollLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextEditColourTest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.PopupMenu4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarButtonItemA23Edit
        '
        Me.BarButtonItemA23Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA23Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA23Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA23Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA23Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA23Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA23Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA23Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA23Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA23Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA23Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA23Edit.AutoHeight = False
        Me.BarButtonItemA23Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA23Edit.Name = "BarButtonItemA23Edit"
        Me.BarButtonItemA23Edit.Sorted = True
        Me.BarButtonItemA23Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BarButtonItemA23Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA35Edit
        '
        Me.BarButtonItemA35Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA35Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA35Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA35Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA35Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA35Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA35Edit.AutoHeight = False
        Me.BarButtonItemA35Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA35Edit.DropDownRows = 15
        Me.BarButtonItemA35Edit.Name = "BarButtonItemA35Edit"
        Me.BarButtonItemA35Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BarButtonItemA35Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA36Edit
        '
        Me.BarButtonItemA36Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA36Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA36Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA36Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA36Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA36Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA36Edit.AutoHeight = False
        Me.BarButtonItemA36Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA36Edit.DropDownRows = 15
        Me.BarButtonItemA36Edit.Name = "BarButtonItemA36Edit"
        Me.BarButtonItemA36Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BarButtonItemA36Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA44Edit
        '
        Me.BarButtonItemA44Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA44Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA44Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA44Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA44Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA44Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA44Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA44Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA44Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA44Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA44Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA44Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA44Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA44Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA44Edit.AutoHeight = False
        Me.BarButtonItemA44Edit.Name = "BarButtonItemA44Edit"
        Me.BarButtonItemA44Edit.ReadOnly = True
        Me.BarButtonItemA44Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA065Edit
        '
        Me.BarButtonItemA065Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA065Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA065Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA065Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA065Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA065Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA065Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA065Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA065Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA065Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA065Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA065Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA065Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA065Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA065Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA065Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA065Edit.AutoHeight = False
        Me.BarButtonItemA065Edit.Name = "BarButtonItemA065Edit"
        '
        'BarButtonItemA066Edit
        '
        Me.BarButtonItemA066Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA066Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA066Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA066Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA066Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA066Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA066Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA066Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA066Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA066Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA066Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA066Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA066Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA066Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA066Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA066Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA066Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA066Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA066Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA066Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA066Edit.AutoHeight = False
        Me.BarButtonItemA066Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA066Edit.Name = "BarButtonItemA066Edit"
        Me.BarButtonItemA066Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BarButtonItemA43Edit
        '
        Me.BarButtonItemA43Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA43Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA43Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA43Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.AppearanceDropDownHeader.Options.UseFont = True
        Me.BarButtonItemA43Edit.AppearanceDropDownHeader.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA43Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA43Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA43Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA43Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA43Edit.AutoHeight = False
        Me.BarButtonItemA43Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA43Edit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TimeandDate", "Date and Time", 95, DevExpress.Utils.FormatType.DateTime, "d", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Xposition", "Pos.", 25, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.BarButtonItemA43Edit.DisplayFormat.FormatString = "g"
        Me.BarButtonItemA43Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BarButtonItemA43Edit.DisplayMember = "TimeandDate"
        Me.BarButtonItemA43Edit.DropDownRows = 15
        Me.BarButtonItemA43Edit.Name = "BarButtonItemA43Edit"
        Me.BarButtonItemA43Edit.NullText = "No Data"
        Me.BarButtonItemA43Edit.ValueMember = "Xposition"
        '
        'BarButtonItemA069Edit
        '
        Me.BarButtonItemA069Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA069Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA069Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA069Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA069Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA069Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA069Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA069Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA069Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA069Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA069Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub

End Class
