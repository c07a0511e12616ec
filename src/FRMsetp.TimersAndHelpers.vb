' Runs the set point form's timed serial exchange with the Tempscan, plus small helpers. Timer6 is
' a reply timeout: each tick resends the "c" request and restarts both Timer6 and Timer5. Timer5
' aborts a single download with a message; when download_all is set, it instead resends the "d"
' frame on each tick until download_count passes 5. When downloading is false, a Timer5 tick just
' switches both timers off. The rest validates entries, shows a self-hiding popup and moves focus
' under the mouse.
Imports DevExpress.XtraEditors

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Private Delegate Sub mydel(ByVal i As Integer)
    ''' <summary>
    ''' Checks a numeric entry against its set point's low limit (column 3) and high limit (column 4)
    ''' in the info table, whose row fieldNo - 1 is that set point. Out of range, fieldValue takes
    ''' column 1 and invalid is set to 1.
    ''' </summary>
    Private Sub check_upload(ByRef fieldValue As String, fieldNo As Integer, ByRef invalid As Long)
        ' Any statement that raises an error is skipped; if a limit read fails, that limit stays 0
        ' and checking continues.
        On Error Resume Next
        Dim low_limit As Long = Convert.ToInt16(DsInfoA.Tables("info").Rows(fieldNo - 1).Item(3))
        Dim high_limit As Long = Convert.ToInt16(DsInfoA.Tables("info").Rows(fieldNo - 1).Item(4))
        invalid = 0
        If IsNumeric(fieldValue) Then
            Dim entered As Integer = Convert.ToInt32(fieldValue)
            ' Example: with limits 10 and 50, an entry of 60 is replaced by the info row's column
            ' 1 value and flagged, while 30 passes.
            If entered < low_limit Or entered > high_limit Then
                fieldValue = Convert.ToString(DsInfoA.Tables("info").Rows(fieldNo - 1).Item(1))
                invalid = 1
            Else
                ' Writing the parsed number back normalises the text, so "030" becomes "30".
                fieldValue = Convert.ToString(entered)
            End If
        Else
            ' fieldNo picks the setp table. Below 75 goes to the first at column fieldNo. 75 to
            ' 148 goes to the second at fieldNo-74, so 75 gives column 1. Above 148 goes to the
            ' third at fieldNo-148, so 149 gives column 1.
            Select Case fieldNo
                Case Is < 75
                    DsSetp1A.Tables("setp").Rows(chan).Item(fieldNo) = fieldValue
                Case 75 To 148
                    DsSetp2A.Tables("setp").Rows(chan).Item(fieldNo - 74) = fieldValue
                Case Is > 148
                    DsSetp3A.Tables("setp").Rows(chan).Item(fieldNo - 148) = fieldValue
            End Select
        End If
    End Sub

    ''' <summary>
    ''' One-shot: clears the StopBackColour flag, then disables itself so it fires once each time it
    ''' is enabled.
    ''' </summary>
    Private Sub StopBackColourTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles StopBackColourTimer.Tick
        StopBackColour = False
        Me.StopBackColourTimer.Enabled = False
    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        ' this starts with a time out timer
        ' then a down load
        Try
            If downloading Then
                If Not download_all Then
                    ' In single-download mode any Timer5 tick while still downloading means no
                    ' complete reply arrived, so both timers stop and all download state is
                    ' cleared.
                    Timer5.Enabled = False
                    Timer6.Enabled = False
                    XtraMessageBox.Show("The download comunication with the Tempscan was not successful," & vbCrLf & "Re do the last command", "Comunications Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    StrA = ""
                    FRMmdi.TextInA.Text = ""
                    download_all = False
                    downloading = False
                    FRMload.Hide()
                Else
                    ' If the counter starts at 0, ticks 1 to 5 each resend the frame, and the
                    ' sixth tick gives up.
                    download_count += 1
                    If download_count > 5 Then
                        Timer5.Enabled = False
                        downloading = False
                        XtraMessageBox.Show("The download comunication with the Tempscan was not successful," & vbCrLf & "Re do the last command", "Comunications Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        FRMload.Hide()
                        StrA = ""
                        FRMmdi.TextInA.Text = ""
                        download_all = False
                    Else
                        ' Toggling Enabled around the interval change restarts the countdown; with
                        ' speed 1 the next retry waits 5000 ms.
                        Timer5.Enabled = False
                        Timer5.Interval = 5000 * speed
                        Timer5.Enabled = True
                        ' load up download_data here
                        sin_chan_down_load()
                        SerialPortTxA = zz & "d" & download_data & ee
                        SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                        sent_to_tempscan = download_data & "downcheck"
                    End If
                End If
            Else
                Timer5.Enabled = False
                Timer6.Enabled = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Timer5_Tick" + vbCrLf + ex.Message)
        End Try
    End Sub

    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick
        ' time out timer. If this tick is active it will mean no reply has come from the tempscan

        Try
            ' Stopped first, so once upload_count reaches 6 the timeout never fires again.
            Timer6.Enabled = False
            upload_count += 1
            If upload_count < 6 Then
                ' Clears the receive buffers so the reply to the fresh "c" request is not mixed
                ' with earlier input.
                StrA = ""
                FRMmdi.TextInA.Text = ""
                SerialPortTxA = zz & "c" & ee
                SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                Timer6.Enabled = False
                ' Both waits scale with speed; speed 2 gives a 6000 ms reply timeout and a 10000
                ' ms Timer5 period.
                Timer6.Interval = 3000 * speed
                Timer6.Enabled = True
                Timer5.Enabled = False
                Timer5.Interval = 5000 * speed
                Timer5.Enabled = True
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Timer6_Tick" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a count of minutes into hours:minutes text.
    ''' </summary>
    Public Function hhmm(ByVal msmn As Long) As String
        Dim hh As Integer
        Dim mm As Integer
        ' Int floors the floating division. For 125, hh is 2 and mm is 5, giving "02:05"; 6000
        ' gives "100:00", because "00" only sets a minimum width.
        hh = CInt(Int(msmn / 60))
        mm = CInt(Int(msmn - hh * 60))
        Return Format(hh, "00") + ":" + Format(mm, "00")
    End Function

    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        PopupContainerControl1.Show()
        PopupContainerControl1.BringToFront()
        ' The popup hides itself after 20000 ms, which is 20 seconds, unless SimpleButton14 closes
        ' it first.
        Timer1.Interval = 20000
        Timer1.Enabled = True
    End Sub

    Private Sub SimpleButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton14.Click
        PopupContainerControl1.Hide()
        ' Stopping the timer keeps an earlier countdown from hiding a later showing.
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabled on its first tick, so each showing auto-hides once.
        Timer1.Enabled = False
        PopupContainerControl1.Hide()
    End Sub
    Private Sub SpinEditA0006_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEditA0006.EditValueChanged
        ' Every value change re-runs the control-type setup, including changes made by code.
        SetupTypeofControl()
    End Sub

    Private Sub GroupControl3_MouseEnter(sender As Object, e As EventArgs) Handles GroupControl3.MouseEnter
        GroupControl3.Focus()
    End Sub

    Private Sub CheckEditA0040_MouseEnter(sender As Object, e As EventArgs) Handles CheckEditA0040.MouseEnter
        CheckEditA0040.Focus()
    End Sub

    Private Sub CheckEditA0004_MouseEnter(sender As Object, e As EventArgs) Handles CheckEditA0039.MouseEnter, CheckEditA0007.MouseEnter, CheckEditA0002.MouseEnter, CheckEditA0003.MouseEnter, CheckEditA0004.MouseEnter, CheckEditA0001.MouseEnter, CheckEditA0010.MouseEnter, CheckEditA0005.MouseEnter, CheckEditA0006.MouseEnter, CheckEditA0041.MouseEnter, CheckEditA0009.MouseEnter, CheckEditA0008.MouseEnter
        ' CtlNameCheck is left holding whichever of these check editors the mouse entered last.
        CtlNameCheck = sender
        CtlNameCheck.Focus()
    End Sub

End Class
