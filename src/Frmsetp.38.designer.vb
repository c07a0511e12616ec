Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0070 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0075 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEditA0011 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl128 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0095 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl127 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0090 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl125 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl124 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0022 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0021 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA06 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0085 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl140 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl141 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl142 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl143 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl144 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl145 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl146 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl147 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl148 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl149 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0017 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl150 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0056 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0066 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0081 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0061 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0071 As DevExpress.XtraEditors.SpinEdit
End Class
