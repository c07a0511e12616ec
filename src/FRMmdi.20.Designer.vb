Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItemA153 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem20 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem20Edit As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RibbonPageGroup63 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup64 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup65 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem16 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem16Edit As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RibbonPageGroup66 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItemA154 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA155 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA156 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup67 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup68 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup69 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA490 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA491 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup70 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Timer_re_send As System.Windows.Forms.Timer
    Friend WithEvents BarEditItem17 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarStaticItem11 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Timer_Status_Updated As System.Windows.Forms.Timer
    Friend WithEvents BarStaticItem12 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem13 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA492 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem18 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItemA494 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemA493 As DevExpress.XtraBars.BarButtonItem
End Class
