' Declares the fields of a DevExpress form whose designer layout holds buttons, a timer, a grid
' with its view, text, color, check and spin editors, and labels. Every control field is declared
' WithEvents, so Handles clauses can bind to its events. Four private fields at the end keep state
' for the lifetime of each form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new button to one moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents TimerStartA As System.Windows.Forms.Timer
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTempScanIDA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTempScanNameA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddTempScanA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeletTempScanA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridConnectA As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The GridView is the view that displays and edits GridConnectA's rows, so row and cell events
    ''' come from it rather than from the grid control.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TempScanDatabaseA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ColorUpdateEditA As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckOnErrorA As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' A SpinEdit holds a numeric value, read through its Value property rather than as text.
    ''' </summary>
    Friend WithEvents StatusUpdateA As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' This field is typed as a TextEdit, so it behaves as a text editor whatever its name
    ''' suggests.
    ''' </summary>
    Friend WithEvents LineShapeA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit

    '***************
    ' PCDAQIF 4.0 Structure
    '***************
    Dim pcgis As PCG_INTERFACE_STRUCT
    ''' <summary>
    ''' Dim at class level makes this a private field, starting at 0.
    ''' </summary>
    Dim retVal As Integer
    ''' <summary>
    ''' Private field that starts as False until code sets it.
    ''' </summary>
    Dim Removing As Boolean
    ''' <summary>
    ''' Private field that stays Nothing until it is assigned, so code reading it should allow for
    ''' that.
    ''' </summary>
    Dim RemoveString As String
End Class
