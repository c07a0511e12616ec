Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl206 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0031 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl205 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0125 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl37 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl40 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0105 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl39 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0100 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0115 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0110 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabPage27 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl36 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl126 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl155 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl42 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl171 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl187 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl203 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl37 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0121 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl218 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl219 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0032 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl220 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0126 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl43 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl44 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0106 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl45 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0101 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0116 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0111 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabPage28 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
End Class
