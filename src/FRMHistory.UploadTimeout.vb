' Treats a silent TempScan as a timeout when Timer3 fires. It stops the timer, re-enables three
' FRMmdi bar buttons and resets the shared FirstDoing and Uploading values. It then disposes the
' progress form and tells the user the operation has stopped.
Imports DevExpress.XtraEditors

Partial Public Class FRMHistory
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Timer"
    Private Sub Timer3_Tick_1(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            ' Disabling the timer first makes this handler run once, so no further ticks arrive
            ' while the message box below is open.
            Timer3.Enabled = False
            FRMmdi.BarButtonItemA14.Enabled = True
            FRMmdi.BarButtonItemA15.Enabled = True
            FRMmdi.BarButtonItemA20.Enabled = True
            FirstDoing = False
            ' Sets Uploading back to 1, the mode that FRMload treats as a cancellable data-logged
            ' upload.
            Uploading = 1
            FRMload.Dispose()
            XtraMessageBox.Show("There was no responce from the TempScan." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show("Timer3_Tick" & vbCrLf & ex.Message)
        End Try

    End Sub
#End Region

End Class
