Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0076 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0051 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEditA0012 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl151 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0096 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl152 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0091 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl153 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl154 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0024 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0023 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA07 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0086 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl156 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl157 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl158 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl159 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl160 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl161 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl162 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl163 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl164 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl165 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0018 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl166 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0057 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0067 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0082 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0062 As DevExpress.XtraEditors.SpinEdit
End Class
