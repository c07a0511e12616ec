' Manages the A-side TempScan link and its local data: deleting a TempScan record along with its
' diagram and database files, saving two check-box settings to the GenInfo table, opening and
' closing serial port SPA with a retrying connect handshake, and compacting the current Access
' database. Connecting writes a trigger string and starts TimerConnectTimeOutA, whose ticks resend
' it and count attempts in SerialConnectTOutA; once more than three resends have gone unanswered,
' a disconnect click is simulated. Received bytes are read on the port's event thread and handed
' through BeginInvoke to txt_outA, which appends them to FRMmdi.TextInA and calls
' FRMmdi.SearchTextA. Any failure there tears the link down the same way the disconnect button
' does.
Imports DevExpress.XtraEditors

Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''''delete TempScan Sensor Aconnected
    Private Sub DeletTempScanA_Click(sender As Object, e As EventArgs) Handles DeletTempScanA.Click
        Dim yesResult As DialogResult
        Dim nextRow As Integer = 0
        ' Creating the builder on DaTempScanNamesA gives the adapter the delete command that the
        ' Update call below needs to remove the marked row from the database.
        Dim cmdBuilder As New OleDb.OleDbCommandBuilder(DaTempScanNamesA)
        Try
            ' MaxRowsTempScanNamesA is the running count of TempScan rows and is decremented after
            ' each delete, so this guard keeps at least one row in the table.
            If MaxRowsTempScanNamesA = 1 Then
                XtraMessageBox.Show("There is only one TempScan left. " & vbCrLf & "There must be at least one TempScan in the database." & vbCrLf & "Add a TempScan then delete the required TempScan from the data base.", "Can not delete", MessageBoxButtons.OK)
                Exit Sub
            End If
            yesResult = XtraMessageBox.Show("Are you sure, this will delete the currently selected" & vbCrLf & "TempScan from the data base and all history etc.", "Confirmation", MessageBoxButtons.YesNo)
            If yesResult = Windows.Forms.DialogResult.Yes Then
                ' Diagram files are keyed by TempScanIDdoing, so an ID of 7 removes
                ' Diagram1C-7.xml through Diagram5C-7.xml and then Diagram1-7.xml through
                ' Diagram5-7.xml. Each file is killed only if it exists, so missing files do not
                ' raise an error.
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram1C-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram1C-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram2C-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram2C-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram3C-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram3C-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram4C-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram4C-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram5C-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram5C-" & CStr(TempScanIDdoing) & ".xml")

                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram1-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram1-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram2-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram2-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram3-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram3-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram4-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram4-" & CStr(TempScanIDdoing) & ".xml")
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram5-" & CStr(TempScanIDdoing) & ".xml") Then Kill(CurDir() & "\Diagram5-" & CStr(TempScanIDdoing) & ".xml")
                ' The database file name comes from column 1 of the selected row, with a "t-"
                ' prefix. This must run before the row is deleted on the next line. The row index
                ' here is TempscanDoing, which is a different variable from the ID used for the
                ' diagram files.
                If My.Computer.FileSystem.FileExists(CurDir() & "\t-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".accdb") Then Kill(CurDir() & "\t-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".accdb")
                ' Delete only marks the row. The adapter's Update then sends the deletion to the
                ' database, and the count is reduced only after that succeeds.
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Delete()
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                MaxRowsTempScanNamesA = MaxRowsTempScanNamesA - 1
            End If
        Catch ex As Exception
            ' Any failure stops the remaining steps, so files already killed stay deleted even if
            ' the row is not.
            XtraMessageBox.Show("FRMConnect.DeletTempScanA.Click" & vbCrLf & ex.Message)
        End Try
    End Sub
    Private Sub CheckAutoConnectA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAutoConnectA.CheckedChanged
        ' The CheckState is stored as an integer (0 unchecked, 1 checked, 2 indeterminate) in row
        ' 0, column 7, and is saved at once.
        DsGenInfoA.Tables("GenInfo").Rows(0).Item(7) = CInt(CheckAutoConnectA.CheckState)
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
    End Sub

    Private Sub CheckOnErrorA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckOnErrorA.CheckedChanged
        Dim chkk As Integer
        chkk = CInt(CheckOnErrorA.CheckState)
        ' This setting lives in row 2, column 2 of GenInfo, and CBool below turns any nonzero
        ' state, including 2, into True for AutoDisconnectA.
        DsGenInfoA.Tables("GenInfo").Rows(2).Item(2) = chkk
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        AutoDisconnectA = CBool(chkk)
    End Sub

    Sub ConnecttoTempScanA()
        ' Routes callers through the same click handler, so the port checks and UI updates are
        ' identical either way.
        ConnectTempScanA.PerformClick()
    End Sub
    Private Sub ConnectTempScanA_Click(sender As Object, e As EventArgs) Handles ConnectTempScanA.Click
        Try
            ' Empties the receive text so characters from an earlier session do not stay in front
            ' of the new reply.
            FRMmdi.TextInA.Text = String.Empty ''clear the raw data box
            ' Opening a SerialPort that is already open throws, so this case is reported and the
            ' method returns.
            If SPA.IsOpen Then
                XtraMessageBox.Show("The port is already open.", "Port Opened", MessageBoxButtons.OK)
                Exit Sub
            Else
                ''open the Port for sensor A 
                SPA.Open()
                ConnectTempScanA.Image = My.Resources.computer_network_green
                DisConnectTempScanA.Image = My.Resources.computer_network_green
                TextTempScanTimeDateA.Text = String.Empty
                TextTempScanVersionA.Text = String.Empty
                TextTempScanResetsA.Text = String.Empty
                TextTempScanIDSentA.Text = String.Empty
                ConnectStatusA.Text = "Waiting for TempScan"
                ConnectStatusA.Left = 50
                ' The trigger string is rebuilt before each send, and the timer tick sends the
                ' same text on every retry.
                SerialPortTxA = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZCONNECTK" & ee
                SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                ' The interval is set to 3000 only inside the tick, so the first wait uses
                ' whatever interval the timer already has. The counter reset runs on the UI thread
                ' before any tick can fire.
                TimerConnectTimeOutA.Enabled = True
                SerialConnectTOutA = 0
            End If
        Catch ex As Exception
            XtraMessageBox.Show("ConnectTempScanA_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub DisConnectTempScanA_Click(sender As Object, e As EventArgs) Handles DisConnectTempScanA.Click
        Try
            ' Stopping the timer first prevents a pending tick from writing to a port that is
            ' about to close.
            TimerConnectTimeOutA.Enabled = False
            If Not SPA.IsOpen Then
                XtraMessageBox.Show("The port is already closed.", "Port Closed", MessageBoxButtons.OK)
                Exit Sub
            Else
                SPA.Close()
                ConnectTempScanA.Image = My.Resources.computer_network_red
                DisConnectTempScanA.Image = My.Resources.computer_network_red
                ' Returns the controls and status display to their unconnected state; txt_outA's
                ' error path repeats these same steps.
                Me.GroupControl80.Enabled = True
                Me.GroupControl2.Enabled = True
                Me.DatabaseCompactA.Enabled = True
                Me.DatabaseVerifyA.Enabled = True
                LineShapeA.BackColor = Color.Red
                TextTempScanTimeDateA.Text = "????"
                TextTempScanVersionA.Text = "????"
                TextTempScanResetsA.Text = "????"
                TextTempScanIDSentA.Text = "????"
                ConnectStatusA.Text = "Not Connected"
                ConnectStatusA.Left = 80
                TempScanConA = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("DisConnectTempScanA_Click" & vbCrLf & ex.Message)
        End Try
    End Sub
    Private Sub TimerConnectTimeOutA_Tick(sender As Object, e As EventArgs) Handles TimerConnectTimeOutA.Tick
        Try
            ' Each tick disables the timer first, making it one-shot, and only the retry branch
            ' re-enables it.
            TimerConnectTimeOutA.Enabled = False
            ' Ticks with counts 0, 1, 2 and 3 each resend, so four resends follow the first send.
            ' The fifth tick sees a count of 4 and gives up.
            If SerialConnectTOutA > 3 Then
                XtraMessageBox.Show("The TempScan failed to connect." & vbCrLf & "Check all cables and connections and port number etc.", "No TempScan", MessageBoxButtons.OK)
                ' Clicking disconnect closes the port, resets the UI and clears TempScanConA.
                Me.DisConnectTempScanA.PerformClick()
            Else
                FRMmdi.TextInA.Text = String.Empty ''clear the raw data box
                SerialPortTxA = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZCONNECTK" & ee
                SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length) ''send trigger signal
                SerialConnectTOutA = SerialConnectTOutA + 1
                TimerConnectTimeOutA.Interval = 3000
                TimerConnectTimeOutA.Enabled = True
            End If
        Catch ex As Exception
            TimerConnectTimeOutA.Enabled = False
            XtraMessageBox.Show("TimerConnectTimeOutA_Tick" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SPA_dataReceive(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)
        Dim data As Integer
        ' ReadByte runs only while BytesToRead is positive, so the loop drains what has arrived
        ' and the five-second timeout applies to each read.
        SPA.ReadTimeout = 5000
        Try
            Do Until SPA.BytesToRead <= 0
                data = SPA.ReadByte
                ' DataReceived is raised off the UI thread. Each byte is therefore queued to the
                ' UI thread as its own BeginInvoke call, and the calls run in the order they were
                ' queued.
                Me.BeginInvoke(New mydel(AddressOf txt_outA), data)
            Loop
        Catch ex As Exception
            XtraMessageBox.Show("SPA_DataReceived" & vbCrLf & "Serial port A has tiomed out" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SPP_dataReceive(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)
        ''not needed but keep
        Dim data As Integer
        SPP.ReadTimeout = 5000
        Try
            Do Until SPP.BytesToRead <= 0
                data = SPP.ReadByte
                Me.BeginInvoke(New mydel(AddressOf txt_outP), data)
            Loop
        Catch ex As Exception
            XtraMessageBox.Show("SPP_DataReceived" & vbCrLf & "Serial port A has tiomed out" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub txt_outA(ByVal i As Integer)
        Try
            ' Chr maps the byte value to a character, and the raw text grows by one character per
            ' received byte before SearchTextA runs.
            FRMmdi.TextInA.Text += Chr(i)
            FRMmdi.SearchTextA()
        Catch ex As Exception
            ' Any exception while appending or searching closes the port and marks the link as
            ' disconnected, matching the disconnect handler.
            TimerConnectTimeOutA.Enabled = False
            SPA.Close()
            TempScanConA = False
            ConnectTempScanA.Image = My.Resources.computer_network_red
            DisConnectTempScanA.Image = My.Resources.computer_network_red
            Me.GroupControl80.Enabled = True
            Me.GroupControl2.Enabled = True
            Me.DatabaseCompactA.Enabled = True
            Me.DatabaseVerifyA.Enabled = True
            TextTempScanTimeDateA.Text = "????"
            TextTempScanVersionA.Text = "????"
            TextTempScanResetsA.Text = "????"
            TextTempScanIDSentA.Text = "????"
            LineShapeA.BackColor = Color.Red
            ConnectStatusA.Text = "Not Connected"
            ConnectStatusA.Left = 80
            XtraMessageBox.Show("txt_outA" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub txt_outP(ByVal i As Integer)
        ''probe data
    End Sub

    Private Sub DatabaseCompactA_Click(sender As Object, e As EventArgs) Handles DatabaseCompactA.Click
        Dim OrgAccFile As String
        Dim NewAccFile As String
        Dim dbe As Microsoft.Office.Interop.Access.Dao.DBEngine
        Try
            ' CurrentTempScanA is appended straight to the current directory, so it carries its
            ' own leading separator. The Mid call below drops that first character for the
            ' message.
            OrgAccFile = CurDir() & CurrentTempScanA
            NewAccFile = CurDir() & "\newdb.accdb"
            dbe = New Microsoft.Office.Interop.Access.Dao.DBEngine
            ' DAO's CompactDatabase needs a destination that does not yet exist, so any leftover
            ' newdb.accdb is removed first.
            If System.IO.File.Exists(NewAccFile) Then Kill(NewAccFile)
            dbe.CompactDatabase(OrgAccFile, NewAccFile)
            ' The compacted copy replaces the original by deleting the original, copying the new
            ' file into its place and then removing the temporary file.
            Kill(OrgAccFile)
            FileCopy(NewAccFile, OrgAccFile)
            Kill(NewAccFile)
            XtraMessageBox.Show("The Database " & Mid(CurrentTempScanA, 2) & " has been compacted successfully.", "Database Compacted", MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show("CompactA" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub
End Class
