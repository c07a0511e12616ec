Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEditA0072 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0077 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0052 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEditA0013 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl167 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0097 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl168 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0092 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl169 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl170 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0026 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditA0025 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControlA08 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditA0087 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl172 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl173 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl174 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl175 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl176 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl177 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl178 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl179 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl180 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl181 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0019 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl182 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SpinEditA0058 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0068 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditA0083 As DevExpress.XtraEditors.SpinEdit

End Class
