Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0063 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0073 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0078 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0053 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEditA0014 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl183 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0098 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl184 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0093 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl185 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl186 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0028 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0027 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA09 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0088 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl27 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl188 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl189 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl190 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl191 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl192 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl193 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl194 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl195 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl196 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl197 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0020 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl198 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0059 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0069 As DevExpress.XtraEditors.SpinEdit
End Class
