' Lets the user reorder the condenser relay channels, sends that order over serial port A, shows
' bytes received on that port, keeps two grid options in the Geninfo table, runs one-shot start-up
' timers and lays out the daily-times and channel-dependent panels. Reordering takes two clicks.
' CondenserOrder_Click filters GridView1 to one bank's rows, locks the other controls, saves
' twelve values into CompCondChannelaArray and sets SettingCondOrder. SimpleButton7
' (CondenserOrderUpdate_Click) then unlocks everything, and only when CondSelected is zero it
' writes the array back and sends it. SetUpDailyTimes ends by calling display_update, which reads
' SetpChanSelA, the channel that TimerSetpA_Tick sets from LastChanSelected.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Math
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared by five buttons; the tab selected in XtraTabControl6, not the button clicked, decides
    ''' the bank. Condenser rows start at ID 244, and each bank's block follows the blocks of the
    ''' banks before it, so its first ID is 244 plus the counts of all earlier banks. For example,
    ''' with bank counts 3 and 2, tab 1 builds the filter "[ID] = 247 or [ID] = 248", and
    ''' CompCondChanStart ends as 3.
    ''' </summary>
    Private Sub CondenserOrder_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click, SimpleButton9.Click, SimpleButton10.Click, SimpleButton11.Click, SimpleButton12.Click
        'allow user to change the order that the condenser relays are energised.
        'first check there are condensers in the bank selected
        Dim i As Integer
        ' Grows into a grid filter made of "[ID] = n" terms joined by " or ".
        Dim ChanWhere1 As String = ""
        Try
            ' ID of the first condenser row; the loops below advance it one row at a time.
            Dim ChanStartSetp As Integer = 244
            ' Reset here so a bank with no condensers leaves it at zero when the routine exits
            ' early.
            CompCondChanStart = 0
            Select Case XtraTabControl6.SelectedTabPageIndex
                Case 0
                    ' A bank with a count of zero stops here, before the grid filter changes or
                    ' any control is locked.
                    If SpinEditA0120.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no condensers in this bank." & vbNewLine &
                                                                   "The Program will exit this routine.", "No Condensers", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    CompCondChanStart = ChanStartSetp
                    ' Holds the number of condensers in the selected bank;
                    ' CondenserOrderUpdate_Click only writes and sends the order when this value
                    ' is zero.
                    CondSelected = SpinEditA0120.Value
                    ' One term per condenser; " or " is added after every term except the last, so
                    ' the filter never ends in a dangling operator.
                    For i = 0 To Convert.ToInt16(SpinEditA0120.Value - 1)
                        ChanWhere1 = ChanWhere1 & "[ID] = " & ChanStartSetp
                        If i <> Convert.ToInt16(SpinEditA0120.Value - 1) Then
                            ChanWhere1 = ChanWhere1 & " or "
                        End If
                        ChanStartSetp = ChanStartSetp + 1
                    Next
                    ' Leaves only the selected bank's rows visible and focuses the first of them.
                    GridView1.ActiveFilterString = ChanWhere1
                    GridView1.RefreshData()
                    Me.GridView1.FocusedRowHandle = 0
                Case 1
                    If SpinEditA0121.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no condensers in this bank." & vbNewLine &
                                                                             "The Program will exit this routine.", "No Condensers", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    ' Bank 1's block starts right after bank 0's rows.
                    ChanStartSetp = ChanStartSetp + Convert.ToInt16(SpinEditA0120.Value)
                    CompCondChanStart = ChanStartSetp
                    CondSelected = SpinEditA0121.Value
                    For i = 0 To Convert.ToInt16(SpinEditA0121.Value - 1)
                        ChanWhere1 = ChanWhere1 & "[ID] = " & ChanStartSetp
                        If i <> Convert.ToInt16(SpinEditA0121.Value - 1) Then
                            ChanWhere1 = ChanWhere1 & " or "
                        End If
                        ChanStartSetp = ChanStartSetp + 1
                    Next
                    GridView1.ActiveFilterString = ChanWhere1
                    GridView1.RefreshData()
                    Me.GridView1.FocusedRowHandle = 0
                Case 2
                    If SpinEditA0122.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no condensers in this bank." & vbNewLine &
                                                                             "The Program will exit this routine.", "No Condensers", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    ' Bank 2 is offset by the counts of banks 0 and 1 together.
                    ChanStartSetp = ChanStartSetp + Convert.ToInt16(SpinEditA0120.Value) + Convert.ToInt16(SpinEditA0121.Value)
                    CompCondChanStart = ChanStartSetp
                    CondSelected = SpinEditA0122.Value
                    For i = 0 To Convert.ToInt16(SpinEditA0122.Value - 1)
                        ChanWhere1 = ChanWhere1 & "[ID] = " & ChanStartSetp
                        If i <> Convert.ToInt16(SpinEditA0122.Value - 1) Then
                            ChanWhere1 = ChanWhere1 & " or "
                        End If
                        ChanStartSetp = ChanStartSetp + 1
                    Next
                    GridView1.ActiveFilterString = ChanWhere1
                    GridView1.RefreshData()
                    Me.GridView1.FocusedRowHandle = 0
                Case 3
                    If SpinEditA0123.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no condensers in this bank." & vbNewLine &
                                                                             "The Program will exit this routine.", "No Condensers", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    ' Bank 3 is offset by the counts of banks 0 to 2.
                    ChanStartSetp = ChanStartSetp + Convert.ToInt16(SpinEditA0120.Value) + Convert.ToInt16(SpinEditA0121.Value) + Convert.ToInt16(SpinEditA0122.Value)
                    CompCondChanStart = ChanStartSetp
                    CondSelected = SpinEditA0123.Value
                    For i = 0 To Convert.ToInt16(SpinEditA0123.Value - 1)
                        ChanWhere1 = ChanWhere1 & "[ID] = " & ChanStartSetp
                        If i <> Convert.ToInt16(SpinEditA0123.Value - 1) Then
                            ChanWhere1 = ChanWhere1 & " or "
                        End If
                        ChanStartSetp = ChanStartSetp + 1
                    Next
                    GridView1.ActiveFilterString = ChanWhere1
                    GridView1.RefreshData()
                    Me.GridView1.FocusedRowHandle = 0
                Case 4
                    If SpinEditA0124.Value = 0 Then
                        DevExpress.XtraEditors.XtraMessageBox.Show("There are no condensers in this bank." & vbNewLine &
                                                                             "The Program will exit this routine.", "No Condensers", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    ' Bank 4 is offset by the counts of banks 0 to 3.
                    ChanStartSetp = ChanStartSetp + Convert.ToInt16(SpinEditA0120.Value) + Convert.ToInt16(SpinEditA0121.Value) + Convert.ToInt16(SpinEditA0122.Value) + Convert.ToInt16(SpinEditA0123.Value)
                    CompCondChanStart = ChanStartSetp
                    CondSelected = SpinEditA0124.Value
                    For i = 0 To Convert.ToInt16(SpinEditA0124.Value - 1)
                        ChanWhere1 = ChanWhere1 & "[ID] = " & ChanStartSetp
                        If i <> Convert.ToInt16(SpinEditA0124.Value - 1) Then
                            ChanWhere1 = ChanWhere1 & " or "
                        End If
                        ChanStartSetp = ChanStartSetp + 1
                    Next
                    GridView1.ActiveFilterString = ChanWhere1
                    GridView1.RefreshData()
                    Me.GridView1.FocusedRowHandle = 0
            End Select

            ' Turns the absolute ID into a zero-based offset within the condenser block, so bank 0
            ' gives 0 and the 3-and-2 example for bank 1 gives 3.
            CompCondChanStart = CompCondChanStart - 244

            ' Enters order-setting mode: the tabs, the ribbon and the other editors are disabled
            ' so that only the grid and SimpleButton7 stay usable until that button is clicked.
            SettingCondOrder = True
            XtraTabControl6.Enabled = False
            FRMmdi.ribbonControl1.Enabled = False
            GroupControl35.Enabled = False
            ComboBoxEditA0036.Enabled = False
            CheckEditA0040.Enabled = False
            ' Column 1 stays hidden after this routine; CondenserOrderUpdate_Click does not show
            ' it again.
            GridView1.Columns(1).Visible = False
            ' Resets column 24 of table rows 243 to 254 to the prompt text. It also saves column
            ' 58 of the first twelve DsSetp3A rows into CompCondChannelaArray, which is what
            ' CondenserOrderUpdate_Click writes back.
            For i = 0 To 11
                DsSetp1A.Tables("setp").Rows(i + 243)(24) = "Click to Select"
                CompCondChannelaArray(i) = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(i)(58))
            Next

            ' Saves the prompt text to the database straight away.
            DaSetp1A.Update(DsSetp1A, "setp")
            ' The same button now finishes or cancels the order setting.
            SimpleButton7.Text = "Cancel"

        Catch ex As Exception
            XtraMessageBox.Show("CondenserOrder_Click" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Ends order-setting mode. When CondSelected is zero, the twelve saved values go back into
    ''' column 58 and, if TempScan is connected, they are sent as a P90 message. The controls are
    ''' unlocked, the prompts reset and the full channel filter restored in every case.
    ''' </summary>
    Private Sub CondenserOrderUpdate_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        'allow user to change the order that the condenser relays are energised.
        Dim StrLine1A As String
        Dim i As Integer
        Try
            ' With any other value the order is not saved, so the click works as a cancel.
            If CondSelected = 0 Then
                For i = 0 To 11
                    DsSetp3A.Tables("setp").Rows(i)(58) = CompCondChannelaArray(i)
                Next
                DaSetp3A.Update(DsSetp3A, "setp")
                ' TempScanConA gates all serial output. Without it the order is saved to the
                ' database only.
                If TempScanConA Then
                    For i = 0 To 11
                        ' Builds a comma-separated list of all twelve values with a trailing
                        ' comma, such as "3,1,2,...,12,".
                        StrLine1A = StrLine1A & Convert.ToString(DsSetp3A.Tables("setp").Rows(i)(58)) & ","
                    Next
                    ' Frames the list between zz and ee after the "P90," command prefix. The full
                    ' frame is kept in re_send_to_tempscan with a count of 3, and sent_to_tempscan
                    ' records the same list with a "90," prefix and "sret" suffix.
                    SerialPortTxA = zz & "P90," & StrLine1A & ee
                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3
                    sent_to_tempscan = "90," & StrLine1A & "sret"
                    ' Writes the whole framed message, from offset 0 for its full length.
                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                    ' Chooses the name box of the bank on the selected tab, 0 to 4, and colours it
                    ' UpdateColourA. ChangingChanConName is set to 8.
                    Select Case XtraTabControl6.SelectedTabPageIndex
                        Case 0
                            CtlNameTextEdit = TextEdit7
                        Case 1
                            CtlNameTextEdit = TextEdit8
                        Case 2
                            CtlNameTextEdit = TextEdit9
                        Case 3
                            CtlNameTextEdit = TextEdit10
                        Case 4
                            CtlNameTextEdit = TextEdit11
                    End Select
                    CtlNameTextEdit.BackColor = UpdateColourA
                    ChangingChanConName = 8
                End If
            End If
            ' Leaves order-setting mode and re-enables every control that CondenserOrder_Click
            ' disabled.
            SettingCondOrder = False
            XtraTabControl6.Enabled = True
            FRMmdi.ribbonControl1.Enabled = True
            GroupControl35.Enabled = True
            ComboBoxEditA0036.Enabled = True
            CheckEditA0040.Enabled = True
            SimpleButton7.Text = "Update Order to TempScan"
            For i = 0 To 11
                DsSetp1A.Tables("setp").Rows(i + 243)(24) = "Click to Select"
            Next
            DaSetp1A.Update(DsSetp1A, "setp")
            ' Replaces the single-bank filter with all rows above ID 243. CondOrder is called only
            ' after the grid is refreshed.
            GridView1.ActiveFilterString = "[ID] > 243"
            GridView1.RefreshData()
            CondOrder()
        Catch ex As Exception
            XtraMessageBox.Show("CondenserOrderUpdate_Click" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' While TempScan is connected, paints exactly one cell, the one at Grid1Row and Grid1Col, with
    ''' GridViewColourToDo; every other cell keeps its default look.
    ''' </summary>
    Public Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If TempScanConA Then
            If e.RowHandle = Grid1Row And e.Column.ColumnHandle = Grid1Col Then
                e.Appearance.BackColor = GridViewColourToDo
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the serial port's thread and must not touch controls. Each waiting byte is read one
    ''' at a time and passed to txt_outA on the UI thread with BeginInvoke.
    ''' </summary>
    Private Sub SPA_dataReceive(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs)
        Dim i1 As Integer
        ' Any single read that waits more than 5000 ms throws and lands in the catch below.
        SPA.ReadTimeout = 5000

        Try
            Do While (SPA.BytesToRead > 0)
                i1 = SPA.ReadByte
                ' BeginInvoke queues the call without waiting, and the queued calls run in the
                ' order the bytes were read.
                Me.BeginInvoke(New mydel(AddressOf txt_outA), New Object() {i1})
            Loop
        Catch ex As Exception
            XtraMessageBox.Show("SPA_DataReceived" & vbNewLine & "Serial port A has tiomed out" & vbNewLine & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Appends one received byte to TextInA as a character made with Chr. If that fails, serial
    ''' port A is closed before the error is shown.
    ''' </summary>
    Private Sub txt_outA(ByVal i As Integer)
        Try
            TextInA.Text = TextInA.Text + Chr(i)
        Catch ex As Exception
            SPA.Close()
            XtraMessageBox.Show("txt_outA" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Row 1, column 30 of Geninfo holds the allow-edit setting. It sets both the check box and
    ''' whether grid columns 1 and 25 are read-only.
    ''' </summary>
    Public Sub AllowEditA()
        'set allow edit from parameters
        Dim AllowA As Boolean
        Try
            ' A null setting defaults to True and is saved, so the later Convert.ToBoolean never
            ' sees DBNull.
            If IsDBNull((DsGenInfoA.Tables("Geninfo").Rows(1)(30))) Then
                DsGenInfoA.Tables("Geninfo").Rows(1)(30) = True
                DaGenInfoA.Update(DsGenInfoA, "Geninfo")
            End If
            AllowA = Convert.ToBoolean(DsGenInfoA.Tables("Geninfo").Rows(1)(30))
            If AllowA Then
                ' The setting being applied already matches the stored value, so CheckedChanged
                ' saves that same value again before this call returns.
                CheckAllowA.Checked = True
                GridView1.Columns(1).OptionsColumn.ReadOnly = False
                GridView1.Columns(25).OptionsColumn.ReadOnly = False
            Else
                CheckAllowA.Checked = False
                GridView1.Columns(1).OptionsColumn.ReadOnly = True
                GridView1.Columns(25).OptionsColumn.ReadOnly = True
            End If

        Catch ex As Exception
            XtraMessageBox.Show("AllowEditA" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Stores CheckState, an enum where Unchecked is 0 and Checked is 1. AllowEditA reads it back
    ''' with Convert.ToBoolean, so Checked becomes True and Unchecked becomes False.
    ''' </summary>
    Private Sub CheckAllowA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAllowA.CheckedChanged

        'allow editing and save to geninfo
        Try
            DsGenInfoA.Tables("Geninfo").Rows(1)(30) = CheckAllowA.CheckState
            DaGenInfoA.Update(DsGenInfoA, "Geninfo")
            AllowEditA()
        Catch ex As Exception
            XtraMessageBox.Show("CheckAllowA_CheckedChanged" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as AllowEditA, but uses row 0, column 30, and controls whether the grid's find
    ''' panel is always shown.
    ''' </summary>
    Public Sub CheckSearchA()
        'set search visible from parameters
        Dim SearchA As Boolean
        Try
            ' A null setting defaults to True and is saved first, so a new database starts with
            ' the find panel visible.
            If IsDBNull((DsGenInfoA.Tables("Geninfo").Rows(0)(30))) Then
                DsGenInfoA.Tables("Geninfo").Rows(0)(30) = True
                DaGenInfoA.Update(DsGenInfoA, "Geninfo")
            End If
            SearchA = Convert.ToBoolean(DsGenInfoA.Tables("Geninfo").Rows(0)(30))
            If SearchA Then
                CheckSetpSearchA.Checked = True
                GridView1.OptionsFind.AlwaysVisible = True
            Else
                CheckSetpSearchA.Checked = False
                GridView1.OptionsFind.AlwaysVisible = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("CheckSearchA" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the check box state to row 0 and reapplies it through CheckSearchA.
    ''' </summary>
    Private Sub CheckSetpSearchA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckSetpSearchA.CheckedChanged
        'allow edit and save to geninfo
        Try
            DsGenInfoA.Tables("Geninfo").Rows(0)(30) = CheckSetpSearchA.CheckState
            DaGenInfoA.Update(DsGenInfoA, "Geninfo")
            CheckSearchA()
        Catch ex As Exception
            XtraMessageBox.Show("Geninfo" & vbNewLine & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Turns itself off first so it runs only once. DoingLoad stays True while the grid is set up
    ''' and the search and edit settings are applied to it. SetpChanSelA is taken from
    ''' LastChanSelected before SetupA runs.
    ''' </summary>
    Private Sub TimerSetpA_Tick(sender As Object, e As EventArgs) Handles TimerSetpA.Tick
        Try
            TimerSetpA.Enabled = False
            DoingLoad = True
            SetupChanGridA()
            CheckSearchA()
            AllowEditA()
            SetpChanSelA = LastChanSelected
            SetupA()
            DoingLoad = False
        Catch ex As Exception
            XtraMessageBox.Show("TimerSetpA" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' One-shot timer: makes grid column 1 editable again, but only if editing is allowed.
    ''' </summary>
    Private Sub TimerChanAllowed_Tick(sender As Object, e As EventArgs) Handles TimerChanAllowed.Tick
        TimerChanAllowed.Enabled = False
        If CheckAllowA.Checked Then
            GridView1.Columns(1).OptionsColumn.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' One-shot timer that clears StopDoingTime.
    ''' </summary>
    Private Sub TimerStartUp_Tick(sender As Object, e As EventArgs) Handles TimerStartUp.Tick
        TimerStartUp.Enabled = False
        StopDoingTime = False
    End Sub

    ''' <summary>
    ''' Fills a row of five boxes for each of three values, TextEditA0001 to 0005, 0006 to 0010 and
    ''' 0011 to 0015. The first box holds the period-4 setting in the period-4 colour. Each of the
    ''' four periods then shows its own spin value and colour if that period is ticked for the day
    ''' on the selected tab. Otherwise it copies the box to its left.
    ''' </summary>
    Private Sub SetUpDailyTimes()
        Dim VariableA(3) As Boolean
        Try
            ' Copies the four period times into their display boxes.
            TextEditA0016.Text = TimeEditA0001.Text
            TextEditA0017.Text = TimeEditA0002.Text
            TextEditA0018.Text = TimeEditA0003.Text
            TextEditA0019.Text = TimeEditA0004.Text
            TextEditA0001.BackColor = ColourDaily4
            TextEditA0006.BackColor = ColourDaily4
            TextEditA0011.BackColor = ColourDaily4
            ' The value in force before period 1 is the period-4 value, so the first column is
            ' always filled from the period-4 spin editors.
            TextEditA0001.Text = SpinEditA0015.Text
            TextEditA0006.Text = SpinEditA0004.Text
            TextEditA0011.Text = SpinEditA0020.Text
            ' Clears the flags so a period counts as on only if its check box is ticked on the
            ' selected tab.
            VariableA(0) = False
            VariableA(1) = False
            VariableA(2) = False
            VariableA(3) = False
            ' Tabs 0 to 6 each have their own four check boxes, in period order, numbered on in
            ' steps of four.
            Select Case XtraTabControl2.SelectedTabPageIndex
                Case Is = 0
                    If CheckEditDailyA0001.Checked Then VariableA(0) = True
                    If CheckEditDailyA0002.Checked Then VariableA(1) = True
                    If CheckEditDailyA0003.Checked Then VariableA(2) = True
                    If CheckEditDailyA0004.Checked Then VariableA(3) = True
                Case Is = 1
                    If CheckEditDailyA0005.Checked Then VariableA(0) = True
                    If CheckEditDailyA0006.Checked Then VariableA(1) = True
                    If CheckEditDailyA0007.Checked Then VariableA(2) = True
                    If CheckEditDailyA0008.Checked Then VariableA(3) = True
                Case Is = 2
                    If CheckEditDailyA0009.Checked Then VariableA(0) = True
                    If CheckEditDailyA0010.Checked Then VariableA(1) = True
                    If CheckEditDailyA0011.Checked Then VariableA(2) = True
                    If CheckEditDailyA0012.Checked Then VariableA(3) = True
                Case Is = 3
                    If CheckEditDailyA0013.Checked Then VariableA(0) = True
                    If CheckEditDailyA0014.Checked Then VariableA(1) = True
                    If CheckEditDailyA0015.Checked Then VariableA(2) = True
                    If CheckEditDailyA0016.Checked Then VariableA(3) = True
                Case Is = 4
                    If CheckEditDailyA0017.Checked Then VariableA(0) = True
                    If CheckEditDailyA0018.Checked Then VariableA(1) = True
                    If CheckEditDailyA0019.Checked Then VariableA(2) = True
                    If CheckEditDailyA0020.Checked Then VariableA(3) = True
                Case Is = 5
                    If CheckEditDailyA0021.Checked Then VariableA(0) = True
                    If CheckEditDailyA0022.Checked Then VariableA(1) = True
                    If CheckEditDailyA0023.Checked Then VariableA(2) = True
                    If CheckEditDailyA0024.Checked Then VariableA(3) = True
                Case Is = 6
                    If CheckEditDailyA0025.Checked Then VariableA(0) = True
                    If CheckEditDailyA0026.Checked Then VariableA(1) = True
                    If CheckEditDailyA0027.Checked Then VariableA(2) = True
                    If CheckEditDailyA0028.Checked Then VariableA(3) = True
            End Select

            ' Period 1 either uses its own values or takes over the first column. For example, if
            ' only period 2 is ticked, boxes 0002 show the period-4 value, 0003 shows
            ' SpinEditA0013 in ColourDaily2, and 0004 and 0005 repeat 0003.
            If VariableA(0) Then
                TextEditA0002.Text = SpinEditA0012.Text
                TextEditA0002.BackColor = ColourDaily1
                TextEditA0007.Text = SpinEditA0001.Text
                TextEditA0007.BackColor = ColourDaily1
                TextEditA0012.Text = SpinEditA0017.Text
                TextEditA0012.BackColor = ColourDaily1
            Else
                TextEditA0002.Text = TextEditA0001.Text
                TextEditA0002.BackColor = TextEditA0001.BackColor
                TextEditA0007.Text = TextEditA0006.Text
                TextEditA0007.BackColor = TextEditA0006.BackColor
                TextEditA0012.Text = TextEditA0011.Text
                TextEditA0012.BackColor = TextEditA0011.BackColor
            End If

            ' Period 2 builds on whatever period 1 left, so an unticked period keeps the value and
            ' colour of the last ticked one.
            If VariableA(1) Then
                TextEditA0003.Text = SpinEditA0013.Text
                TextEditA0003.BackColor = ColourDaily2
                TextEditA0008.Text = SpinEditA0002.Text
                TextEditA0008.BackColor = ColourDaily2
                TextEditA0013.Text = SpinEditA0018.Text
                TextEditA0013.BackColor = ColourDaily2
            Else
                TextEditA0003.Text = TextEditA0002.Text
                TextEditA0003.BackColor = TextEditA0002.BackColor
                TextEditA0008.Text = TextEditA0007.Text
                TextEditA0008.BackColor = TextEditA0007.BackColor
                TextEditA0013.Text = TextEditA0012.Text
                TextEditA0013.BackColor = TextEditA0012.BackColor
            End If

            ' Period 3 follows the same rule, copying period 2's boxes when it is not ticked.
            If VariableA(2) Then
                TextEditA0004.Text = SpinEditA0014.Text
                TextEditA0004.BackColor = ColourDaily3
                TextEditA0009.Text = SpinEditA0003.Text
                TextEditA0009.BackColor = ColourDaily3
                TextEditA0014.Text = SpinEditA0019.Text
                TextEditA0014.BackColor = ColourDaily3
            Else
                TextEditA0004.Text = TextEditA0003.Text
                TextEditA0004.BackColor = TextEditA0003.BackColor
                TextEditA0009.Text = TextEditA0008.Text
                TextEditA0009.BackColor = TextEditA0008.BackColor
                TextEditA0014.Text = TextEditA0013.Text
                TextEditA0014.BackColor = TextEditA0013.BackColor
            End If

            ' Period 4 uses the same spin editors as the first column, so ticking it shows the
            ' same values again in that position.
            If VariableA(3) Then
                TextEditA0005.Text = SpinEditA0015.Text
                TextEditA0005.BackColor = ColourDaily4
                TextEditA0010.Text = SpinEditA0004.Text
                TextEditA0010.BackColor = ColourDaily4
                TextEditA0015.Text = SpinEditA0020.Text
                TextEditA0015.BackColor = ColourDaily4
            Else
                TextEditA0005.Text = TextEditA0004.Text
                TextEditA0005.BackColor = TextEditA0004.BackColor
                TextEditA0010.Text = TextEditA0009.Text
                TextEditA0010.BackColor = TextEditA0009.BackColor
                TextEditA0015.Text = TextEditA0014.Text
                TextEditA0015.BackColor = TextEditA0014.BackColor
            End If
            ' Refreshes the channel-dependent combo items and panel visibility after the daily
            ' boxes are filled.
            display_update()

        Catch ex As Exception
            XtraMessageBox.Show("SetUpDailyTimes" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the eight ComboBoxEditA0001 items to suit the range of SetpChanSelA, then shows or
    ''' hides panels by range. DoingLoad is True while it runs.
    ''' </summary>
    Private Sub display_update()
        Dim Indexpa, ChanNo, ChanNn As Integer

        Try
            DoingLoad = True
            ' The selected index is saved before Items.Clear and restored afterwards, so the same
            ' position stays selected with the new labels.
            Indexpa = ComboBoxEditA0001.SelectedIndex
            ChanNo = SetpChanSelA
            ' Below 32 all eight options are offered. From 32 to 65, items 5 and 6 are marked
            ' invalid. From 66 to 99, every item after the first is marked invalid. From 100 up no
            ' case matches, so the list stays unchanged.
            Select Case ChanNo
                Case Is < 32
                    ComboBoxEditA0001.Properties.Items.Clear()
                    ComboBoxEditA0001.Properties.Items.AddRange(New String() {"Standard On - OFF",
                                                       "Reserved Don't Use 1",
                                                       "Reserved Don't Use 2",
                                                       "Reserved Don't Use 3",
                                                       "1 Sensor PID 4 - 20 ma",
                                                       "3/4 Evp/Fan PID Split",
                                                       "3/4 Evp/Fan PID Air ON",
                                                       "DX EvapScan Control"})
                Case 32 To 65
                    ComboBoxEditA0001.Properties.Items.Clear()
                    ComboBoxEditA0001.Properties.Items.AddRange(New String() {"Standard ON - OFF",
                                                      "Reserved Don't Use 1",
                                                      "Reserved Don't Use 2",
                                                      "Reserved Don't Use 3",
                                                      "1 Sensor PID 4 - 20 ma",
                                                      "Invalid Above Channel 32",
                                                      "Invalid Above Channel 32",
                                                      "DX EvapScan Control"})
                Case 66 To 99
                    ComboBoxEditA0001.Properties.Items.Clear()
                    ComboBoxEditA0001.Properties.Items.AddRange(New String() {"Standard ON - OFF",
                                                       "Invalid 1 Above Channel 66",
                                                       "Invalid 2 Above Channel 66",
                                                       "Invalid 3 Above Channel 66",
                                                       "Invalid 4 Above Channel 66",
                                                       "Invalid 5 Above Channel 66",
                                                       "Invalid 6 Above Channel 66",
                                                       "Invalid 7 Above Channel 66"})
            End Select
            ComboBoxEditA0001.SelectedIndex = Indexpa
            ChanNn = SetpChanSelA
            ' Below 100 every panel is shown. From 100 to 199, groups 1, 7, 8 and 10, the boxes
            ' 0006 to 0010 and LabelControl59 are hidden. Above 199 only group 9 of these groups
            ' stays visible, and the text boxes and label keep their earlier visibility.
            Select Case ChanNn
                Case Is < 100
                    GroupControl1.Visible = True
                    GroupControl7.Visible = True
                    TextEditA0006.Visible = True
                    TextEditA0007.Visible = True
                    TextEditA0008.Visible = True
                    TextEditA0009.Visible = True
                    TextEditA0010.Visible = True
                    LabelControl59.Visible = True
                    GroupControl10.Visible = True
                    GroupControl3.Visible = True
                    GroupControl4.Visible = True
                    GroupControl5.Visible = True
                    GroupControl6.Visible = True
                    GroupControl8.Visible = True
                    GroupControl9.Visible = True
                Case 100 To 199
                    GroupControl4.Visible = True
                    GroupControl3.Visible = True
                    GroupControl5.Visible = True
                    GroupControl6.Visible = True
                    GroupControl1.Visible = False
                    GroupControl7.Visible = False
                    TextEditA0006.Visible = False
                    TextEditA0007.Visible = False
                    TextEditA0008.Visible = False
                    TextEditA0009.Visible = False
                    TextEditA0010.Visible = False
                    LabelControl59.Visible = False
                    GroupControl10.Visible = False
                    GroupControl8.Visible = False
                    GroupControl9.Visible = True
                Case Is > 199
                    GroupControl1.Visible = False
                    GroupControl4.Visible = False
                    GroupControl3.Visible = False
                    GroupControl5.Visible = False
                    GroupControl6.Visible = False
                    GroupControl10.Visible = False
                    GroupControl8.Visible = False
                    GroupControl9.Visible = True
                    GroupControl7.Visible = False
            End Select
            DoingLoad = False
        Catch ex As Exception
            XtraMessageBox.Show("display_update" & vbNewLine & ex.Message)
        End Try
    End Sub
End Class
