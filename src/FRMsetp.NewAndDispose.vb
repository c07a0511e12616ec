Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports Packman
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public StopDoingTime As Boolean = True
    Dim TimeChanged As Boolean = False
    Dim HavePressedEnter As Boolean = False
    Private CompSelected As Decimal = 0
    Private CondSelected As Decimal = 0


    Dim rs As New Resizer
    ''' <summary>
    ''' VB sizes arrays by upper bound, so this holds 28 entries, indexes 0 through 27.
    ''' </summary>
    Public CompCondChannelaArray(27) As Integer

    Public Sub New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose itself even when disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
