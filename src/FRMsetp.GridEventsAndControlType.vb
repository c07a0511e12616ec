' Handles the channel grid on the setup form and switches which setup controls are visible for the
' chosen control type. In compressor or condenser order mode, a row click maps the row to a record
' in the "setp" table, marks it taken, saves it through DaSetp1A and appends its column 26 value
' to CompCondChannelaArray. Otherwise, moving focus loads the chosen channel through SetupA, and
' editing a cell saves either the column 1 flag or a six-character column 25 name. When
' TempScanConA is set, an edit also writes a command to serial port SPA and records resend state.
' DoingLoad, SettingCompOrder and SettingCondOrder decide which handlers act.
Imports System.IO.Ports
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid

Partial Public Class FRMsetp
    Inherits XtraForm

    ''' <summary>
    ''' Maps the clicked grid row to an absolute row of the "setp" table, where compressor records
    ''' start at 216 and condenser records at 243. The spin edit values for the tab pages before the
    ''' selected page are added to the focused row handle.
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView1.RowCellClick
        Dim tempnum As Decimal
        Dim tempdec(4) As Decimal

        Try


            If DoingLoad Then
                Exit Sub
            End If

            ' The focused row handle is the position inside the rows of the current tab page. The
            ' offsets added below make it absolute.
            tempnum = GridView1.FocusedRowHandle

            ' Compressor ordering is checked first, so if both flags were set only the compressor
            ' branch runs.
            If SettingCompOrder Then
                tempdec(0) = SpinEditA0085.Value
                tempdec(1) = SpinEditA0086.Value
                tempdec(2) = SpinEditA0087.Value
                tempdec(3) = SpinEditA0088.Value
                tempdec(4) = SpinEditA0089.Value
                ' Tab index 0 adds nothing, and indexes above 4 also add nothing because no case
                ' matches. Example: on tab 2 with SpinEditA0085 = 4, SpinEditA0086 = 3 and focused
                ' row 1, tempnum = 1 + 4 + 3 = 8, so the record used is row 224.
                Select Case XtraTabControl5.SelectedTabPageIndex
                    Case 1
                        tempnum += tempdec(0)
                    Case 2
                        tempnum += tempdec(0) + tempdec(1)
                    Case 3
                        tempnum += tempdec(0) + tempdec(1) + tempdec(2)
                    Case 4
                        tempnum += tempdec(0) + tempdec(1) + tempdec(2) + tempdec(3)
                End Select
                ' Column 24 holds "Click to Select" until a channel is picked. Overwriting it with
                ' "--------" is what stops the same channel being picked twice.
                If DsSetp1A.Tables("setp").Rows(tempnum + 216).Item(24) = "Click to Select" Then
                    ' CompSelected counts the channels still to pick. When it reaches zero, the
                    ' button caption changes to prompt the user to send the order. Both branches
                    ' save the marked row and refresh the grid.
                    CompSelected -= 1
                    If CompSelected = 0 Then
                        SimpleButton1.Text = "Update Order to TempScan"
                        DsSetp1A.Tables("setp").Rows(tempnum + 216).Item(24) = "--------"
                        DaSetp1A.Update(DsSetp1A, "setp")
                        GridView1.RefreshData()
                    Else
                        DsSetp1A.Tables("setp").Rows(tempnum + 216).Item(24) = "--------"
                        DaSetp1A.Update(DsSetp1A, "setp")
                        GridView1.RefreshData()
                    End If
                    ' The picked channel's column 26 value goes into the next free slot.
                    ' CompCondChanStart is advanced here and is not reset in this handler, so
                    ' picks are stored in click order. An index past the array's end throws and is
                    ' reported by the Catch.
                    CompCondChannelaArray(CompCondChanStart) = DsSetp1A.Tables("setp").Rows(tempnum + 216).Item(26)
                    CompCondChanStart += 1
                Else
                    ' Clicking a row that is already marked changes nothing. The user is only told
                    ' to pick another channel.
                    XtraMessageBox.Show("This compressor has been selected." + vbCrLf + "Select another channel that has ""Click to Select"" in the left column." + vbCrLf + "Once all channels have been selected Press the" + vbCrLf + """Update Order to TempScan"" Button", "Confirmation", MessageBoxButtons.OK)
                End If

            ElseIf SettingCondOrder Then
                ' Same mapping as the compressor branch, using SpinEditA0120 to A0124 and
                ' XtraTabControl6, with records starting at row 243.
                tempdec(0) = SpinEditA0120.Value
                tempdec(1) = SpinEditA0121.Value
                tempdec(2) = SpinEditA0122.Value
                tempdec(3) = SpinEditA0123.Value
                tempdec(4) = SpinEditA0124.Value
                Select Case XtraTabControl6.SelectedTabPageIndex
                    Case 1
                        tempnum += tempdec(0)
                    Case 2
                        tempnum += tempdec(0) + tempdec(1)
                    Case 3
                        tempnum += tempdec(0) + tempdec(1) + tempdec(2)
                    Case 4
                        tempnum += tempdec(0) + tempdec(1) + tempdec(2) + tempdec(3)
                End Select
                ' Example: on tab 1 with SpinEditA0120 = 5 and focused row 2, tempnum = 7, so the
                ' record used is row 250.
                If DsSetp1A.Tables("setp").Rows(tempnum + 243).Item(24) = "Click to Select" Then
                    CondSelected -= 1
                    If CondSelected = 0 Then
                        SimpleButton7.Text = "Update Order to TempScan"
                        DsSetp1A.Tables("setp").Rows(tempnum + 243).Item(24) = "--------"
                        DaSetp1A.Update(DsSetp1A, "setp")
                        GridView1.RefreshData()
                    Else
                        DsSetp1A.Tables("setp").Rows(tempnum + 243).Item(24) = "--------"
                        DaSetp1A.Update(DsSetp1A, "setp")
                        GridView1.RefreshData()
                    End If

                    ' Condenser picks share the array and counter with compressor picks.
                    CompCondChannelaArray(CompCondChanStart) = DsSetp1A.Tables("setp").Rows(tempnum + 243).Item(26)
                    CompCondChanStart += 1
                Else
                    XtraMessageBox.Show("This condenser has been selected." + vbCrLf + "Select another channel that has ""Click to Select"" in the left column." + vbCrLf + "Once all channels have been selected Press the" + vbCrLf + """Update Order to TempScan"" Button", "Confirmation", MessageBoxButtons.OK)
                End If

            End If

        Catch ex As Exception
            ' The caption names the click handler. A row index beyond the table or an array
            ' overflow ends up here.
            XtraMessageBox.Show("GridView1_Click" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the focused row in LastChanSelected only while ribbon page 2 is visible and one of
    ''' the two group controls is shown. Unlike the handlers around it, this one ignores the
    ''' order-setting flags.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If DoingLoad Then
            Exit Sub
        End If
        If FRMmdi.ribbonControl1.Pages(2).Visible = True Then
            If GroupControl1.Visible = True Or GroupControl7.Visible = True Then
                LastChanSelected = GridView1.FocusedRowHandle
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the settings of the channel in the newly focused row. It is skipped in either order
    ''' mode, so clicks made for ordering do not reload the channel.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As FocusedRowObjectChangedEventArgs) Handles GridView1.FocusedRowObjectChanged
        Dim chan As Integer
        Dim tstring As String

        Try


            If DoingLoad Then
                Exit Sub
            End If

            If SettingCompOrder Then
                Exit Sub
            End If
            If SettingCondOrder Then
                Exit Sub
            End If

            chan = GridView1.FocusedRowHandle


            ' In display modes 2 and 3 the channel number is read from "chanassoc1". Otherwise it
            ' is read from "tempscandis" with its first two characters dropped. Example: a display
            ' text of "CH5" gives "5", and SetpChanSelA becomes 4.
            If (DisplayingA = 2) Or (DisplayingA = 3) Then
                tstring = GridView1.GetRowCellDisplayText(chan, "chanassoc1")
                SetpChanSelTA.Text = tstring

                ' Turns the one-based number shown into the zero-based channel index that SetupA
                ' and the serial commands use. Text that is not a number throws and is reported by
                ' the Catch.
                SetpChanSelA = Convert.ToInt32(SetpChanSelTA.Text) - 1
                ' DoingChangeChannels is True only while SetupA runs, so code reached from SetupA
                ' can tell that a channel switch, not a user edit, is changing the controls.
                DoingChangeChannels = True
                SetupA()
                DoingChangeChannels = False
            Else
                tstring = GridView1.GetRowCellDisplayText(chan, "tempscandis")
                tstring = Mid(tstring, 3)
                SetpChanSelTA.Text = Trim(tstring)
                SetpChanSelA = Convert.ToInt32(SetpChanSelTA.Text) - 1
                DoingChangeChannels = True
                SetupA()
                DoingChangeChannels = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_FocusedRowChanged" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires after an edit is committed. It only acts on column 25, the "chandis" name, and sends
    ''' the name to TempScan once it is exactly six characters.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim a As Integer

        Try


            If SettingCompOrder Then
                Exit Sub
            End If
            If SettingCondOrder Then
                Exit Sub
            End If
            ' Grid1Row, Grid1Col and GridVal1 are form fields that CellValueChanging also
            ' overwrites. They always reflect the most recent edit.
            Grid1Row = e.RowHandle
            Grid1Col = e.Column.ColumnHandle
            GridVal1 = Convert.ToString(e.Value)


            ' A name longer than six characters is cut and written back with SetRowCellValue. That
            ' raises this event again with six characters, and the send happens on that second
            ' pass.
            If Grid1Col = 25 Then
                If GridVal1.Length > 6 Then
                    XtraMessageBox.Show("The maximum number of charactures" + vbCrLf + "that can be placed in each row is 6." + vbCrLf + "All charactures after 6 will be deleted", "Confirmation", MessageBoxButtons.OK)
                    GridVal1 = Mid(GridVal1, 1, 6)
                    GridView1.SetRowCellValue(Grid1Row, "chandis", GridVal1)
                    Exit Sub
                End If

                a = GridVal1.Length

                If a < 6 Then
                    a = 6 - a
                    ' The upper bound is evaluated once, before a is reused as the loop counter.
                    ' Example: "AB" has length 2, so four spaces are added, giving "AB    ". The
                    ' padded value is written back and handled on the next pass.
                    For a = 1 To a
                        GridVal1 += " "
                    Next
                    GridView1.SetRowCellValue(Grid1Row, "chandis", GridVal1)
                    Exit Sub
                End If

                ' Only a value of exactly six characters gets here. It makes the view's second
                ' column read-only.
                GridView1.Columns(1).OptionsColumn.ReadOnly = True

                ' The channel-allowed timer is started only when CheckAllowA is ticked.
                If CheckAllowA.Checked = True Then
                    TimerChanAllowed.Enabled = True

                End If


                ' The frame is zz + "P049," + channel + ",0,0," + name + ",6," + ee. Example:
                ' channel 4 and name "AB    " give "P049,4,0,0,AB    ,6," between zz and ee. The
                ' channel comes from SetpChanSelA, the channel loaded by the focus handler, not
                ' from the edited row.
                If TempScanConA Then

                    GridViewColourToDo = UpdateColourA
                    SerialPortTxA = zz + "P049," & SetpChanSelA & ",0,0," + GridVal1 + ",6," + ee
                    ' Keeps the full frame with a count of 3 in re_send_to_tempscan.
                    ' sent_to_tempscan holds the same fields without zz, ending in ",sret" instead
                    ' of ee.
                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3
                    sent_to_tempscan = "049," & SetpChanSelA & ",0,0," + GridVal1 + ",6,sret"
                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_CellValueChanged" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires while a cell is being edited, before CellValueChanged. Column 1 edits are saved and
    ''' sent at once. Column 25 edits are trimmed or padded and saved to both "setp" and "info".
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Dim tstring As String
        Dim a As Integer
        Try
            If SettingCompOrder Then
                Exit Sub
            End If
            If SettingCondOrder Then
                Exit Sub
            End If
            Grid1Row = e.RowHandle
            Grid1Col = e.Column.ColumnHandle
            GridVal1 = Convert.ToString(e.Value)

            If Grid1Col = 1 Then

                ' The view row handle is used directly as the DataTable row index, so grid rows
                ' must stay in table order. The adapter saves each change at once.
                DsSetp1A.Tables("setp").Rows(Grid1Row).Item(Grid1Col) = GridVal1
                DaSetp1A.Update(DsSetp1A, "setp")
                ' ChangingChanConName records which column was last changed: 1 here, 25 below.
                ChangingChanConName = 1
                If TempScanConA = True Then
                    GridViewColourToDo = UpdateColourA
                    GridView1.LayoutChanged()
                    ' The stored flag is sent as "1" or "0". Example: enabling channel 4 sends
                    ' "P0,4,0,0,1," between zz and ee, with the same three-try resend state as the
                    ' name command.
                    If DsSetp1A.Tables("setp").Rows(Grid1Row).Item(Grid1Col) = True Then
                        tstring = "1"
                    Else : tstring = "0"
                    End If

                    SerialPortTxA = zz + "P0," & SetpChanSelA & ",0,0," + tstring + "," + ee
                    re_send_to_tempscan = SerialPortTxA
                    re_send_count = 3
                    sent_to_tempscan = "0," & SetpChanSelA & ",0,0," + tstring + ",sret"
                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                End If

            End If

            ' Unlike CellValueChanged, this path does not return after trimming. It goes on to pad
            ' and save the result in the same pass.
            If Grid1Col = 25 Then
                If GridVal1.Length > 6 Then
                    XtraMessageBox.Show("The maximum number of charactures" + vbCrLf + "that can be placed in each row is 6." + vbCrLf + "All charactures after 6 will be deleted", "Confirmation", MessageBoxButtons.OK)
                    GridVal1 = Mid(GridVal1, 1, 6)
                    GridView1.SetRowCellValue(Grid1Row, "chandis", GridVal1)
                End If

                ' Example: "ABCDEFGH" is cut to "ABCDEF" and needs no padding, while "XY" becomes
                ' "XY" followed by four spaces.
                a = GridVal1.Length

                If a < 6 Then
                    a = 6 - a
                    For a = 1 To a
                        GridVal1 += " "
                    Next
                End If

                ' The name is stored in the "setp" row and in column 36 of the "info" row with the
                ' same index. Both adapters are updated so the two tables stay matched.
                DsSetp1A.Tables("setp").Rows(Grid1Row).Item(Grid1Col) = GridVal1
                DsInfoA.Tables("info").Rows(Grid1Row).Item(36) = GridVal1

                DaInfoA.Update(DsInfoA, "info")
                DaSetp1A.Update(DsSetp1A, "setp")
                ChangingChanConName = 25
                ' With TempScan connected, only the colour refresh is requested here. The serial
                ' command for a name is sent from CellValueChanged.
                If TempScanConA = True Then
                    GridViewColourToDo = UpdateColourA


                End If
            End If

        Catch ex As Exception
            XtraMessageBox.Show("GridView1_CellValueChanging" + vbCrLf + ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the controls and panel that match the control type selected in ComboBoxEditA0001. Each
    ''' index sets its own visibility for every label, spin edit and panel.
    ''' </summary>
    Sub SetupTypeofControl()
        Dim tchoice As Integer
        Try


            If DoingLoad Then
                Exit Sub
            End If
            ' An index of -1 (nothing selected) or above 7 matches no case, so visibility stays as
            ' it was.
            tchoice = ComboBoxEditA0001.SelectedIndex
            Select Case tchoice
                Case 0 'Control Type is Selected to be Comp/DXC - Pump Down (DXC Pump Dwon - First Level Add Compressor)
                    ComboBoxEditA0002.Show()
                    LabelControl7.Show()
                    LabelControl8.Hide()
                    LabelControl6.Show()
                    SpinEditA0005.Show()
                    LabelControl9.Hide()
                    LabelControl10.Hide()
                    SimpleButton13.Hide()
                    PopupContainerControl1.Hide()
                    LabelControl11.Hide() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Hide() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl13.Hide() '"Split Check Full Reload (% Full)
                    LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                    LabelControl16.Hide() '"Compressor Delay Seconds"
                    SpinEditA0006.Hide()
                    SpinEditA0007.Hide()
                    SpinEditA0008.Hide()
                    SpinEditA0009.Hide()
                    SpinEditA0010.Hide()
                    SpinEditA0011.Hide()
                    PanelControlA0001.Visible = True
                    PanelControlA0002.Visible = False
                    PanelControlA0003.Visible = False   ' First Level Add Compressor
                    PanelControlA0002.SendToBack()
                    PanelControlA0003.SendToBack()
                ' Indexes 1 to 3 hide every optional control and all three panels.
                Case 1, 2, 3 'Control Type is Selected to be Comp/DXC - Pump Down (DXC Pump Down - Second or Third Level Add Compressor)
                    ComboBoxEditA0002.Hide()
                    LabelControl7.Hide()
                    LabelControl8.Hide()
                    LabelControl6.Hide()
                    SpinEditA0005.Hide()
                    LabelControl7.Hide()
                    SpinEditA0006.Hide()
                    SpinEditA0007.Hide()
                    SpinEditA0008.Hide()
                    SpinEditA0009.Hide()
                    SpinEditA0010.Hide()
                    SpinEditA0011.Hide()
                    LabelControl9.Hide()
                    LabelControl10.Hide()
                    SimpleButton13.Hide()
                    PopupContainerControl1.Hide()
                    LabelControl11.Hide() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Hide() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl13.Hide() '"Split Check Full Reload (% Full)
                    LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                    LabelControl16.Hide() '"Compressor Delay Seconds"
                    PanelControlA0001.Visible = False

                    PanelControlA0002.Visible = False
                    PanelControlA0003.Visible = False   ' First Level Add Compressor

                ' Shows the pumping-out labels with SpinEditA0006 to A0008, and brings
                ' PanelControlA0001 to the front.
                Case 4 ' Single Compressor EWT DXC
                    ComboBoxEditA0002.Hide()
                    LabelControl7.Hide()
                    LabelControl8.Show()
                    LabelControl6.Hide()
                    SpinEditA0005.Hide()
                    LabelControl9.Show()
                    LabelControl10.Hide()
                    SimpleButton13.Hide()
                    PopupContainerControl1.Hide()
                    LabelControl11.Show() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Show() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl13.Hide() '"Split Check Full Reload (% Full)
                    LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                    LabelControl16.Hide() '"Compressor Delay Seconds"
                    SpinEditA0006.Show()
                    SpinEditA0007.Show()
                    SpinEditA0008.Show()
                    SpinEditA0009.Hide()
                    SpinEditA0010.Hide()
                    SpinEditA0011.Hide()
                    PanelControlA0001.Visible = True
                    PanelControlA0001.BringToFront()
                    PanelControlA0002.Visible = False
                    PanelControlA0003.Visible = False
                    PanelControlA0002.SendToBack()
                    PanelControlA0003.SendToBack()

                ' Shows the split and air-on controls first, then hides them again when
                ' SpinEditA0006 is 0 to 3, setting LabelControl10 to the matching percent-full
                ' text. At 4 or more they stay shown, labelled as split check delay. A negative
                ' value matches no case, so the controls stay shown and the label text is left
                ' unchanged.
                Case 5
                    ComboBoxEditA0002.Show()
                    LabelControl7.Show()
                    LabelControl8.Hide()
                    LabelControl6.Show()
                    SpinEditA0005.Show()
                    LabelControl9.Hide()
                    LabelControl10.Show()
                    SpinEditA0009.Show()
                    SpinEditA0010.Show()
                    LabelControl13.Show()
                    LabelControl14.Show()
                    Select Case SpinEditA0006.EditValue
                        Case 0
                            LabelControl10.Text = "25% Full ON/OFF Control"
                            SpinEditA0009.Hide()
                            SpinEditA0010.Hide()
                            LabelControl13.Hide() '"Split Check Full Reload (% Full)
                            LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                        Case 1

                            LabelControl10.Text = "50% Full ON/OFF Control"
                            SpinEditA0009.Hide()
                            SpinEditA0010.Hide()
                            LabelControl13.Hide() '"Split Check Full Reload (% Full)
                            LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                        Case 2
                            LabelControl10.Text = "75% Full ON/OFF Control"
                            SpinEditA0009.Hide()
                            SpinEditA0010.Hide()
                            LabelControl13.Hide() '"Split Check Full Reload (% Full)
                            LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                        Case 3
                            LabelControl10.Text = "100% Full ON/OFF Control"
                            SpinEditA0009.Hide()
                            SpinEditA0010.Hide()
                            LabelControl13.Hide() '"Split Check Full Reload (% Full)
                            LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                        Case Is >= 4
                            LabelControl10.Text = "Split Check Delay Seconds"
                    End Select

                    ' Type 5 also shows SimpleButton13, the compressor delay spin edit and
                    ' PanelControlA0002.
                    SimpleButton13.Show()
                    PopupContainerControl1.Hide()
                    LabelControl11.Hide() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Hide() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl16.Show() '"Compressor Delay Seconds"
                    SpinEditA0006.Show()
                    SpinEditA0007.Hide()
                    SpinEditA0008.Show()
                    SpinEditA0011.Show()
                    PanelControlA0001.Visible = False
                    PanelControlA0002.Visible = True
                    PanelControlA0002.BringToFront()
                    PanelControlA0003.Visible = False
                    PanelControlA0001.SendToBack()
                    PanelControlA0003.SendToBack()

                ' Like type 5, but without the split check controls. LabelControl10 has a fixed
                ' air-on caption and only the air-on reload spin edit is shown.
                Case 6

                    ComboBoxEditA0002.Show()
                    LabelControl7.Show()
                    LabelControl8.Hide()
                    LabelControl6.Show()
                    SpinEditA0005.Show()
                    LabelControl9.Hide()
                    LabelControl10.Show()
                    LabelControl10.Text = "Air ON Check Delay Seconds"
                    SimpleButton13.Hide()
                    PopupContainerControl1.Hide()
                    LabelControl11.Hide() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Hide() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl13.Hide() '"Split Check Full Reload (% Full)
                    LabelControl14.Show() '"Air ON Check Full Reload (% Full)"
                    LabelControl16.Show() '"Compressor Delay Seconds"
                    SpinEditA0006.Show()
                    SpinEditA0007.Hide()
                    SpinEditA0008.Show()
                    SpinEditA0009.Hide()
                    SpinEditA0010.Show()
                    SpinEditA0011.Show()
                    PanelControlA0001.Visible = False
                    PanelControlA0002.Visible = True
                    PanelControlA0002.BringToFront()
                    PanelControlA0003.Visible = False
                    PanelControlA0001.SendToBack()
                    PanelControlA0003.SendToBack()


                ' Hides every optional control and shows only PanelControlA0003 in front.
                Case 7
                    ComboBoxEditA0002.Show()
                    LabelControl7.Show()
                    LabelControl8.Hide()
                    LabelControl6.Show()
                    SpinEditA0005.Show()
                    LabelControl9.Hide()
                    LabelControl10.Hide()
                    SimpleButton13.Hide()
                    PopupContainerControl1.Hide()
                    LabelControl11.Hide() '"Pumping Out Check Delay Time (min)"
                    LabelControl12.Hide() '"Pumping Out Check Min Pressure (psi)"
                    LabelControl13.Hide() '"Split Check Full Reload (% Full)
                    LabelControl14.Hide() '"Air ON Check Full Reload (% Full)"
                    LabelControl16.Hide() '"Compressor Delay Seconds"
                    SpinEditA0006.Hide()
                    SpinEditA0007.Hide()
                    SpinEditA0008.Hide()
                    SpinEditA0009.Hide()
                    SpinEditA0010.Hide()
                    SpinEditA0011.Hide()
                    PanelControlA0001.Visible = False
                    PanelControlA0002.Visible = False
                    PanelControlA0003.Visible = True
                    PanelControlA0003.BringToFront()
                    PanelControlA0001.SendToBack()
                    PanelControlA0002.SendToBack()

            End Select

        Catch ex As Exception
            ' The caption names this method, so errors from the selection logic can be told apart
            ' from the grid handlers' errors.
            XtraMessageBox.Show("SetupTypeofControl" + vbCrLf + ex.Message)
        End Try
    End Sub

End Class
