Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0140 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0139 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0138 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0137 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0136 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl204 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl51 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl46 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl41 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl36 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelA002 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl112 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl111 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl110 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl109 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl108 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlA05 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlA04 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlA03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlA02 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlA01 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0033 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0032 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0031 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0030 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0029 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0028 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0006 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl101 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl100 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl4 As DevExpress.XtraTab.XtraTabControl
End Class
