Imports DevExpress.XtraEditors

Public Class FRMloadshed
    Dim i As Integer = 0
    ' The order number the next clicked channel takes while load shedding is being set up.
    Dim NextShedOrder As Integer = 1

    ''' <summary>
    ''' Shows the loadshed table of the current TempScan database. Rows 0 to MaxRowsLoadShedA - 1
    ''' are channels 1 on; column 1 takes the channel name from column 25 of setp, and column 2
    ''' holds the load shed order, 0 for a channel that is not shed.
    ''' </summary>
    Public Sub LoadShedLoad()
        Try
            i = 0
            Do Until i > MaxRowsLoadShedA - 1
                DsLoadShedA.Tables("loadshed").Rows(i).Item(1) = DsSetp4A.Tables("setp").Rows(i).Item(25)
                i += 1
            Loop
            DaLoadShedA.Update(DsLoadShedA, "loadshed")
            GridLoadShedA.DataSource = DsLoadShedA.Tables("loadshed")
            GridView1.Columns(0).Caption = "Channel No."
            GridView1.Columns(1).Caption = "Channel Name"
            GridView1.Columns(2).Caption = "Load Shed Order"
            TextLoadShedA01.Text = Convert.ToString(NumberShed())
        Catch ex As Exception
            XtraMessageBox.Show("LoadShedLoad" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the order so that the channels can be clicked in the order they are to be turned
    ''' off. Nothing is saved until FinishLoadShedSetup; the Cancel button puts the order back.
    ''' </summary>
    Public Sub SetupLoadShed()
        Try
            i = 0
            Do Until i > MaxRowsLoadShedA - 1
                DsLoadShedA.Tables("loadshed").Rows(i).Item(2) = 0
                i += 1
            Loop
            NextShedOrder = 1
            TextLoadShedA01.Text = "0"
            CancelLoadShed.Visible = True
        Catch ex As Exception
            XtraMessageBox.Show("SetupLoadShed" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the new order. The channels that were not clicked keep 0 and are skipped.
    ''' </summary>
    Public Sub FinishLoadShedSetup()
        Try
            DaLoadShedA.Update(DsLoadShedA, "loadshed")
            CancelLoadShed.Visible = False
            TextLoadShedA01.Text = Convert.ToString(NumberShed())
        Catch ex As Exception
            XtraMessageBox.Show("FinishLoadShedSetup" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        Try
            If DoingLoadShed <> 2 Then Exit Sub
            ' A channel already in the order keeps its place.
            If DsLoadShedA.Tables("loadshed").Rows(e.RowHandle).Item(2) <> 0 Then
                Beep()
                Exit Sub
            End If
            DsLoadShedA.Tables("loadshed").Rows(e.RowHandle).Item(2) = NextShedOrder
            TextLoadShedA01.Text = Convert.ToString(NextShedOrder)
            NextShedOrder += 1
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_RowCellClick" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub CancelLoadShed_Click(sender As Object, e As EventArgs) Handles CancelLoadShed.Click
        Try
            ' The order goes back to what was last saved, and the ribbon may leave the page again.
            DsLoadShedA.Tables("loadshed").RejectChanges()
            TextLoadShedA01.Text = Convert.ToString(NumberShed())
            CancelLoadShed.Visible = False
            DoingLoadShed = 0
            CancelLoadShedPressed = True
        Catch ex As Exception
            XtraMessageBox.Show("CancelLoadShed_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the load shed order of every channel in one set point frame, P100 followed by one
    ''' comma-ended order per channel. The echo is confirmed through ChangingChanConName 10.
    ''' </summary>
    Public Sub SendtoTempScan()
        Dim StrTemp As String = ""
        Try
            If TempScanConA = False Then
                XtraMessageBox.Show("There is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If

            i = 0
            Do Until i > MaxRowsLoadShedA - 1
                StrTemp = StrTemp & Convert.ToString(DsLoadShedA.Tables("loadshed").Rows(i).Item(2)) & ","
                i += 1
            Loop

            SerialPortTxA = zz & "P100," & StrTemp & ee
            re_send_to_tempscan = SerialPortTxA
            re_send_count = 3
            sent_to_tempscan = "100," & StrTemp & "sret"

            TextLoadShedA01.BackColor = UpdateColourA
            StopBackColour = True
            StopBackColourTimer.Enabled = True
            ChangingChanConName = 10

            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
        Catch ex As Exception
            XtraMessageBox.Show("SendtoTempScan" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub PrintLoadShedSetting()
        Try
            If Not GridLoadShedA.IsPrintingAvailable Then
                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Return
            End If

            GridView1.Print()

        Catch ex As Exception
            XtraMessageBox.Show("PrintLoadShedSetting" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub StopBackColourTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles StopBackColourTimer.Tick
        StopBackColour = False
        Me.StopBackColourTimer.Enabled = False
    End Sub

    Private Function NumberShed() As Integer
        NumberShed = 0
        For Each Row As DataRow In DsLoadShedA.Tables("loadshed").Rows
            If Row.Item(2) <> 0 Then NumberShed += 1
        Next
    End Function

End Class
