' Holds the form's state: lists of label, group and text-edit controls, counters, a return string
' and fixed-size arrays, all starting empty or zero. The constructor builds the designer layout,
' and Dispose releases the designer's components before the base form.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public StopDoingTime As Boolean = True
    Private ChanNum As New List(Of Label)
    Private TbRnoRA As New List(Of GroupControl)
    Private TbBnkRA As New List(Of LabelControl)
    Private TbCtlRA As New List(Of TextEdit)
    Private TbAs1RA As New List(Of TextEdit)
    Private TbAs2RA As New List(Of TextEdit)
    Private TbAs3RA As New List(Of TextEdit)
    Private TbLiqRA As New List(Of LabelControl)
    Private TbFanRA As New List(Of LabelControl)
    Private TbDefRA As New List(Of LabelControl)
    Private TbSucRA As New List(Of LabelControl)
    Private TbPidRA As New List(Of LabelControl)
    Private TbAlmRA As New List(Of LabelControl)

    Private suc As New List(Of TextEdit)
    Private tmp As New List(Of TextEdit)
    Private Labp As New List(Of LabelControl)
    Private ChannelsDisplayed As Integer = 0
    Private i As Integer = 0
    Private RetString As String = ""
    Private rooms_shown As Integer = 0
    ''' <summary>
    ''' In VB the bound is the top index, so ChanShown has 201 slots (0 to 200) and DailySetPoints
    ''' has 5 (0 to 4).
    ''' </summary>
    Private ChanShown(200) As Integer
    Private DailySetPoints(4) As Boolean

    ''' <summary>
    ''' Likewise TypeofCtlText holds 11 strings and DiffPosText holds 3.
    ''' </summary>
    Private TypeofCtlText(10) As String
    Private DiffPosText(2) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so it is checked first; the base Dispose below runs either
        ' way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
