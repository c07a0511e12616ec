' Lets the user tick channel rows 0 to 215 for the history display and pick one ticked channel as
' the cursor channel, saving each change to the info table through DaInfoA as it happens. Load
' copies channel names in from the setp dataset and leaves only the Select, Channel No. and
' Channel Name columns visible. Single ticks go through CellValueChanging, which keeps the running
' count in TextNumberSelectedA and refuses a 51st tick, while the two bulk buttons rewrite the
' whole Select column. The SelectingPointer flag switches the grid between ticking and cursor
' picking, which RowCellClick handles. CloseSelect numbers the ticked channels, stores the totals,
' uses CheckDisplays to settle the history button and graph type, and then hands over to the
' history form.
Imports DevExpress.XtraEditors

Public Class FRMselectChannelsA
    ''' <summary>
    ''' Row, column and value of the last edited or clicked cell. CellValueChanged and RowCellClick
    ''' reuse Grid1Row after CellValueChanging or the click has set it.
    ''' </summary>
    Private Grid1Row As Integer
    Private Grid1Col As Integer
    Private GridVal1 As String
    ''' <summary>
    ''' Form-level loop counter shared by every loop here. Each method sets it before its loop, so
    ''' calls that run one after another, such as CloseSelect then CheckDisplays, do not clash.
    ''' </summary>
    Dim i As Integer = 0

    Dim SelectingPointer As Boolean = False ' used as a flag to indicate that we are selecting the channel for a cursor.
    Dim NoChange As Boolean = False ' used to stop the change in value of the select control. Called by row clicked event

    ''' <summary>
    ''' Column 28 of info is the Select tick, 35 the channel number and 36 the channel name. Rows 0
    ''' to 215 are the channels, and later rows such as 216, 220 and 221 hold settings.
    ''' </summary>
    Private Sub FRMselectChannelsA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Copy Dataset selection results to infor dataset
            i = 0
            ' Runs for i = 0 through 215, which is 216 rows, copying setp column 25 into the name
            ' column so that the names shown match the setp data.
            Do Until i > 215
                DsInfoA.Tables("info").Rows(i).Item(36) = DsSetp4A.Tables("setp").Rows(i).Item(25)
                i += 1
            Loop
            ' Saved before binding so the grid and the stored table start out matching.
            DaInfoA.Update(DsInfoA, "info")
            GridSelectChannelsA.DataSource = DsInfoA.Tables(0)
            GridView1.Columns(28).Caption = "Select"
            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name."
            ' hide all but the selectable channels.
            i = 0
            ' Columns 0 to 66 are walked and only 28, 35 and 36 are skipped, so just Select,
            ' Channel No. and Channel Name stay visible.
            Do Until i > 66
                Select Case i
                    Case 0 To 27, 29 To 34, 37 To 66
                        GridView1.Columns.Item(i).Visible = False
                End Select
                i += 1
            Loop

            ' Shows only rows whose ID lies from 1 to 216, which keeps the settings rows out of
            ' the grid.
            GridView1.ActiveFilterString = "[ID] > 0 And [ID] < 217"

            GridView1.RefreshData()
            GridView1.FocusedRowHandle = 0
            ' Only the Select column can be edited. Number and name are display only.
            GridView1.Columns(28).OptionsColumn.ReadOnly = False
            GridView1.Columns(35).OptionsColumn.ReadOnly = True
            GridView1.Columns(36).OptionsColumn.ReadOnly = True

            PanelControl1.Visible = False
            ProgressBarControl1.Visible = False

            GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Default

            ' Row 221 column 34 holds the stored count of ticked channels, which CloseSelect and
            ' DeSelectAll write.
            TextNumberSelectedA.Text = Convert.ToString(DsInfoA.Tables("info").Rows(221).Item(34))

        Catch ex As Exception
            XtraMessageBox.Show("FRMselectChannelsA_Load" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after a cell value is committed. It only acts when CellValueChanging has refused a tick
    ''' and set NoChange.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            If NoChange Then
                ' The flag is cleared before SetRowCellValue, so the event raised again by that
                ' call falls through without repeating the reset.
                NoChange = False
                GridView1.SetRowCellValue(Grid1Row, "HistoryChannelsDisplayed", False)
            End If
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_CellValueChanged" & vbCrLf & ex.Message)
        End Try

    End Sub
#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Runs while a Select tick is being changed. The dataset is written and saved at once, and the
    ''' running count in the text box is kept in step. Example: with 49 shown, a tick makes 50; with
    ''' 50 shown, a further tick is refused and the count stays 50.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
#Enable Warning IDE1006 ' Naming Styles
        Try
            Dim SelectNumber As Integer = 0
            Dim NumberSelected As Integer = 0

            ' In cursor-picking mode the Select column is read-only, and clicks are handled by
            ' RowCellClick.
            If SelectingPointer Then Exit Sub ' do nothing if we are selecting a pointer channel
            Grid1Row = e.RowHandle
            Grid1Col = e.Column.ColumnHandle
            GridVal1 = Convert.ToString(e.Value)
            ' The grid row handle is used directly as the row index in the info table.
            DsInfoA.Tables("info").Rows(Grid1Row).Item(Grid1Col) = GridVal1 ' set the new value.
            DaInfoA.Update(DsInfoA, "info") ' save the new value to the data file.
            ' The count is read back from the text box rather than recounted, so it relies on
            ' every other path keeping that box current.
            NumberSelected = Convert.ToInt16(TextNumberSelectedA.Text)
            If e.Value = False Then ' deselect
                NumberSelected -= 1
            Else                       ' select
                ' The new value has already been written and saved above, so a rejected tick is
                ' set back to False and saved here, and NoChange and Timer1 make CellValueChanged
                ' set the grid cell back to False.
                If NumberSelected >= 50 Then ' too many selected
                    DsInfoA.Tables("info").Rows(Grid1Row).Item(Grid1Col) = False
                    DaInfoA.Update(DsInfoA, "info")
                    XtraMessageBox.Show("You cannot select more than 50 channels." & vbCrLf & "This channel will be set to """ & "Not Selected" & """." & vbCrLf & "Deselect other channels, then select this channel if required.", "To Many Channels Selected", MessageBoxButtons.OK)
                    NoChange = True
                    Timer1.Enabled = True
                    Exit Sub
                End If
                NumberSelected += 1
            End If
            TextNumberSelectedA.Text = Convert.ToString(NumberSelected)
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_CellValueChanging" & vbCrLf & ex.Message)
        End Try

    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Clears the Select tick on all 216 channel rows. It saves every ten rows and again at the
    ''' end, while the progress bar tracks the row index.
    ''' </summary>
    Private Sub DeSelectAll_Click(sender As Object, e As EventArgs) Handles DeSelectAll.Click
#Enable Warning IDE1006 ' Naming Styles
        Try
            If SelectingPointer Then Exit Sub ' do nothing if we are selecting a pointer channel
            ProgressBarControl1.Visible = True

            i = 0
            Do Until i > 215
                DsInfoA.Tables("info").Rows(i).Item(28) = False
                Select Case i

                    Case 10, 20, 30, 40, 50, 60, 70, 80, 90, 100, 110, 120, 130, 140, 150, 160, 170, 180, 190, 200, 210, 215
                        DaInfoA.Update(DsInfoA, "info")
                End Select ' End bar indicator
                ProgressBarControl1.EditValue = i
                ProgressBarControl1.Refresh()
                i += 1
            Loop
            DaInfoA.Update(DsInfoA, "info")
            ProgressBarControl1.Visible = False
            'Setting the number of channles selected to none and setting the range of the graphing sample nubers.
            DsInfoA.Tables("info").Rows(220).Item(34) = 2
            DsInfoA.Tables("info").Rows(221).Item(34) = 0
            DaInfoA.Update(DsInfoA, "info")
            TextNumberSelectedA.Text = "0"

        Catch ex As Exception
            XtraMessageBox.Show("DeSelDeSelectAll_ClickectAll" & vbCrLf & ex.Message)
        End Try

    End Sub
#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Ticks exactly the rows whose setp column 1 is True and unticks all others. This does not
    ''' pass through the 50 check in CellValueChanging, and the shown count comes from
    ''' ConnectedCount.
    ''' </summary>
    Private Sub SelectAllConnected_Click(sender As Object, e As EventArgs) Handles SelectAllConnected.Click
#Enable Warning IDE1006 ' Naming Styles
        Try
            If SelectingPointer Then Exit Sub ' do nothing if we are selecting a pointer channel
            ProgressBarControl1.Visible = True
            Dim ConnectedCount As Integer = 0

            i = 0
            Do Until i > 215
                ' Column 1 of setp marks a connected channel. Rows 220 and 221 are not updated
                ' here; CloseSelect recomputes them.
                If DsSetp4A.Tables("setp").Rows(i).Item(1) = True Then

                    DsInfoA.Tables("info").Rows(i).Item(28) = True
                    ConnectedCount += 1
                Else
                    DsInfoA.Tables("info").Rows(i).Item(28) = False
                End If
                Select Case i

                    Case 10, 20, 30, 40, 50, 60, 70, 80, 90, 100, 110, 120, 130, 140, 150, 160, 170, 180, 190, 200, 210, 215
                        DaInfoA.Update(DsInfoA, "info")
                End Select ' End bar indicator
                ProgressBarControl1.EditValue = i
                ProgressBarControl1.Refresh()
                i += 1
            Loop
            DaInfoA.Update(DsInfoA, "info")
            ProgressBarControl1.Visible = False
            ' Only the text box is updated here. Rows 220 and 221 wait for CloseSelect.
            TextNumberSelectedA.Text = Convert.ToString(ConnectedCount)

        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton3_Click" & vbCrLf & ex.Message)
        End Try

    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Enters cursor-picking mode. The flag makes the tick handlers return early, and the read-only
    ''' Select column with MouseUp editing keeps clicks from changing ticks, so RowCellClick can
    ''' treat a click as choosing the cursor channel.
    ''' </summary>
    Private Sub SelectPointer_Click(sender As Object, e As EventArgs) Handles SelectPointer.Click
#Enable Warning IDE1006 ' Naming Styles

        Try
            ' Selecting the cursor channel
            PanelControl1.Visible = True
            SelectingPointer = True
            GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
            GridView1.Columns(28).OptionsColumn.ReadOnly = True

        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton4_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Finishes the selection. It numbers the ticked channels, saves the totals, works out which
    ''' channel groups are present, chooses the history button and graph type, and then opens the
    ''' history view or closes with nothing to show.
    ''' </summary>
    Private Sub CloseSelect_Click(sender As Object, e As EventArgs) Handles CloseSelect.Click
#Enable Warning IDE1006 ' Naming Styles
        Dim SelectNum As Integer = 1
        Dim Found As Boolean = False
        Try
            ' Setting the numbers next to the channels since they can be selected from any of the three grids.
            i = 0
            ' Ticked rows get numbers 1, 2, 3 and so on in row order, and unticked rows get 0.
            ' Example: rows 3, 7 and 210 ticked become 1, 2 and 3, leaving SelectNum at 4.
            Do Until i > 215
                If DsInfoA.Tables("info").Rows(i).Item(28) = True Then
                    DsInfoA.Tables("info").Rows(i).Item(34) = SelectNum
                    SelectNum += 1
                Else
                    DsInfoA.Tables("info").Rows(i).Item(34) = 0
                End If
                i += 1
            Loop

            ' Continuing the example, SelectNum 4 stores 6 in row 220 and 3 in row 221, and 3 is
            ' shown as the count.
            DsInfoA.Tables("info").Rows(220).Item(34) = SelectNum + 2
            DsInfoA.Tables("info").Rows(221).Item(34) = SelectNum - 1
            DaInfoA.Update(DsInfoA, "info")
            TextNumberSelectedA.Text = Convert.ToString(SelectNum - 1)
            ' CheckDisplays must run after the ticks are final, because the OnlyDisplay flags
            ' below are read from it.
            CheckDisplays()
            Found = False

            ' OnlyDisplay(3) stays True only when no channel row at all is ticked.
            If OnlyDisplay(3) Then
                XtraMessageBox.Show("There were no Level or Pressure or Temperature Channels selected for display." & vbCrLf & "Use the ""Select Channels"" above to select the" & vbCrLf & "channels required to be displayed in the chart and on the grid.", "None Selected", MessageBoxButtons.OK)
                FRMHistory.GridView1.Columns.Clear()
                FRMHistory.GridHistoryA.DataSource = Nothing
                FRMHistory.GridHistoryA.DataSource = DBNull.Value
                FRMmdi.BarButtonItemA087.Checked = False
                FRMmdi.BarButtonItemA086.Checked = False
                FRMmdi.BarButtonItemA085.Checked = False

                Me.Close()
                Exit Sub
            End If

Label000:
            ' Buttons are checked in priority order A087, A086, A085. When a checked button's
            ' group has no ticked channels, it is unchecked, disabled and the next one is checked,
            ' so the next If takes over. If more than one button is checked, the last one that
            ' matches sets HistoryGraphTypeRA.
            If FRMmdi.BarButtonItemA087.Checked Then
                If OnlyDisplay(2) Then
                    HistoryGraphTypeRA = 2
                    Found = True
                    If OnlyDisplay(1) Then
                        FRMmdi.BarButtonItemA086.Enabled = True
                    Else
                        FRMmdi.BarButtonItemA086.Enabled = False
                    End If
                    If OnlyDisplay(0) Then
                        FRMmdi.BarButtonItemA085.Enabled = True
                    Else
                        FRMmdi.BarButtonItemA085.Enabled = False
                    End If

                Else
                    FRMmdi.BarButtonItemA087.Checked = False
                    FRMmdi.BarButtonItemA087.Enabled = False
                    FRMmdi.BarButtonItemA086.Checked = True
                End If

            End If
            If FRMmdi.BarButtonItemA086.Checked Then
                If OnlyDisplay(1) Then
                    HistoryGraphTypeRA = 1
                    Found = True
                Else
                    FRMmdi.BarButtonItemA086.Checked = False
                    FRMmdi.BarButtonItemA086.Enabled = False
                    FRMmdi.BarButtonItemA085.Checked = True
                End If
            End If

            If FRMmdi.BarButtonItemA085.Checked Then
                If OnlyDisplay(0) Then
                    HistoryGraphTypeRA = 0
                    Found = True
                Else
                    FRMmdi.BarButtonItemA085.Checked = False
                    FRMmdi.BarButtonItemA085.Enabled = False
                End If
            End If
            ' Reached when no checked button had channels. The highest group that has channels
            ' gets its button checked and the block runs again. Because OnlyDisplay(3) is False
            ' here, at least one group is present, so the second pass sets Found and the jump is
            ' not repeated.
            If Not Found Then ' Close if you find any of the three selected options other go for serctching your head.
                Found = True
                If OnlyDisplay(2) Then
                    FRMmdi.BarButtonItemA087.Checked = True
                    GoTo Label000
                End If
                If OnlyDisplay(1) Then
                    FRMmdi.BarButtonItemA086.Checked = True
                    GoTo Label000
                End If
                If OnlyDisplay(0) Then
                    FRMmdi.BarButtonItemA085.Checked = True
                    GoTo Label000
                End If
            End If
            ' Runs only after the counts are saved and the graph type is chosen.
            LoadHistoryFields()
            FRMHistory.OpenSaved()
            FRMHistory.ChartSetup()

            Me.Close()

        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton5_Click" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Picks the cursor channel while in cursor-picking mode. The clicked row must be ticked and
    ''' must be among rows 0 to 199, which the message calls channels 1 to 200.
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        ' Selecting the cursor channel
        Try
            If SelectingPointer = False Then Exit Sub ' do nothing if we are not selecting a pointer channel

            Grid1Row = e.RowHandle
            If DsInfoA.Tables("info").Rows(Grid1Row).Item(28) = False Then
                XtraMessageBox.Show("You must select a channel that is selected in the left box." & vbCrLf & "There must be a tick in the channel that you select." & vbCrLf & "If there are no channels selected Click Close and start again.", "Wrong Channel Selected", MessageBoxButtons.OK)
                Exit Sub
            End If
            If Grid1Row > 199 Then ' temperatures only
                XtraMessageBox.Show("You must select a channel that is a temperature channel." & vbCrLf & "Only channel numbers from 1 to 200 are allowed.", "Wrong Channel Selected", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' The chosen row index is stored as text in row 216 column 35 and saved, and then the
            ' normal ticking mode is restored.
            DsInfoA.Tables("info").Rows(216).Item(35) = Convert.ToString(Grid1Row)
            DaInfoA.Update(DsInfoA, "info")
            SelectingPointer = False
            PanelControl1.Visible = False
            GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Default
            ' Reset puts every behaviour option of the view back to its default, not just
            ' EditorShowMode.
            GridView1.OptionsBehavior.Reset()
            GridView1.Columns(28).OptionsColumn.ReadOnly = False
        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton4_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Started by a refused tick. It runs once, moving focus to a neighbouring row so the edit on
    ''' the refused row ends. From row 0 it moves to row 1, since there is no row above.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
#Enable Warning IDE1006 ' Naming Styles
        Timer1.Enabled = False
        If GridView1.FocusedRowHandle > 0 Then
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle - 1
        Else
            GridView1.FocusedRowHandle = 1
        End If

    End Sub

    ''' <summary>
    ''' Sets the OnlyDisplay flags from the Select column and enables the matching history buttons.
    ''' Index 0 means row 215 is ticked, index 1 means any of rows 200 to 214, index 2 means any of
    ''' rows 0 to 199, and index 3 means none.
    ''' </summary>
    Sub CheckDisplays() 'Check how many type of channels have been selected
        Try
            OnlyDisplay(0) = False
            OnlyDisplay(1) = False
            OnlyDisplay(2) = False
            OnlyDisplay(3) = True
            FRMmdi.BarButtonItemA085.Enabled = False
            FRMmdi.BarButtonItemA086.Enabled = False
            FRMmdi.BarButtonItemA087.Enabled = False

            If DsInfoA.Tables("info").Rows(215).Item(28) = True Then
                OnlyDisplay(3) = False
                OnlyDisplay(0) = True
                FRMmdi.BarButtonItemA085.Enabled = True
            End If

            ' Exit Do stops at the first ticked row, because one is enough to mark the group as
            ' present.
            i = 200
            Do Until i > 214
                If DsInfoA.Tables("info").Rows(i).Item(28) = True Then
                    OnlyDisplay(3) = False
                    OnlyDisplay(1) = True
                    FRMmdi.BarButtonItemA086.Enabled = True
                    Exit Do
                End If
                i += 1
            Loop
            i = 0
            Do Until i > 199
                If DsInfoA.Tables("info").Rows(i).Item(28) = True Then
                    OnlyDisplay(3) = False
                    OnlyDisplay(2) = True
                    FRMmdi.BarButtonItemA087.Enabled = True
                    Exit Do
                End If
                i += 1
            Loop
        Catch ex As Exception
            XtraMessageBox.Show("CheckDisplays" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
