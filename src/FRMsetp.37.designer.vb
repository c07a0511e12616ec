Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TimeEditA0009 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0008 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0007 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0006 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEditA0005 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextInA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelA003 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl106 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0010 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0134 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0135 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabControl5 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SpinEditA0050 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl139 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl138 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl137 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl136 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl135 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl134 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl133 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl132 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl131 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl130 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0016 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl129 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0055 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0065 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0080 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0060 As DevExpress.XtraEditors.SpinEdit
End Class
