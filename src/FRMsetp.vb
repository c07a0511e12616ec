' Declares one part of the DevExpress XtraForm FRMsetp: WithEvents fields for its editors, labels,
' buttons, panel, popup container, behavior manager and timer, plus private fields for a grid
' cell's row, column, colour and text and an integer start value. No methods are declared here, so
' these fields are the state shared with the class's other parts.
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports System.Threading
Imports System.Environment
Imports Microsoft.Win32
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Win
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports DevExpress.Portable
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Deployment.Application
Imports DevExpress.Utils.Animation
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Filtering


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new instance to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents SpinEditA0130 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl213 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditA0036 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEditA0040 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelSetpA32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelControl262 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl259 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl258 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl257 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl256 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl255 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl253 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl264 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl263 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl254 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Holding a handler in this public field does not subscribe it to any grid view's RowCellStyle
    ''' event; it must still be added with AddHandler.
    ''' </summary>
    Public RowCellStyle As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventHandler
    ''' <summary>
    ''' Both integers start at 0, which is also a valid grid row and column, until assigned.
    ''' </summary>
    Private Grid1Row As Integer
    Private Grid1Col As Integer
    ''' <summary>
    ''' Color.Empty until assigned, and GridVal1 stays Nothing until set.
    ''' </summary>
    Private colour1 As Color
    Private GridVal1 As String
    Private CompCondChanStart As Integer

End Class
