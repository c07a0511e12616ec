Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents XtraTabPage13 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0036 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0035 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0034 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage14 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SpinEditA0039 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0038 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0037 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl96 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl97 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl98 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl107 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage15 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SpinEditA0042 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0041 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0040 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl99 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl113 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage16 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SpinEditA0045 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0044 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0043 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl118 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl119 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl120 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl114 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage17 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SpinEditA0048 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0047 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0046 As DevExpress.XtraEditors.SpinEdit
End Class
