Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0049 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0005 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0004 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0003 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEditA0001 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0010 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0005 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0006 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0041 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditA0009 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SpinEditA0026 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0025 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0024 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0023 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CheckEditA0008 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SpinEditA0022 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As Global.DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As Global.DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As Global.DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimeEditA0012 As Global.DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0011 As Global.DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0010 As Global.DevExpress.XtraEditors.TimeEdit
End Class
