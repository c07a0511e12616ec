Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl121 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl122 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl123 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0007 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SpinEditA0027 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CheckEditA0039 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0007 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0002 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0003 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0004 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage18 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimeEditA0016 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0014 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0015 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0013 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ComboBoxEditA0008 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabPage19 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0009 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TimeEditA0020 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0018 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0019 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0017 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
End Class
