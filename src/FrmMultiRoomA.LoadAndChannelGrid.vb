' Sets up the room form and its channel-picking grid. On load, the form resets the multi-select
' flag, runs setup routines, binds the grid and counts ticked channels. The grid shows DsInfoA's
' first table with only the Selected flag, channel number and channel name visible. A cell edit is
' written straight into the "info" table and saved through DaInfoA, then the ticked count is
' rebuilt and the rooms are redisplayed, with ticks capped at 20. While SettingupMulti is nonzero,
' edits go to MultiSelecting instead.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors

Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FrmMultiRoomA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Zero makes grid edits take the single-cell save path in GridView1_CellValueChanging
        ' rather than MultiSelecting.
        SettingupMulti = 0
        SetupOlddb()
        Set_Array()
        SetupChanGridRA()
        Display_Rooms()
        ChannelsDisplayed = 0
        ' Reads rows 0 to 199 by index, so the info table must hold at least 200 rows; column 11
        ' is the flag counted toward the 20-channel cap.
        For i = 0 To 199
            If DsInfoA.Tables("info").Rows(i).Item(11) = True Then
                ChannelsDisplayed = ChannelsDisplayed + 1
            End If
        Next
    End Sub


    Public Sub SetupChanGridRA()
        Try
            GridSelectRA.DataSource = DBNull.Value
            GridSelectRA.DataSource = DsInfoA.Tables(0)
            GridView1.Columns(11).Caption = "Selected"
            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name"

            GridView1.Columns(35).OptionsColumn.ReadOnly = True
            GridView1.Columns(36).OptionsColumn.ReadOnly = True
            GridView1.OptionsView.NewItemRowPosition =
                  DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None

            GridView1.HideFindPanel()
            GridSelectRA.UseEmbeddedNavigator = False
            GridView1.OptionsFind.AlwaysVisible = False

            ' The three loops hide columns 0–10, 12–34 and 37–66, leaving only 11, 35 and 36
            ' visible; the table needs at least 67 columns.
            For i = 0 To 10
                GridView1.Columns(i).Visible = False
            Next
            For i = 12 To 34
                GridView1.Columns(i).Visible = False
            Next
            For i = 37 To 66
                GridView1.Columns(i).Visible = False
            Next

            GridView1.Columns(11).Width = 50
            GridView1.Columns(35).Width = 80
            GridView1.Columns(36).Width = 80

            GridView1.FocusedRowHandle = 0
            GridView1.MakeRowVisible(4)
            ' This filters only the view: rows with ID 101 or more stay in the table and still
            ' count in ChannelsDisplayed, which reads the table directly.
            GridView1.ActiveFilterString = "[ID] < 101"

        Catch ex As Exception
            XtraMessageBox.Show("SetupChanGridRA" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Try
            ' Edits made while either order flag is set are ignored entirely.
            If SettingCompOrder = True Then
                Exit Sub
            End If
            If SettingCondOrder = True Then
                Exit Sub
            End If
            ' The count is taken before the new value is applied, so with 20 already ticked,
            ' ticking another one trips the cap below.
            ChannelsDisplayed = 0
            For i = 0 To 199
                If DsInfoA.Tables("info").Rows(i).Item(11) = True Then
                    ChannelsDisplayed = ChannelsDisplayed + 1
                End If
            Next
            If SettingupMulti = 0 Then
                ' Converts the view's row handle to the table row index, since filtering or
                ' sorting can make the two differ.
                Grid1Row = GridView1.GetDataSourceRowIndex(e.RowHandle)
                Grid1Col = e.Column.ColumnHandle
                GridVal1 = Convert.ToBoolean(e.Value)
                If Grid1Col = 11 Then
                    If GridVal1 = True Then
                        If ChannelsDisplayed >= 20 Then
                            GridView1.HideEditor()
                            XtraMessageBox.Show("There is already 20 channels displayed." & vbCrLf & "Delete at least 1 channel and then select another channel.", "Channels Displayed Full", MessageBoxButtons.OK)
                            ' Hiding the editor and storing False drops the pending tick, so the
                            ' count stays at 20.
                            DsInfoA.Tables("info").Rows(Grid1Row)(Grid1Col) = False
                            DaInfoA.Update(DsInfoA, "info")
                            GridView1.LayoutChanged()
                        Else
                            DsInfoA.Tables("info").Rows(Grid1Row)(Grid1Col) = GridVal1
                            DaInfoA.Update(DsInfoA, "info")
                            GridView1.LayoutChanged()
                        End If
                    Else
                        DsInfoA.Tables("info").Rows(Grid1Row)(Grid1Col) = GridVal1
                        DaInfoA.Update(DsInfoA, "info")
                        GridView1.LayoutChanged()
                    End If
                Else

                    DsInfoA.Tables("info").Rows(Grid1Row)(Grid1Col) = GridVal1
                    DaInfoA.Update(DsInfoA, "info")
                    GridView1.LayoutChanged()
                End If
                ' Recounting after the save keeps ChannelsDisplayed in step with the saved table
                ' before the rooms are redrawn.
                ChannelsDisplayed = 0
                For i = 0 To 199
                    If DsInfoA.Tables("info").Rows(i).Item(11) = True Then
                        ChannelsDisplayed = ChannelsDisplayed + 1
                    End If
                Next
                SetupOlddb()
                Display_Rooms()
            Else
                ' Multi-select mode receives the view row handle rather than the table index.
                MultiSelecting(e.RowHandle)
            End If

        Catch ex As Exception
            ' Any failure, including a failed Update, is reported with the handler name rather
            ' than rethrown.
            XtraMessageBox.Show("GridView1_CellValueChanging" & vbCrLf & ex.Message)
        End Try
    End Sub


End Class
