' Processes replies read from the TempScan unit into TextInA and handles the ribbon controls that
' drive the history, power, status and alarm views. SearchTextA looks for keywords in the reply,
' checks them in a fixed order so the first match wins, and hands the work to other forms such as
' FRMConnect, FRMsetp, FRMHistory, FrmPower, FrmAlarm and the status forms. It clears TextInA on
' most paths. StatusTimerA_Tick is the sending side of status polling: it counts down in 100 ms
' ticks and then writes a request chosen by StatusToGetA, and the "status" branch of SearchTextA
' uses the same StatusToGetA to choose which form to refresh. Both methods share module state,
' mainly TempScanConA, StatusToGetA, downloading and the port SPA, and the timer sends nothing
' until an accepted identification reply has set TempScanConA.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting
Imports System.IO.Ports
Imports DevExpress.XtraReports
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub SearchTextA()
        Try
            ' StrA keeps a copy of the reply so the keyword tests still work after TextInA is
            ' cleared inside a branch.
            StrA = TextInA.Text

            ' The identification reply is treated as fixed-position fields, read with the 1-based
            ' Mid: characters 1 to 3 must be numeric, characters 1 to 8 are shown as the version,
            ' 8 to 12 are the ID, 13 to 17 the reset count and 18 onward the time and date.
            If StrA.Contains("TempScan") Then

                TextInA.Text = ""
                ' A reply has arrived, so the connection timeout timer is stopped before any of
                ' the checks below can fail and disconnect.
                FRMConnect.TimerConnectTimeOutA.Enabled = False
                If IsNumeric(Mid(StrA, 1, 3)) Then
                    FRMConnect.TextTempScanVersionA.Text = Mid(StrA, 1, 8)

                    Dim TempScanIDA As Double
                    ' For example, if characters 8 to 12 are "00042", CDbl gives 42, and that
                    ' number is compared with the stored ID below. Any non-numeric text here
                    ' disconnects instead.
                    If IsNumeric(Mid(StrA, 8, 5)) Then
                        TempScanIDA = CDbl(Mid(StrA, 8, 5))
                    Else
                        XtraMessageBox.Show("The Tempscan ID number Is invalid," & vbCrLf & _
                                            "The Program will disconnect, try again.", _
                                            "TempScan ID Invalid", MessageBoxButtons.OK)
                        FRMConnect.DisConnectTempScanA.PerformClick()
                        Exit Sub
                    End If

                    ' Column 1 of row TempscanDoing in TempScanNames holds the expected ID, so the
                    ' unit is accepted only when its reported ID equals the configured one. A
                    ' mismatch shows a message and disconnects.
                    If Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1)) = TempScanIDA Then
                        FRMConnect.LineShapeA.BackColor = Color.ForestGreen
                        FRMConnect.ConnectStatusA.Text = "CONNECTED"
                        FRMConnect.ConnectStatusA.Left = 82
                        FRMConnect.TextTempScanIDSentA.Text = "ID No. " & TempScanIDA
                        BarButtonItemA110.EditValue = "ID No. " & TempScanIDA
                        BarButtonItemA111.EditValue = "ID No. " & TempScanIDA
                        BarButtonItemA112.EditValue = "ID No. " & TempScanIDA
                        BarButtonItemA113.EditValue = "ID No. " & TempScanIDA
                        BarButtonItemA114.EditValue = "ID No. " & TempScanIDA
                        BarButtonItemA115.EditValue = "ID No. " & TempScanIDA
                        FRMConnect.TextTempScanTimeDateA.Text = Mid(StrA, 18, 22)
                        FRMConnect.TextTempScanResetsA.Text = Mid(StrA, 13, 5)
                        ' TempScanConA being True is what lets StatusTimerA_Tick send requests.
                        TempScanConA = True
                        TempScanVersion = Convert.ToDecimal(Mid(StrA, 1, 3))
                        ' The connection and database controls are locked while connected. The
                        ' port-closed path in StatusTimerA_Tick unlocks them again.
                        FRMConnect.GroupControl80.Enabled = False
                        FRMConnect.GroupControl2.Enabled = False
                        FRMConnect.DatabaseCompactA.Enabled = False
                        FRMConnect.DatabaseVerifyA.Enabled = False
                    Else
                        XtraMessageBox.Show("The Tempscan ID does Not match the Tempscan Unit ID" & vbCrLf & _
                                            "Check ID numbers, The program will disconnect from this Tempscan", _
                                            "TempScan ID Wrong", MessageBoxButtons.OK)
                        FRMConnect.DisConnectTempScanA.PerformClick()
                    End If
                Else
                    XtraMessageBox.Show("The Tempscan Version number Is invalid," & vbCrLf & _
                                        "The Program will disconnect, try again.", _
                                        "TempScan Version Number Invalid", MessageBoxButtons.OK)
                    FRMConnect.DisConnectTempScanA.PerformClick()
                    Exit Sub
                End If

            ElseIf StrA.Contains("sret") Then

                ' The whole reply must equal the text last sent (sent_to_tempscan) for the set
                ' point to count as accepted. Only then is the single "X" character written and
                ' GotSetPoint set.
                If TextInA.Text = sent_to_tempscan Then
                    SPA.Write("X", 0, 1)
                    GotSetPoint = True
                    TextInA.Text = ""

                    ' ChangingChanConName records which kind of editor started the set-point
                    ' change. Values 1 and 25 restore the FRMsetp grid colour, 2 to 8 restore a
                    ' single FRMsetp editor, and 9 and 10 restore FRMloadshed controls. Each case
                    ' stops the matching flashing timer and resets the marker to 0, so a later
                    ' reply does not repeat it.
                    If ChangingChanConName = 1 Or ChangingChanConName = 25 Then
                        GridViewColourToDo = TransColour

                        FRMsetp.GridView1.LayoutChanged()
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 2 Then
                        CtlNameSpinLeave.BackColor = SpinEditBackColour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 3 Then
                        CtlNameCombo.BackColor = ComboBoxEditBackColour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 4 Then
                        CtlNameCheck.BackColor = CheckEditBackColour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 5 Then
                        CtlNameTimeLeave.BackColor = TimeEditBackcolour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 6 Then
                        CtlNameCheck.BackColor = CheckEditBackColour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 7 Then
                        CtlNameCheck.BackColor = CheckEditBackColour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0

                    ElseIf ChangingChanConName = 8 Then
                        CtlNameTextEdit.BackColor = TextEditBackcolour
                        StopBackColour = False
                        FRMsetp.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0
                    ElseIf ChangingChanConName = 9 Then
                        CtlNameSpinLeave.BackColor = SpinEditBackColour
                        StopBackColour = False
                        FRMloadshed.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0
                    ElseIf ChangingChanConName = 10 Then
                        FRMloadshed.TextLoadShedA01.BackColor = SpinEditBackColour
                        StopBackColour = False
                        FRMloadshed.StopBackColourTimer.Enabled = False
                        ChangingChanConName = 0
                    End If


                    ' A matching reply ends any retry sequence.
                    re_send_count = 0

                Else
                    TextInA.Text = ""
                    ' When no retries are left the user is told once. MessageDone stays True while
                    ' the modal box is open, so a second call during that time exits without
                    ' stacking another box.
                    If re_send_count = 0 Then
                        If MessageDone = True Then Exit Sub
                        MessageDone = True
                        XtraMessageBox.Show("The set point was not updated to the Tempscan correctly." & vbCrLf & _
                                            "You will have to redo the set point again.", "Set Point not updated to the TempScan", MessageBoxButtons.OK)
                        MessageDone = False

                    Else
                        ' Each mismatch uses up one retry: the retry timer is restarted with a
                        ' fresh 500 ms interval, and the stored re_send_to_tempscan text is
                        ' written to the port again.
                        re_send_count = re_send_count - 1
                        Timer_re_send.Enabled = False
                        Timer_re_send.Interval = 500
                        Timer_re_send.Enabled = True

                        Module1.SerialPortTxA = re_send_to_tempscan
                        Module1.SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                    End If
                End If
                TextInA.Text = ""

            ElseIf StrA.Contains("AT&FE0") Then
                TextInA.Text = ""
                ' This reply is acted on only when AutoDisconnectA is set; otherwise it is just
                ' cleared.
                If AutoDisconnectA = True Then
                    XtraMessageBox.Show("The Tempscan has disconnected or has been reset." & vbCrLf & _
                                        "You will have to reconnect to the TempScan for communications to continue.", _
                                        "TempScan Disconnected", MessageBoxButtons.OK)
                    FRMConnect.DisConnectTempScanA.PerformClick()
                End If

            ElseIf StrA.Contains("schanupload") Then
                FRMsetp.sin_chan_up_load()
                TextInA.Text = ""

            ElseIf StrA.Contains("downcheck") Then
                ' The download-related branches set the shared downloading flag before calling the
                ' handler on another form.
                downloading = True
                FRMsetp.down_check()
                TextInA.Text = ""

            ElseIf StrA.Contains("donedown") Then
                downloading = True
                FRMsetp.done_down()
                TextInA.Text = ""

            ElseIf StrA.Contains("dlres") Then
                ' Stopping Timer3 and disposing FRMload ends the history transfer before the reset
                ' is reported.
                FRMHistory.Timer3.Enabled = False
                FRMload.Dispose()
                XtraMessageBox.Show("All data logged in the Tempscan has been reset." & vbCrLf & _
                                    "There is no data logged in the TempScan now.", _
                                    "TempScan Data Logged Reset", MessageBoxButtons.OK)
                TextInA.Text = ""

            ElseIf StrA.Contains("histy") Then
                ' The no-data reply also contains "histy", so it must be caught here. It
                ' re-enables the history buttons, resets FirstDoing and Uploading, and leaves
                ' without starting an upload.
                If Mid(TextInA.Text, 1, 17) = "no data log histy" Then
                    FRMHistory.Timer3.Enabled = False
                    BarButtonItemA14.Enabled = True
                    BarButtonItemA15.Enabled = True
                    BarButtonItemA20.Enabled = True
                    FirstDoing = False
                    Uploading = 1
                    FRMload.Dispose()
                    XtraMessageBox.Show("There is no data logged in the Tempscan." & vbCrLf & "This operation will cease.", "No Data Logged", MessageBoxButtons.OK)
                    TextInA.Text = ""
                    Exit Sub
                End If

                ' Disabling and then re-enabling Timer3 restarts its 5000 ms countdown, so each
                ' history chunk received pushes the timeout back. TextInA is not cleared on this
                ' path before HistoryUpload runs.
                FRMHistory.Timer3.Enabled = False
                FRMHistory.Timer3.Interval = 5000
                FRMHistory.Timer3.Enabled = True
                FRMHistory.HistoryUpload()

            ElseIf StrA.Contains("power") Then
                ' This mirrors the history branch for power data: the no-data reply re-enables the
                ' power buttons and stops, and any other reply restarts FrmPower.Timer3 at 5000 ms
                ' and calls PowerUpload.
                If Mid(TextInA.Text, 1, 17) = "no data log power" Then
                    FrmPower.Timer3.Enabled = False
                    BarButtonItemA054.Enabled = True
                    BarButtonItemA055.Enabled = True
                    BarButtonItemA063.Enabled = True
                    FirstDoing = False
                    Uploading = 1
                    FRMload.Dispose()
                    XtraMessageBox.Show("There is no data logged in the Tempscan." & vbCrLf & "This operation will cease.", "No Data Logged", MessageBoxButtons.OK)
                    TextInA.Text = ""
                    Exit Sub
                End If

                FrmPower.Timer3.Enabled = False
                FrmPower.Timer3.Interval = 5000
                FrmPower.Timer3.Enabled = True
                FrmPower.PowerUpload()

            ElseIf StrA.Contains("plres") Then
                FrmPower.Timer3.Enabled = False
                FRMload.Dispose()
                XtraMessageBox.Show("All power data logged in the Tempscan has been reset." & vbCrLf & _
                                    "There is no power data logged in the TempScan now.", _
                                    "TempScan Power Data Logged Reset", MessageBoxButtons.OK)
                TextInA.Text = ""
            ElseIf StrA.Contains("realarms") Then
                FrmAlarm.Timer3.Enabled = False
                XtraMessageBox.Show("The Alarm or Alarms have been reset" & vbCrLf & _
                                    "Check current status or reload alarms for verification.", _
                                    "Alarms Reset", MessageBoxButtons.OK)
                TextInA.Text = ""
            ElseIf StrA.Contains("noalarms") Then
                FrmAlarm.Timer3.Enabled = False
                XtraMessageBox.Show("There were no alarms logged to reset", _
                                    "No Alarms", MessageBoxButtons.OK)
                TextInA.Text = ""
            ElseIf StrA.Contains("almlog") Then
                FrmAlarm.Timer3.Enabled = False
                downloading = True
                FrmAlarm.AlarmUpload()
                TextInA.Text = ""
            ElseIf StrA.Contains("status") Then
                FrmAlarm.Timer3.Enabled = False
                downloading = True
                ' A status reply updates only the form picked by StatusToGetA, 1 or 2. Any other
                ' value gets no form update here, but the timer work and clearing still happen.
                If StatusToGetA = 1 Then
                    FrmStatusRA.Status_Do()
                    ' Timer_Status_Updated starts with a one-second interval at the same moment
                    ' the "Updated" caption is set.
                    Timer_Status_Updated.Interval = 1000
                    Timer_Status_Updated.Enabled = True
                    BarStaticItem11.Caption = "Updated"

                ElseIf StatusToGetA = 2 Then
                    FrmMultiRoomA.Status_Do()
                    Timer_Status_Updated.Interval = 1000
                    Timer_Status_Updated.Enabled = True
                    BarStaticItem12.Caption = "Updated"
                End If

                TextInA.Text = ""
            ElseIf StrA.Contains("presss") Then
                FrmAlarm.Timer3.Enabled = False
                downloading = True
                FrmStatusCA.Statusp_do()
                Timer_Status_Updated.Interval = 1000
                Timer_Status_Updated.Enabled = True
                BarStaticItem13.Caption = "Comp-Cond-Press Updated"
                TextInA.Text = ""
            ElseIf StrA.Contains("compsc") Then
                FrmAlarm.Timer3.Enabled = False
                downloading = True
                FrmStatusCA.Statuscs_Do()
                Timer_Status_Updated.Interval = 1000
                Timer_Status_Updated.Enabled = True
                BarStaticItem13.Caption = "CompScans Updated"
                TextInA.Text = ""
            End If

        Catch ex As Exception
            ' An exception in any branch ends here. TextInA may then still hold the reply, because
            ' most branches clear it only as their last step.
            XtraMessageBox.Show("searchTextA" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub MultiNameNumberChanged(sender As Object, e As EventArgs) Handles BarButtonItemA123Edit.SelectedIndexChanged
        Try
            ' CType throws if the sender is not a RadioGroup. The Catch reports that with the
            ' method name.
            Dim rg As RadioGroup = CType(sender, RadioGroup)
            ' The selected index is kept in shared state before Display_Rooms runs, so the redraw
            ' can use the chosen heading style. The next two handlers do the same for the status
            ' and history views.
            MultiRAChannelHeading = rg.SelectedIndex
            FrmMultiRoomA.Display_Rooms()

        Catch ex As Exception
            XtraMessageBox.Show("MultiNameNumberChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub StatusNameNumberChanged(sender As Object, e As EventArgs) Handles BarButtonItemA122Edit.SelectedIndexChanged
        Try
            Dim rg As RadioGroup = CType(sender, RadioGroup)
            StatusRAChannelHeading = rg.SelectedIndex
            FrmStatusRA.BankNameNumber()

        Catch ex As Exception
            XtraMessageBox.Show("StatusNameNumberChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub HistoryNameNumberChanged(sender As Object, e As EventArgs) Handles BarButtonItemA27Edit.SelectedIndexChanged
        Try
            Dim rg As RadioGroup = CType(sender, RadioGroup)
            HistoryChannelHeading = rg.SelectedIndex
            FRMHistory.BankNameNumber()

        Catch ex As Exception
            XtraMessageBox.Show("HistoryNameNumberChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItemA43Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA43Edit.CloseUp
        ' With On Error Resume Next, a failed Convert.ToInt32 leaves value1 at its default of 0
        ' and GridChange is still called with 0. The second argument tells GridChange which editor
        ' raised the event (43, 42, 70 or 69).
        On Error Resume Next
        Dim value1 As Integer = Convert.ToInt32(e.Value)
        Dim value2 As Integer = 43
        FRMHistory.GridChange(value1, value2)
    End Sub

    Private Sub BarButtonItemA42Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA42Edit.CloseUp
        On Error Resume Next
        Dim value1 As Integer = Convert.ToInt32(e.Value)
        Dim value2 As Integer = 42
        FRMHistory.GridChange(value1, value2)
    End Sub

    Private Sub BarButtonItemA070Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA070Edit.CloseUp
        On Error Resume Next
        Dim value1 As Integer = Convert.ToInt32(e.Value)
        Dim value2 As Integer = 70
        FrmPower.GridChange(value1, value2)
    End Sub

    Private Sub BarButtonItemA069Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA069Edit.CloseUp
        On Error Resume Next
        Dim value1 As Integer = Convert.ToInt32(e.Value)
        Dim value2 As Integer = 69
        FrmPower.GridChange(value1, value2)
    End Sub

    Private Sub BarButtonItemA079_EditValueChanged(sender As Object, e As EventArgs) Handles BarButtonItemA079.EditValueChanged
        'FOR INFO SAVE IT TO DATABASE
        If DoingLoad = True Then Exit Sub
        ' The first info editor is stored in column 20 of row 0, and A080 below uses row 1. Update
        ' then sends the change to the database at once. Both rows must already exist in GenInfo.
        DsGenInfoA.Tables("GenInfo").Rows(0).Item(20) = BarButtonItemA079.EditValue
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
    End Sub

    Private Sub BarButtonItemA080_EditValueChanged(sender As Object, e As EventArgs) Handles BarButtonItemA080.EditValueChanged
        'FOR INFO SAVE IT TO DATABASE
        If DoingLoad = True Then Exit Sub
        DsGenInfoA.Tables("GenInfo").Rows(1).Item(20) = BarButtonItemA080.EditValue
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
    End Sub

    Private Sub BarButtonItemA076Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA076Edit.CloseUp
        ' The bar item is updated first so the paired Below handler reads the newly chosen Above
        ' value. A076 is "above" and A077 is "below" for history; A072 and A073 are the same pair
        ' for power.
        BarButtonItemA076.EditValue = e.Value
        ' The stored paired value is converted to Decimal implicitly. The chosen value is first
        ' made a whole number with Convert.ToInt32 and then widened to Decimal.
        Dim Below As Decimal = BarButtonItemA077.EditValue
        Dim Above As Decimal = Convert.ToInt32(e.Value)
        FRMHistory.UpdateAboveBelow(Below, Above)
    End Sub

    Private Sub BarButtonItemA077Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA077Edit.CloseUp
        BarButtonItemA077.EditValue = e.Value
        Dim Below As Decimal = Convert.ToInt32(e.Value)
        Dim Above As Decimal = BarButtonItemA076.EditValue
        FRMHistory.UpdateAboveBelow(Below, Above)
    End Sub

    Private Sub BarButtonItemA072Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA072Edit.CloseUp
        BarButtonItemA072.EditValue = e.Value
        Dim Below As Decimal = BarButtonItemA073.EditValue
        Dim Above As Decimal = Convert.ToInt32(e.Value)
        FrmPower.UpdateAboveBelow(Below, Above)
    End Sub

    Private Sub BarButtonItemA073Edit_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles BarButtonItemA073Edit.CloseUp
        BarButtonItemA073.EditValue = e.Value
        Dim Below As Decimal = Convert.ToInt32(e.Value)
        Dim Above As Decimal = Convert.ToDecimal(BarButtonItemA072.EditValue)
        FrmPower.UpdateAboveBelow(Below, Above)
    End Sub

    Private Sub StatusTimerA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTimerA.Tick
        Try
            Dim TxStringA As String = ""
            ' No request is sent until the identification reply has set TempScanConA.
            If TempScanConA = False Then Exit Sub

            ' The timer ticks every 100 ms, and a request is sent only when the counter reaches
            ' zero. For example, StatusDelay = 3 gives a counter of 30, so a request goes out
            ' about every 3 seconds and the progress bar counts from 30 down to 0.
            StatusDelayCount = StatusDelayCount - 1
            If StatusDelayCount <= 0 Then

                ' StatusToGetA picks the request and its progress bar: 1 and 2 send "F" and 3
                ' sends "T", each between zz and ee. Case 0 sends nothing, but the counter is
                ' still reset.
                Select Case StatusToGetA
                    Case 0
                    Case 1
                        BarButtonItemA102Edit.Maximum = StatusDelay * 10
                        BarButtonItemA102Edit.Minimum = 0
                        BarButtonItemA102.EditValue = StatusDelay * 10
                        TxStringA = zz & "F" & ee
                        SerialPortTxA = TxStringA
                        SPA.Write(SerialPortTxA, 0, TxStringA.Length)
                    Case 2
                        BarButtonItemA103Edit.Maximum = StatusDelay * 10
                        BarButtonItemA103Edit.Minimum = 0
                        BarButtonItemA103.EditValue = StatusDelay * 10
                        TxStringA = zz & "F" & ee
                        SerialPortTxA = TxStringA
                        SPA.Write(SerialPortTxA, 0, TxStringA.Length)
                    Case 3
                        BarButtonItemA104Edit.Maximum = StatusDelay * 10
                        BarButtonItemA104Edit.Minimum = 0
                        BarButtonItemA104.EditValue = StatusDelay * 10
                        TxStringA = zz & "T" & ee
                        SerialPortTxA = TxStringA
                        SPA.Write(SerialPortTxA, 0, TxStringA.Length)
                End Select
                ' Toggling Enabled restarts the 100 ms interval from this moment, and the counter
                ' goes back to its full value.
                StatusTimerA.Enabled = False
                StatusDelayCount = StatusDelay * 10
                StatusTimerA.Interval = 100
                StatusTimerA.Enabled = True
            End If

            ' This runs on every tick, so the bar for the active view shows the ticks left until
            ' the next request.
            Select Case StatusToGetA
                Case 0
                Case 1
                    BarButtonItemA102.EditValue = StatusDelayCount
                Case 2
                    BarButtonItemA103.EditValue = StatusDelayCount
                Case 3
                    BarButtonItemA104.EditValue = StatusDelayCount
            End Select

        Catch ex As Exception
            ' The timer is stopped first so a failed write does not repeat every 100 ms.
            StatusTimerA.Enabled = False
            ' If the port is closed, the connection display on FRMConnect is reset to its
            ' disconnected look, its locked controls are enabled again, and TempScanConA is
            ' cleared so later ticks exit at the first check. The exception message is shown
            ' whether or not the port was open.
            If SPA.IsOpen = False Then
                XtraMessageBox.Show("The serial port is closed or not there." & vbCrLf & "Check the cable or the serial port in the computer", _
                                    "Port Closed", MessageBoxButtons.OK)
                FRMConnect.ConnectTempScanA.Image = computer_network_red
                FRMConnect.DisConnectTempScanA.Image = computer_network_red
                FRMConnect.GroupControl80.Enabled = True
                FRMConnect.GroupControl2.Enabled = True
                FRMConnect.DatabaseCompactA.Enabled = True
                FRMConnect.DatabaseVerifyA.Enabled = True
                FRMConnect.LineShapeA.BackColor = Color.Red
                FRMConnect.TextTempScanTimeDateA.Text = "????"
                FRMConnect.TextTempScanVersionA.Text = "????"
                FRMConnect.TextTempScanResetsA.Text = "????"
                FRMConnect.TextTempScanIDSentA.Text = "????"
                FRMConnect.ConnectStatusA.Text = "Not Connected"
                FRMConnect.ConnectStatusA.Left = 80
                TempScanConA = False
            End If
            XtraMessageBox.Show("StatusTimerA_Tick" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub settings1_CaptionButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles settings1.CaptionButtonClick
        ' MousePosition is in screen coordinates, so the popup opens where the cursor is when the
        ' caption button is clicked.
        PopupMenu4.ShowPopup(MousePosition)
    End Sub

End Class
