Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    Friend WithEvents SpinEditA0019 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0018 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0017 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEditA0016 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0015 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0014 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0013 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0012 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TimeEditA0004 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0003 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0002 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0001 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControlA0003 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Text2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControlA0002 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControlA0001 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
#End Region
End Class
