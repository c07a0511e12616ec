<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMloadshed
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelloadshedA = New DevExpress.XtraEditors.PanelControl()
        Me.Tempscanid = New DevExpress.XtraEditors.TextEdit()
        Me.TextLoadShedA01 = New DevExpress.XtraEditors.TextEdit()
        Me.StopBackColourTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.Name = "FRMloadshed"
        Me.Text = "Load Shedding"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelloadshedA As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tempscanid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextLoadShedA01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StopBackColourTimer As System.Windows.Forms.Timer
End Class
