Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PanelControl55 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0103 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0118 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0113 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabPage26 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl45 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl239 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl240 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl57 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl241 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl242 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl243 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl46 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0124 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl245 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl47 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl246 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0035 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl247 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0129 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl58 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl59 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0109 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl60 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0104 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0119 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0114 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl35 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl217 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0133 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl216 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0131 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl215 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0132 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl214 As DevExpress.XtraEditors.LabelControl
End Class
