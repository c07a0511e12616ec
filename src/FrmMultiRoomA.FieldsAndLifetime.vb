' Declares the form's shared state (control lists, counters and an integer array) and releases
' designer components when the form is disposed.
Imports DevExpress.XtraEditors

Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public StopDoingTime As Boolean = True
    Dim ChannelsDisplayed As Integer = 0
    Dim i As Integer = 0
    Dim RoomNum As New List(Of Label)
    Dim TbRnoRA As New List(Of GroupControl)
    Dim ChanNam As New List(Of LabelControl)
    Dim ChanTxt As New List(Of TextEdit)
    Public SettingMultiRoomNumber As Integer = 0
    Dim MultiChannelsCount As Integer = 0
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 13 slots, indexes 0 through 12.
    ''' </summary>
    Dim MultiChannels(12) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; the null check covers a form without
        ' designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, including finalizer calls.
        MyBase.Dispose(disposing)
    End Sub

End Class
