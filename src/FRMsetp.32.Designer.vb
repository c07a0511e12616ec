Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0011 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0010 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0009 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0008 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0007 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0006 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEditA0002 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0005 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0001 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0004 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0003 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0002 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0001 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelA005 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl252 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl251 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl261 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl260 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl250 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl249 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl248 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl244 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl235 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl226 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0141 As DevExpress.XtraEditors.SpinEdit
End Class
