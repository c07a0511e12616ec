' Handles the setpoint form's check boxes and its compressor-order editing. A check box change is
' saved into one of three "setp" tables, chosen by the number in the control's Tag. Some boxes
' then get new captions, and when TempScanConA is True a command is built from the number in the
' control's name and SetpChanSelA and written to SPA. CompressorOrder_Click filters GridView1 to
' one compressor bank, keeps column 59 of the first 27 DsSetp3A rows in CompCondChannelaArray and
' locks the surrounding controls while SettingCompOrder is True. CompressorOrderUpdate_Click must
' follow it: it writes the kept values back and sends them when CompSelected has reached 0, and in
' every case unlocks the controls and restores the full grid.
Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler for all thirteen check boxes listed. It saves the new state, updates the caption
    ''' where one applies, and, if connected, sends a command that is kept for resending in
    ''' re_send_to_tempscan with re_send_count set to 3.
    ''' </summary>
    Private Sub CheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditA0039.CheckedChanged, CheckEditA0007.CheckedChanged, CheckEditA0002.CheckedChanged, CheckEditA0003.CheckedChanged, CheckEditA0004.CheckedChanged, CheckEditA0001.CheckedChanged, CheckEditA0010.CheckedChanged, CheckEditA0005.CheckedChanged, CheckEditA0006.CheckedChanged, CheckEditA0041.CheckedChanged, CheckEditA0009.CheckedChanged, CheckEditA0008.CheckedChanged, CheckEditA0040.CheckedChanged
        Dim StrName As String
        Dim decGena As Decimal
        Dim decID As Integer = 0

        Try
            'using the control's name to get a control array position then can reference 
            'other arraus using the same position

            If StopDoingTime = True Then Exit Sub

            If DoingChangeChannels = True Then Exit Sub

            If DoingLoad = True Then Exit Sub

            CtlNameCheck = sender

            StrName = CtlNameCheck.Name

            ' Mid is 1-based, so characters 11 to 14 are taken: "CheckEditA0039" gives "0039",
            ' which is 39. A name shorter or not numeric there throws, and the catch below reports
            ' it.
            decGena = Convert.ToDecimal(Mid(StrName, 11, 4)) 'so decGen will = 1, 2, 3, etc depends on the name of the control

            ' The Tag number picks the dataset and column. The name number picks the caption and
            ' command, so the two numbers are independent.
            decID = Convert.ToInt16(CtlNameCheck.Tag)    'get the number of the control, each control has its unique number in the tag

            ' Tag 10 goes to DsSetp1A column 10. Tag 75 goes to DsSetp2A column 1 (75 - 74). Tag
            ' 149 goes to DsSetp3A column 1 (149 - 148), always on row 0 rather than the selected
            ' channel's row.
            Select Case decID
                Case Is < 75 'linkes to the first dataset because it is in the first 75 positions

                    ' Stores the CheckState enum value (0 unchecked, 1 checked, 2 indeterminate),
                    ' and the adapter update saves it at once, before anything is sent.
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA)(decID) = CtlNameCheck.CheckState
                    DaSetp1A.Update(DsSetp1A, "setp")

                Case 75 To 148 'linkes to the second dataset because it is in the second 75 positions

                    DsSetp2A.Tables("setp").Rows(SetpChanSelA)(decID - 74) = CtlNameCheck.CheckState
                    DaSetp2A.Update(DsSetp2A, "setp")

                Case Is > 148 'has to go in 3rd dataset

                    DsSetp3A.Tables("setp").Rows(0)(decID - 148) = CtlNameCheck.CheckState
                    DaSetp3A.Update(DsSetp3A, "setp")

            End Select

            ' Only boxes 2, 3, 4 and 7 change caption. The text shows the meaning of the current
            ' state, so it is set on every change, connected or not.
            Select Case decGena
                Case 2 '"Control Cooling", "Control Heating"

                    If CheckEditA0002.Checked = True Then
                        CheckEditA0002.Text = "Control Cooling"
                    Else
                        CheckEditA0002.Text = "Control Heating"
                    End If

                Case 3 ' "Fans Automatic", "Fans Continuous"

                    If CheckEditA0003.Checked = True Then
                        CheckEditA0003.Text = "Fans Automatic"
                    Else
                        CheckEditA0003.Text = "Fans Continuous"
                    End If

                Case 4 ' "Control ON (auto)", "Control OFF"

                    If CheckEditA0004.Checked = True Then CheckEditA0004.Text = "Control ON (auto)" Else CheckEditA0004.Text = "Control OFF"


                Case 7 '"Long Term ON", "Long Term OFF" 

                    If CheckEditA0007.Checked = True Then CheckEditA0007.Text = "Long Term ON" Else CheckEditA0007.Text = "Long Term OFF"

            End Select

            ' Everything above runs whether or not TempScanConA is set. Without it nothing is sent
            ' and the control does not flash.
            If TempScanConA = False Then Exit Sub

            'normal routine for the rest of the controls 

            Select Case decGena
                ' For channel 3 with box A0004 checked, the text between zz and ee is
                ' "P0,3,4,0,1,". The expected reply held in sent_to_tempscan is "0,3,4,0,1,sret",
                ' the same fields without the leading P.
                Case 2, 3, 4, 6, 7 'can write these values

                    SerialPortTxA = zz & "P0," & SetpChanSelA & "," & decGena & ",0," & CtlNameCheck.CheckState & "," & ee

                    sent_to_tempscan = "0," & SetpChanSelA & "," & decGena & ",0," & CtlNameCheck.CheckState & ",sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)


                ' Builds exactly the same P0 message as the group above.
                Case 5 'dead band special

                    SerialPortTxA = zz & "P0," & SetpChanSelA & "," & decGena & ",0," & CtlNameCheck.CheckState & "," & ee

                    sent_to_tempscan = "0," & SetpChanSelA & "," & decGena & ",0," & CtlNameCheck.CheckState & ",sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)


                ' Uses command 18 with a 1 in the third field and an extra 1 after the state. For
                ' channel 3 checked this gives "P18,3,1,0,1,1,".
                Case 8 'defrost, only write to tempscan if link box changed state

                    SerialPortTxA = zz & "P18," & SetpChanSelA & ",1,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "18," & SetpChanSelA & ",1,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                ' Cases 1, 9, 10, 39, 40 and 41 all use the form "P<n>,channel,0,0,state,1,". Only
                ' n changes: 98, 99, 150, 109, 106 and 8.
                Case 1 'defrost, only write to tempscan if link box changed state (determined interval by time in offsets)

                    SerialPortTxA = zz & "P98," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "98," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                Case 9 'special case defrost override

                    SerialPortTxA = zz & "P99," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "99," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                Case 10 'special boiler as in boiler pump (in tempscan board.txt line 2100 )

                    '75  1 BOd   Suction Options    150 1  9   Boiler Sub Menu

                    SerialPortTxA = zz & "P150," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "150," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                Case 39 'evaporator overide

                    SerialPortTxA = zz & "P109," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "109," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                Case 40 'suction on all specials override  (in tempscan board.txt line 2311 )

                    SerialPortTxA = zz & "P106," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "106," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                Case 41 'leergoods override  temp pull down  (in tempscan board.txt line 2311 )

                    SerialPortTxA = zz & "P8," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1," & ee

                    sent_to_tempscan = "8," & SetpChanSelA & ",0,0," & CtlNameCheck.CheckState & ",1,sret"

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3


                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

            End Select

            ' Reached only after a send attempt, because the earlier exit skips this when not
            ' connected. The value 7 is set here and 8 after a compressor-order send.
            ChangingChanConName = 7

            ' The control is coloured and StopBackColourTimer is started, with StopBackColour set,
            ' so the timer can restore it.
            CtlNameCheck.BackColor = UpdateColourA  'make control flick

            StopBackColour = True

            StopBackColourTimer.Enabled = True

        Catch ex As Exception
            ' Any failure, such as a bad name, Tag or adapter update, is shown by name. Steps
            ' already done, such as a saved value, are not undone.
            DevExpress.XtraEditors.XtraMessageBox.Show("CheckEdit_CheckedChanged" & vbNewLine & ex.Message)
        End Try
    End Sub

    Private Sub XtraTabControl2_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl2.SelectedPageChanged
        Try
            ' Rebuilds the daily times every time the page of XtraTabControl2 changes.
            SetUpDailyTimes()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("XtraTabControl2_SelectedPageChanged" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Five buttons share this handler. The bank is chosen by the selected page of XtraTabControl5,
    ''' not by the button that was clicked.
    ''' </summary>
    Private Sub CompressorOrder_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click, SimpleButton3.Click, SimpleButton4.Click, SimpleButton5.Click, SimpleButton6.Click

        Dim Filter1 As String = ""
        Dim i As Integer

        Try
            CompCondChanStart = 0

            ' Banks are stored back to back from ID 217. Bank k starts after the counts in the
            ' spin edits of all banks before it.
            Dim decChanCat As Integer = 217 ' this marks where the Compressors are in this case channel 217 [ID]217 


            Select Case XtraTabControl5.SelectedTabPageIndex
                Case 0

                    ' A bank with no compressors exits before anything is filtered or locked.
                    If SpinEditA0085.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no compressors in this bank." & vbNewLine & _
                                                                   "The Program will exit this routine.", "No Compressors",
                                                                   MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    CompCondChanStart = decChanCat

                    CompSelected = SpinEditA0085.Value

                    ' Builds an OR filter with " or " between terms only. A count of 3 gives "[ID]
                    ' = 217 or [ID] = 218 or [ID] = 219".
                    For i = 0 To CShort(SpinEditA0085.Value - 1)

                        Filter1 = Filter1 & "[ID] = " & decChanCat

                        If i <> CShort(SpinEditA0085.Value - 1) Then Filter1 = Filter1 & " or "

                        decChanCat = decChanCat + 1
                    Next


                    GridView1.ActiveFilterString = Filter1

                    GridView1.RefreshData()

                    ' Focuses the first row of the filtered view.
                    GridView1.FocusedRowHandle = 0

                Case 1

                    If SpinEditA0086.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no compressors in this bank." & vbNewLine & _
                                                                   "The Program will exit this routine.", "No Compressors",
                                                                   MessageBoxButtons.OK)
                        Exit Sub
                    End If


                    ' With 3 compressors in the first bank, this bank starts at ID 220.
                    decChanCat = decChanCat + CShort(SpinEditA0085.Value)

                    CompCondChanStart = decChanCat

                    CompSelected = SpinEditA0086.Value

                    For i = 0 To CShort(SpinEditA0086.Value - 1)

                        Filter1 = Filter1 & "[ID] = " & decChanCat

                        If i <> CShort(SpinEditA0086.Value - 1) Then Filter1 = Filter1 & " or "

                        decChanCat = decChanCat + 1
                    Next


                    GridView1.ActiveFilterString = Filter1

                    GridView1.RefreshData()

                    GridView1.FocusedRowHandle = 0

                Case 2

                    If SpinEditA0087.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no compressors in this bank." & vbNewLine & _
                                                                   "The Program will exit this routine.", "No Compressors",
                                                                   MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    ' With counts 3 and 2 in the first two banks, this bank starts at ID 222.
                    decChanCat = decChanCat + CShort(SpinEditA0085.Value) + CShort(SpinEditA0086.Value)

                    CompCondChanStart = decChanCat

                    CompSelected = SpinEditA0087.Value

                    For i = 0 To CShort(SpinEditA0087.Value - 1)

                        Filter1 = Filter1 & "[ID] = " & decChanCat

                        If i <> CShort(SpinEditA0087.Value - 1) Then Filter1 = Filter1 & " or "

                        decChanCat = decChanCat + 1
                    Next


                    GridView1.ActiveFilterString = Filter1

                    GridView1.RefreshData()

                    GridView1.FocusedRowHandle = 0

                Case 3

                    If SpinEditA0088.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no compressors in this bank." & vbNewLine & _
                                                                   "The Program will exit this routine.", "No Compressors",
                                                                   MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    decChanCat = decChanCat + CShort(SpinEditA0085.Value) + CShort(SpinEditA0086.Value) + CShort(SpinEditA0087.Value)

                    CompCondChanStart = decChanCat

                    CompSelected = SpinEditA0088.Value

                    For i = 0 To CShort(SpinEditA0088.Value - 1)

                        Filter1 = Filter1 & "[ID] = " & decChanCat

                        If i <> CShort(SpinEditA0088.Value - 1) Then Filter1 = Filter1 & " or "

                        decChanCat = decChanCat + 1
                    Next


                    GridView1.ActiveFilterString = Filter1

                    GridView1.RefreshData()

                    GridView1.FocusedRowHandle = 0

                Case 4

                    If SpinEditA0089.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no compressors in this bank." & vbNewLine & _
                                                                   "The Program will exit this routine.", "No Compressors",
                                                                   MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    decChanCat = decChanCat + CShort(SpinEditA0085.Value) + CShort(SpinEditA0086.Value) + CShort(SpinEditA0087.Value) + _
                                              CShort(SpinEditA0088.Value)

                    CompCondChanStart = decChanCat

                    CompSelected = SpinEditA0089.Value

                    For i = 0 To CShort(SpinEditA0089.Value - 1)

                        Filter1 = Filter1 & "[ID] = " & decChanCat

                        If i <> CShort(SpinEditA0089.Value - 1) Then Filter1 = Filter1 & " or "

                        decChanCat = decChanCat + 1
                    Next


                    GridView1.ActiveFilterString = Filter1

                    GridView1.RefreshData()

                    GridView1.FocusedRowHandle = 0
            End Select

            ' Turns the start ID into an offset from 217. The third bank in the example above
            ' gives 222 - 217 = 5.
            CompCondChanStart = CompCondChanStart - 217

            ' These controls stay disabled, and SimpleButton1 reads "Cancel", until
            ' CompressorOrderUpdate_Click turns them back on.
            SettingCompOrder = True

            XtraTabControl5.Enabled = False
            FRMmdi.ribbonControl1.Enabled = False
            SpinEditA0135.Enabled = False
            SpinEditA0134.Enabled = False
            ComboBoxEditA0010.Enabled = False

            GridView1.Columns(1).Visible = False

            ' Resets column 24 of DsSetp1A rows 216 to 242, which is 27 rows. It also copies
            ' column 59 of DsSetp3A rows 0 to 26 into CompCondChannelaArray, so the update handler
            ' can write those values back.
            For i = 0 To 26

                DsSetp1A.Tables("setp").Rows(i + 216)(24) = "Click to Select"

                CompCondChannelaArray(i) = DsSetp3A.Tables("setp").Rows(i)(59)
            Next

            DaSetp1A.Update(DsSetp1A, "setp")

            SimpleButton1.Text = "Cancel"

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("CompressorOrder_Click" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Serves as both Cancel and Update. The write-back and send happen only when CompSelected is
    ''' 0, which CompressorOrder_Click sets to the bank's count. Restoring the form happens in every
    ''' case.
    ''' </summary>
    Private Sub CompressorOrderUpdate_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim i As Integer
        Dim StrTemp As String

        Try
            If CompSelected = 0 Then
                For i = 0 To 26
                    ' Copies the kept array back into column 59 before saving, so the table and
                    ' the message carry the same 27 values.
                    DsSetp3A.Tables("setp").Rows(i)(59) = CompCondChannelaArray(i)
                Next

                DaSetp3A.Update(DsSetp3A, "setp")


                If TempScanConA = True Then

                    For i = 0 To 26
                        ' StrTemp starts as Nothing, which & treats as empty. The result is 27
                        ' values, each followed by a comma, so no separator is needed before ee or
                        ' "sret".
                        StrTemp = StrTemp & Convert.ToString(DsSetp3A.Tables("setp").Rows(i)(59)) & ","
                    Next

                    SerialPortTxA = zz & "P65," & StrTemp & ee

                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3

                    sent_to_tempscan = "65," & StrTemp & "sret"

                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                    'temp scan comp sort order

                    Select Case XtraTabControl5.SelectedTabPageIndex
                        ' Picks the text box of the selected bank page to flash. An index outside
                        ' 0 to 4 would leave CtlNameTextEdit as it was.
                        Case 0
                            CtlNameTextEdit = TextEdit2
                        Case 1
                            CtlNameTextEdit = TextEdit3
                        Case 2
                            CtlNameTextEdit = TextEdit4
                        Case 3
                            CtlNameTextEdit = TextEdit5
                        Case 4
                            CtlNameTextEdit = TextEdit6
                    End Select

                    CtlNameTextEdit.BackColor = UpdateColourA  'make control flick

                    ChangingChanConName = 8


                End If

            End If

            ' Undoes the locking done in CompressorOrder_Click and restores the button's update
            ' caption.
            SettingCompOrder = False

            XtraTabControl5.Enabled = True

            SettingCompOrder = False

            XtraTabControl5.Enabled = True

            FRMmdi.ribbonControl1.Enabled = True
            FRMmdi.ribbonControl1.Enabled = True
            SpinEditA0135.Enabled = True
            SpinEditA0134.Enabled = True
            ComboBoxEditA0010.Enabled = True

            SimpleButton1.Text = "Update Order to TempScan"

            ' Resets the same 27 cells to "Click to Select" on both the cancel and the update
            ' path.
            For i = 0 To 26

                DsSetp1A.Tables("setp").Rows(i + 216)(24) = "Click to Select"

            Next

            DaSetp1A.Update(DsSetp1A, "setp")

            ' Shows every compressor again, IDs 217 to 243 (27 rows), in place of the single-bank
            ' filter.
            GridView1.ActiveFilterString = "[ID] = 217 or [ID] = 218 or [ID] = 219 or [ID] = 220 or [ID] = 221 or [ID] = 222 or [ID] = 223 or [ID] = 224 or [ID] = 225 or [ID] = 226 or [ID] = 227 or [ID] = 228" & _
           " or [ID] = 229 or [ID] = 230 or [ID] = 231 or [ID] = 232 or [ID] = 233 or [ID] = 234 or [ID] = 235 or [ID] = 236" & _
           " or [ID] = 237 or [ID] = 238 or [ID] = 239 or [ID] = 240 or [ID] = 241 or [ID] = 242 or [ID] = 243"

            GridView1.RefreshData()

            GridView1.FocusedRowHandle = 0

            ' Runs last, after the grid has been refreshed to the full list.
            CompOrder()

        Catch ex As Exception
            ' An exception skips the remaining steps, so controls disabled earlier stay disabled
            ' until this handler completes without error.
            DevExpress.XtraEditors.XtraMessageBox.Show("CompressorOrderUpdate_Click" & vbNewLine & ex.Message)
        End Try

    End Sub


End Class
