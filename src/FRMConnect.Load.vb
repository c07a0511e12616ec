' Prepares the connect form when it loads. It hooks the DataReceived events of SPA and SPP and
' binds GridConnectA to the first table of DsTempScanNamesA, showing only the ID and name columns.
' It restores the selected row from column 5 of the first GenInfo row, then starts TimerStartA and
' runs RegistrationCheck.
Imports DevExpress.XtraEditors

Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FRMConnect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AddHandler SPA.DataReceived, AddressOf SPA_dataReceive
            AddHandler SPP.DataReceived, AddressOf SPP_dataReceive
            GridConnectA.DataSource = DsTempScanNamesA.Tables(0)

            GridView1.Columns(0).Visible = False
            GridView1.Columns(1).Caption = "ID No."
            GridView1.Columns(2).Caption = "TempScan Name"
            GridView1.Columns(1).OptionsColumn.ReadOnly = True
            GridView1.Columns(2).OptionsColumn.ReadOnly = True

            GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            ' Indexing up to 24 needs at least 25 columns; fewer raises an exception, which the
            ' Catch below reports.
            For i = 3 To 24
                GridView1.Columns(i).Visible = False
            Next
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.Columns(1).Width = 40

            ' A null here means no row index is stored yet, so 0 is used and saved to the database
            ' through DaGenInfoA.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(5)) Then
                TempscanDoing = 0
                GridView1.FocusedRowHandle = TempscanDoing
                GridView1.SelectRow(TempscanDoing)
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(5) = TempscanDoing
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                ' The stored value becomes the focused row handle, so 2 selects the third row.
                TempscanDoing = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0).Item(5))
                GridView1.FocusedRowHandle = TempscanDoing
                GridView1.SelectRow(TempscanDoing)
            End If

            TimerStartA.Interval = 1000
            TimerStartA.Enabled = True
            RegistrationCheck()
        Catch ex As Exception
            ' Any failure skips the remaining steps, so the timer may not start and
            ' RegistrationCheck may not run.
            XtraMessageBox.Show("FRMConnect_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
