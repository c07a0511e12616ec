' Stores setpoint edits from the setup form in the three setp data tables and sends them to the
' TempScan unit over serial port SPA. Each routine splits the Tag of the edited control into
' fixed-width fields t1 to t5: a three-digit command, two single characters, a three-digit column
' number and one trailing character. The combo and daily check handlers write the new value into
' the selected channel's row (SetpChanSelA) or row 0, then save the tables through their adapters.
' They build a frame of the form zz & "P" & fields & ee only when TempScanConA is true.
' TimeEditUpdate reads stored times back from the tables and sends them. Every frame is kept in
' re_send_to_tempscan with re_send_count 3, and its body, ended with "sret" instead of ee, is kept
' in sent_to_tempscan before it is written to the port.
Imports DevExpress.XtraEditors
Imports System.IO.Ports
Imports System.Threading
Imports TempScan.TempScanMainFrm
Imports DevExpress.XtraGrid
Imports System.Net.Sockets


Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends the stored clock times of one setpoint group for the selected channel. The command
    ''' fields come from CtlNameTimeEnter.Tag, not from the parameters. Command codes 17, 30 and 53
    ''' send four times and code 19 sends eight.
    ''' </summary>
    Sub TimeEditUpdate(ByVal CtlIndex As Decimal, CtlSpin As Control)
        Dim tm As String = "0"
        Dim SetPointTime(7) As String
        Dim a0 As Double = 0
        Dim f0 As Double = 0
        Dim w6 As Integer
        Try
            tm = CtlNameTimeEnter.Tag
            ChangingChanConName = 5
            ' Tag layout: characters 1 to 3 are the command, 4 and 5 are single fields, 6 to 8 are
            ' a column number and 9 is a trailing field.
            t1 = Mid(tm, 1, 3)
            t2 = Mid(tm, 4, 1)
            t3 = Mid(tm, 5, 1)
            t4 = Mid(tm, 6, 3)
            t5 = Mid(tm, 9, 1)
            ' The comparisons are numeric, so a three-digit code such as "017" matches 17.
            If (t1 = 17) Or (t1 = 30) Or (t1 = 53) Then
                Select Case t1
                    Case 17
                        For w6 = 0 To 3
                            ' Code 17 reads DsSetp1A columns 6 to 9.
                            SetPointTime(w6) = DsSetp1A.Tables("setp").Rows(SetpChanSelA)((w6 + 6))
                        Next
                    Case 30
                        For w6 = 0 To 3
                            ' DsSetp2A columns are addressed as a global column number minus 74,
                            ' the same offset the combo handler uses. So this reads global columns
                            ' 91 to 94, which are table columns 17 to 20.
                            SetPointTime(w6) = DsSetp2A.Tables("setp").Rows(SetpChanSelA)(w6 + 91 - 74)
                        Next
                    Case 53
                        For w6 = 0 To 3
                            ' Code 53 reads global columns 86 to 89, which are DsSetp2A columns 12
                            ' to 15.
                            SetPointTime(w6) = DsSetp2A.Tables("setp").Rows(SetpChanSelA)(w6 + 86 - 74)
                        Next
                End Select
                For w6 = 0 To 3
                    ' Turns "H:MM" or "HH:MM" text into minutes after midnight: "7:30" gives
                    ' 7*60+30 = 450 and "12:05" gives 725. Text of any other length is sent as it
                    ' is. The four-character test must run first, because "23:59" becomes "1439",
                    ' which a later four-character test would reparse as 1*60+39 = 99.
                    If Len(SetPointTime(w6)) = 4 Then
                        a0 = Mid(SetPointTime(w6), 1, 1) * 60
                        f0 = Mid(SetPointTime(w6), 3, 2)
                        SetPointTime(w6) = a0 + f0
                    End If
                    If Len(SetPointTime(w6)) = 5 Then
                        a0 = Mid(SetPointTime(w6), 1, 2) * 60
                        f0 = Mid(SetPointTime(w6), 4, 2)
                        SetPointTime(w6) = a0 + f0
                    End If
                Next
                ' Frame fields in order: command, channel, t2, t3, first time, t5, then the other
                ' times. The column number t4 is not sent.
                SerialPortTxA = zz & "P" & t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & SetPointTime(0) & "," & t5 & "," & SetPointTime(1) & "," & SetPointTime(2) & "," & SetPointTime(3) & "," & ee
                ' Keeps the frame for up to three resends. sent_to_tempscan holds the same body
                ' without zz and "P", ended with "sret".
                re_send_to_tempscan = SerialPortTxA
                re_send_count = 3
                sent_to_tempscan = t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & SetPointTime(0) & "," & t5 & "," & SetPointTime(1) & "," & SetPointTime(2) & "," & SetPointTime(3) & "," & "sret"
            End If
            If t1 = 19 Then
                For w6 = 0 To 7
                    ' Code 19 reads eight times from DsSetp1A columns 35 to 42.
                    SetPointTime(w6) = DsSetp1A.Tables("setp").Rows(SetpChanSelA)((w6 + 35))
                Next
                For w6 = 0 To 7
                    ' Uses the same minutes conversion and the same test order as the four-time
                    ' branch.
                    If Len(SetPointTime(w6)) = 4 Then
                        a0 = Mid(SetPointTime(w6), 1, 1) * 60
                        f0 = Mid(SetPointTime(w6), 3, 2)
                        SetPointTime(w6) = a0 + f0
                    End If
                    If Len(SetPointTime(w6)) = 5 Then
                        a0 = Mid(SetPointTime(w6), 1, 2) * 60
                        f0 = Mid(SetPointTime(w6), 4, 2)
                        SetPointTime(w6) = a0 + f0
                    End If
                Next
                SerialPortTxA = zz & "P" & t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & SetPointTime(0) & "," & t5 & "," & SetPointTime(1) & "," & SetPointTime(2) & "," & SetPointTime(3) & "," & SetPointTime(4) & "," & SetPointTime(5) & "," & SetPointTime(6) & "," & SetPointTime(7) & "," & ee
                re_send_to_tempscan = SerialPortTxA
                re_send_count = 3
                sent_to_tempscan = t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & SetPointTime(0) & "," & t5 & "," & SetPointTime(1) & "," & SetPointTime(2) & "," & SetPointTime(3) & "," & SetPointTime(4) & "," & SetPointTime(5) & "," & SetPointTime(6) & "," & SetPointTime(7) & "," & "sret"
            End If
            ' Tag, conversion or port errors all land in the Catch, which shows the method name
            ' with the message.
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            ' Marks the control with the update colour and starts StopBackColourTimer with
            ' StopBackColour set.
            CtlNameTimeEnter.BackColor = UpdateColourA
            StopBackColour = True
            StopBackColourTimer.Enabled = True
        Catch EX As Exception
            XtraMessageBox.Show("TimeEditUpdate" + vbNewLine + EX.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the selected item index of a combo in the setp table addressed by its Tag, saves all
    ''' three tables and sends the new value to the unit.
    ''' </summary>
    Private Sub ComboBoxEditA_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEditA0036.EditValueChanged, ComboBoxEditA0035.EditValueChanged, ComboBoxEditA0034.EditValueChanged, ComboBoxEditA0033.EditValueChanged, ComboBoxEditA0032.EditValueChanged, ComboBoxEditA0031.EditValueChanged, ComboBoxEditA0030.EditValueChanged, ComboBoxEditA0029.EditValueChanged, ComboBoxEditA0028.EditValueChanged, ComboBoxEditA0027.EditValueChanged, ComboBoxEditA0026.EditValueChanged, ComboBoxEditA0025.EditValueChanged, ComboBoxEditA0024.EditValueChanged, ComboBoxEditA0023.EditValueChanged, ComboBoxEditA0022.EditValueChanged, ComboBoxEditA0021.EditValueChanged, ComboBoxEditA0020.EditValueChanged, ComboBoxEditA0019.EditValueChanged, ComboBoxEditA0018.EditValueChanged, ComboBoxEditA0017.EditValueChanged, ComboBoxEditA0016.EditValueChanged, ComboBoxEditA0015.EditValueChanged, ComboBoxEditA0014.EditValueChanged, ComboBoxEditA0013.EditValueChanged, ComboBoxEditA0012.EditValueChanged, ComboBoxEditA0011.EditValueChanged, ComboBoxEditA0010.EditValueChanged, ComboBoxEditA0009.EditValueChanged, ComboBoxEditA0008.EditValueChanged, ComboBoxEditA0007.EditValueChanged, ComboBoxEditA0006.EditValueChanged, ComboBoxEditA0005.EditValueChanged, ComboBoxEditA0004.EditValueChanged, ComboBoxEditA0003.EditValueChanged, ComboBoxEditA0002.EditValueChanged, ComboBoxEditA0001.EditValueChanged
        Dim w10 As Decimal
        Dim TimeSend As String = "0"
        Dim p As Decimal

        Try
            ' CtlNameCombo is set before the guards, so it names the last combo changed even when
            ' the handler leaves early.
            CtlNameCombo = sender
            If DoingChangeChannels Then Exit Sub
            If DoingLoad Then Exit Sub
            ' Reads the four digits after "ComboBoxEditA", so ComboBoxEditA0036 gives 36.
            w10 = Mid(CtlNameCombo.Name, 14, 4)
            TimeSend = CtlNameCombo.Tag
            p = CtlNameCombo.SelectedIndex
            ChangingChanConName = 3
            t1 = Mid(TimeSend, 1, 3)
            t2 = Mid(TimeSend, 4, 1)
            t3 = Mid(TimeSend, 5, 1)
            t4 = Mid(TimeSend, 6, 3)
            t5 = Mid(TimeSend, 9, 1)
            ' Combos 1 to 10 and 36 write into the selected channel's row. t4 counts columns
            ' across the three tables, with DsSetp2A starting at 74 and DsSetp3A at 148. For
            ' example, t4 = 160 addresses DsSetp3A column 12.
            Select Case w10
                Case 2 To 7
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA)(t4) = CtlNameCombo.SelectedIndex
                Case 8, 9
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA)(t4 - 74) = CtlNameCombo.SelectedIndex
                Case 1, 10
                    DsSetp3A.Tables("setp").Rows(SetpChanSelA)(t4 - 148) = CtlNameCombo.SelectedIndex
                Case 36
                    ' Combo 36 accepts only channel indexes 0 to 11. For a higher channel it
                    ' selects channel 0, focuses grid row 0 and leaves without saving or sending.
                    If SetpChanSelA > 11 Then
                        XtraMessageBox.Show("You can only use channel number from 1 to 12.", "Wrong Channel Number", MessageBoxButtons.OK)
                        SetpChanSelA = 0
                        GridView1.FocusedRowHandle = 0
                        Exit Sub
                    Else
                        DsSetp3A.Tables("setp").Rows(SetpChanSelA)(t4 - 148) = CtlNameCombo.SelectedIndex
                    End If
            End Select

            ' Combos 11 to 35, plus 500 and 600, keep their values in row 0 rather than the
            ' selected channel's row. Combos 11 to 15 also run SetCompDiff and UpdateCompdb after
            ' the write.
            Select Case w10
                Case 500
                    DsSetp1A.Tables("setp").Rows(0)(t4) = CtlNameCombo.SelectedIndex
                Case 600
                    DsSetp2A.Tables("setp").Rows(0)(t4 - 74) = CtlNameCombo.SelectedIndex
                Case 16 To 35
                    DsSetp3A.Tables("setp").Rows(0)(t4 - 148) = CtlNameCombo.SelectedIndex
                Case 11 To 15
                    DsSetp3A.Tables("setp").Rows(0)(t4 - 148) = CtlNameCombo.SelectedIndex
                    SetCompDiff()
                    UpdateCompdb(CtlNameCombo)
            End Select

            ' Every table is saved, whichever one changed. The save comes before the connection
            ' check, so edits made while disconnected are stored but not sent.
            DaSetp1A.Update(DsSetp1A, "setp")
            DaSetp2A.Update(DsSetp2A, "setp")
            DaSetp3A.Update(DsSetp3A, "setp")
            SetupTypeofControl()
            If TempScanConA = False Then
                Exit Sub
            End If
            ' The condition is true only for combos 3, 4 and 5, which send SelectedIndex + 1. So
            ' the first item of combo 4 sends 1, while the first item of any other combo sends 0.
            ' The stored value stays zero-based.
            If Not (w10 <> 3 AndAlso w10 <> 4) OrElse w10 = 5 Then
                p = p + 1
            End If
            CtlNameCombo.BackColor = UpdateColourA
            StopBackColour = True
            StopBackColourTimer.Enabled = True
            ' Row-0 combos 11 to 35 send channel 0 in the channel field, matching where their
            ' values are stored.
            Select Case w10
                Case 11 To 35
                    SerialPortTxA = zz & "P" & t1 & ",0," & t2 & "," & t3 & "," & p & "," & t5 & "," & ee
                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3
                    sent_to_tempscan = t1 & ",0," & t2 & "," & t3 & "," & p & "," & t5 & "," & "sret"
                Case Else
                    SerialPortTxA = zz & "P" & t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & p & "," & t5 & "," & ee
                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3
                    sent_to_tempscan = t1 & "," & SetpChanSelA & "," & t2 & "," & t3 & "," & p & "," & t5 & "," & "sret"
            End Select
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
        Catch EX As Exception
            XtraMessageBox.Show(" ComboBoxEditA_EditValueChanged" + vbNewLine + EX.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a four-bit mask for one group of four daily checkboxes, stores it for the selected
    ''' channel and sends it with command 041.
    ''' </summary>
    Private Sub CheckEditDailySetPointsA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditDailyA0028.CheckedChanged, CheckEditDailyA0027.CheckedChanged, CheckEditDailyA0026.CheckedChanged, CheckEditDailyA0025.CheckedChanged, CheckEditDailyA0024.CheckedChanged, CheckEditDailyA0023.CheckedChanged, CheckEditDailyA0022.CheckedChanged, CheckEditDailyA0021.CheckedChanged, CheckEditDailyA0020.CheckedChanged, CheckEditDailyA0019.CheckedChanged, CheckEditDailyA0018.CheckedChanged, CheckEditDailyA0017.CheckedChanged, CheckEditDailyA0016.CheckedChanged, CheckEditDailyA0015.CheckedChanged, CheckEditDailyA0014.CheckedChanged, CheckEditDailyA0013.CheckedChanged, CheckEditDailyA0012.CheckedChanged, CheckEditDailyA0011.CheckedChanged, CheckEditDailyA0010.CheckedChanged, CheckEditDailyA0009.CheckedChanged, CheckEditDailyA0008.CheckedChanged, CheckEditDailyA0007.CheckedChanged, CheckEditDailyA0006.CheckedChanged, CheckEditDailyA0005.CheckedChanged, CheckEditDailyA0004.CheckedChanged, CheckEditDailyA0003.CheckedChanged, CheckEditDailyA0002.CheckedChanged, CheckEditDailyA0001.CheckedChanged

        Dim dp As Decimal
        Dim TimeA As String = "0"
        Dim p As Integer = 0

        Try

            ' StopDoingTime is an extra guard that the combo handler does not check.
            If StopDoingTime = True Then Exit Sub
            If DoingChangeChannels Then Exit Sub
            If DoingLoad Then Exit Sub
            CtlNameCheck = sender
            ' Reads the number after "CheckEditDailyA", so CheckEditDailyA0007 gives 7. Boxes form
            ' groups 1-4, 5-8 and so on up to 25-28, and group n takes its protocol fields from
            ' the Tag of TextEditA00(31+n).
            dp = Mid(CtlNameCheck.Name, 16, 4)
            p = 0
            Select Case dp
                Case 1 To 4
                    TimeA = TextEditA0032.Tag
                    ' The group's boxes add 1, 2, 4 and 8 in order. With boxes 5 and 7 checked,
                    ' the second group gives p = 1+4 = 5. Only the group holding the changed box
                    ' is read.
                    If (CheckEditDailyA0001.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0002.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0003.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0004.Checked = True) Then
                        p = p + 8
                    End If
                Case 5 To 8
                    TimeA = TextEditA0033.Tag
                    If (CheckEditDailyA0005.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0006.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0007.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0008.Checked = True) Then
                        p = p + 8
                    End If
                Case 9 To 12
                    TimeA = TextEditA0034.Tag
                    If (CheckEditDailyA0009.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0010.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0011.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0012.Checked = True) Then
                        p = p + 8
                    End If
                Case 13 To 16
                    TimeA = TextEditA0035.Tag
                    If (CheckEditDailyA0013.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0014.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0015.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0016.Checked = True) Then
                        p = p + 8
                    End If
                Case 17 To 20
                    TimeA = TextEditA0036.Tag
                    If (CheckEditDailyA0017.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0018.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0019.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0020.Checked = True) Then
                        p = p + 8
                    End If
                Case 21 To 24
                    TimeA = TextEditA0037.Tag
                    If (CheckEditDailyA0021.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0022.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0023.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0024.Checked = True) Then
                        p = p + 8
                    End If
                Case 25 To 28
                    TimeA = TextEditA0038.Tag
                    If (CheckEditDailyA0025.Checked = True) Then
                        p = p + 1
                    End If
                    If (CheckEditDailyA0026.Checked = True) Then
                        p = p + 2
                    End If
                    If (CheckEditDailyA0027.Checked = True) Then
                        p = p + 4
                    End If
                    If (CheckEditDailyA0028.Checked = True) Then
                        p = p + 8
                    End If
            End Select
            t1 = Mid(TimeA, 1, 3)
            t2 = Mid(TimeA, 4, 1)
            t3 = Mid(TimeA, 5, 1)
            t4 = Mid(TimeA, 6, 3)
            t5 = Mid(TimeA, 9, 1)

            ' A group with nothing checked is not kept. The fourth box is forced on, mask 8 is
            ' saved and SetupA is run. Setting Checked raises CheckedChanged, so this handler can
            ' run again for that box before this call goes on.
            If p = 0 Then
                XtraMessageBox.Show("You must have at least one selected" + vbNewLine + _
                                "Set point 4 will be selected", "Confirmation", MessageBoxButtons.OK)
                p = 8
                Select Case dp
                    Case 1 To 4
                        CheckEditDailyA0004.Checked = True
                    Case 5 To 8
                        CheckEditDailyA0008.Checked = True
                    Case 9 To 12
                        CheckEditDailyA0012.Checked = True
                    Case 13 To 16
                        CheckEditDailyA0016.Checked = True
                    Case 17 To 20
                        CheckEditDailyA0020.Checked = True
                    Case 21 To 24
                        CheckEditDailyA0024.Checked = True
                    Case 25 To 28
                        CheckEditDailyA0028.Checked = True
                End Select
                DsSetp1A.Tables("setp").Rows(SetpChanSelA)(t4) = p
                DaSetp1A.Update(DsSetp1A, "setp")
                SetupA()
            End If
            ' The mask goes into DsSetp1A at column t4 of the selected channel's row, and only
            ' that table is saved here.
            DsSetp1A.Tables("setp").Rows(SetpChanSelA)(t4) = p
            DaSetp1A.Update(DsSetp1A, "setp")
            SetUpDailyTimes()

            ' As in the combo handler, the mask is saved before the connection check, so it is
            ' stored even when nothing is sent.
            If TempScanConA = False Then
                Exit Sub
            End If
            ChangingChanConName = 6

            CtlNameCheck.BackColor = UpdateColourA
            StopBackColour = True
            StopBackColourTimer.Enabled = True
            ' The frame uses the fixed code 041 and "0" in the t3 place, with the mask in the
            ' value field. The Tag's own command t1 is not sent.
            SerialPortTxA = zz & "P" & "041" & "," & SetpChanSelA & "," & t2 & "," & "0" & "," & p & "," & t5 & "," & ee
            re_send_to_tempscan = SerialPortTxA
            re_send_count = 3
            sent_to_tempscan = "041" & "," & SetpChanSelA & "," & t2 & "," & "0" & "," & p & "," & t5 & "," & "sret"
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
        Catch Ex As Exception
            XtraMessageBox.Show("CheckEditA_CheckedChanged" + vbNewLine + Ex.Message)
        End Try
    End Sub

End Class
