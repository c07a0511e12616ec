' Shows up to 20 room boxes, each with up to ten channel labels, and fills those labels with
' temperatures read from a fixed-width incoming text frame. The rooms flagged in column 11 of info
' rows 0 to 99 are first packed, in order, into info rows 300 onward. Setup mode is driven by
' SettingupMulti: 0 is idle, 1 is choosing the group row and 2 is choosing channels. While setup
' runs, picked channel numbers are held in MultiChannels and MultiChannelsCount until FinishSetup
' saves them to columns 12 to 21 or CancelSelection drops them. Both end paths call SetupOlddb
' before Display_Rooms, because Display_Rooms and Status_Do read only the packed rows. Status_Do
' restarts the Status_Stopped timer on each call, and that timer's tick marks the status Stopped
' when calls cease.
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel

Imports System.Windows.Forms
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Printing.Preview


Imports System.Data.OleDb

Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Collections.Generic
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu


Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Packed row 300+x owns label slots x*10 to x*10+9 in ChanNam and ChanTxt, the same blocks
    ''' Status_Do fills with readings. Column 10 holds a room number, where 0 means unused, and
    ''' columns 12 to 21 hold 1-based channel numbers. r picks the setp name column, 25 or 24 by
    ''' MultiRAChannelHeading, matching p in BankNameNumber.
    ''' </summary>
    Public Sub Display_Rooms()
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim q As Integer
        Dim r As Integer
        Try

            ' this sub called when Startup After readtempScan, after settings change 
            ' remove rooms that are blank and do not show on this RoomA form 
            ' if room hase 3 channels only show 3 channels etc

            ' Check All  RooNumbers 
            If MultiRAChannelHeading = 0 Then r = 25 Else r = 24
            l = 0 ' starting Label index
            q = 0 ' setpoint row index

            ' show only 10 channels

            For j = 300 To 319
                ' Rows with a zero room number are skipped whole, so their ten labels keep their
                ' earlier text and visibility. l still advances below, so later rows keep their
                ' own blocks.
                If DsInfoA.Tables("info").Rows(j).Item(10) <> 0 Then

                    For k = 0 To 9
                        If DsInfoA.Tables("info").Rows(j).Item(k + 12) <> 0 Then

                            ' A stored channel of 12 gives q = 11, so its name comes from setp row
                            ' 11. A value past the setp row count throws, and the Catch ends the
                            ' whole pass.
                            q = Convert.ToInt16(DsInfoA.Tables("info").Rows(j).Item(k + 12)) - 1

                            ChanNam(k + l).Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(q).Item(r))
                            ChanNam(k + l).Visible = True
                            ChanTxt(k + l).Visible = True
                        Else
                            ' A zero channel slot hides both name and reading, so Status_Do never
                            ' writes a visible value there.
                            ChanNam(k + l).Visible = False
                            ChanTxt(k + l).Visible = False
                        End If

                    Next k
                End If
                l = l + 10
            Next j

            ' showing byte number bank name table
            BankNameNumber()

        Catch ex As Exception
            XtraMessageBox.Show("Display_Rooms" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Labels the TbRnoRA boxes in the order rows are flagged in column 11 of info rows 0 to 99.
    ''' SetupOlddb packs rows in that same order, so box j matches packed row 300+j. Each text is
    ''' the room's setp name, nine spaces, then a bank label. The label comes from five cumulative
    ''' bank sizes in DsSetp2A row 0, columns 4 to 8.
    ''' </summary>
    Public Sub BankNameNumber()

        Try
            Dim j As Integer
            Dim c As String
            Dim p As Integer
            Dim n As Integer
            Dim Bank1 As Integer = 100
            Dim Bank2 As Integer = 0
            Dim Bank3 As Integer = 0
            Dim Bank4 As Integer = 0
            Dim Bank5 As Integer = 0

            ' first set all banks = false then show only the Banks entered in Settings 2
            Bank1 = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0).Item(4))
            Bank2 = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0).Item(5))
            Bank3 = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0).Item(6))
            Bank4 = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0).Item(7))
            Bank5 = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0).Item(8))

            ' hide all rooms
            For i = 0 To 19
                ' Boxes 0 to 19 are all hidden first, so rooms no longer flagged disappear and
                ' only flagged ones are shown again below.
                TbRnoRA(i).Visible = False
            Next

            If MultiRAChannelHeading = 0 Then
                p = 25
            Else
                p = 24
            End If

            j = 0 '' Room box index
            i = 0 '' Room array index

            n = i + 1

            For i = 0 To 99
                ' Rows not flagged get no box and advance neither n nor j, while i walks all 100
                ' rows.
                If DsInfoA.Tables("info").Rows(i).Item(11) = True Then

                    TbRnoRA(j).Visible = True
                    ' A bank size of 0 adds nothing to the running total, so that bank never
                    ' matches. With sizes 20, 0, 5, 0, 0, position 21 goes straight to Bank 3 and
                    ' position 26 to No Bank.
                    c = Convert.ToString(DsSetp1A.Tables("setp").Rows(i).Item(p)) & "         "

                    ' n counts displayed rooms from 1; it is not the room number. Bank sizes are
                    ' cumulative: with Bank1 = 20 and Bank2 = 10, rooms 1 to 20 are Bank 1 and 21
                    ' to 30 are Bank 2. Rooms past the sum of all five sizes show No Bank.
                    If n <= Bank1 Then
                        c = c & "Bank 1"
                    ElseIf n <= Bank1 + Bank2 Then
                        c = c & "Bank 2"
                    ElseIf n <= Bank1 + Bank2 + Bank3 Then
                        c = c & "Bank 3"
                    ElseIf n <= Bank1 + Bank2 + Bank3 + Bank4 Then
                        c = c & "Bank 4"
                    ElseIf n <= Bank1 + Bank2 + Bank3 + Bank4 + Bank5 Then
                        c = c & "Bank 5"
                    Else
                        c = c & "No Bank"
                    End If

                    TbRnoRA(j).Text = c

                    j = j + 1
                    n = n + 1

                End If
            Next


        Catch ex As Exception
            XtraMessageBox.Show("BankNameNumber" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enters setup step 1 and clears the earlier picks and the Selected flag, column 23, on info
    ''' rows 0 to 199. The grid is reshaped to show only Selected, Channel No. and Channel Name for
    ''' the first 100 IDs. The setup bar items are shown and the user is prompted. MultiSelecting
    ''' then treats the next grid pick as the group row.
    ''' </summary>
    Public Sub StartSetup()
        Try

            SettingMultiRoomNumber = 0   'Starting channel number of the group 1 to 100
            MultiChannelsCount = 0   ' Number of channels selected per channel number (group ) only 1 to 10

            ' Start Select Room/Channel number or group of 10 channels by
            ' first resetting all SelectedMultiChannels = false 
            For i = 0 To 200 - 1
                DsInfoA.Tables("info").Rows(i).Item(23) = False ' Selectedchannel
                ' Update sits inside the loop, so the adapter writes pending changes back on each
                ' of the 200 passes rather than once.
                DaInfoA.Update(DsInfoA, "info")
            Next

            ' Setting DataSource to DBNull.Value and then back to the table rebinds the grid
            ' before the column indices below are configured.
            GridSelectRA.DataSource = DBNull.Value
            GridSelectRA.DataSource = DsInfoA.Tables(0)

            GridView1.Columns(23).Visible = True
            GridView1.Columns(23).Caption = "Selected"
            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name"
            GridView1.Columns(35).OptionsColumn.ReadOnly = True

            GridView1.Columns(36).OptionsColumn.ReadOnly = True
            GridView1.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridView1.HideFindPanel()
            GridSelectRA.UseEmbeddedNavigator = False
            GridView1.OptionsFind.AlwaysVisible = False

            'Create Multichannel group Hide all other Grid fields.
            For i = 0 To 22
                GridView1.Columns(i).Visible = False
            Next

            ' Schedule and up to 5 alarms
            For i = 24 To 34
                GridView1.Columns(i).Visible = False
            Next

            'the rest
            For i = 37 To 66
                GridView1.Columns(i).Visible = False
            Next

            'set field widths
            GridView1.Columns(23).Width = 50 '' Selected
            GridView1.Columns(35).Width = 80 '' ChannelNo
            GridView1.Columns(36).Width = 80 '' ChannelNames
            ' IDs below 101 limit the list to the first 100 rows while the group row is chosen.
            ' MultiSelecting widens this to 200 for channel picks.
            GridView1.ActiveFilterString = "[ID] < 101"

            ' Slots 0 to 12 are cleared, but only slots 0 to 9 are ever filled by MultiSelecting
            ' or read by FinishSetup.
            For i = 0 To 12
                MultiChannels(i) = 0
            Next

            ' Show buttons 
            FRMmdi.BarButtonItemA131.Visibility = BarItemVisibility.Always
            FRMmdi.BarEditItem14.Visibility = BarItemVisibility.Always
            FRMmdi.BarEditItem15.Visibility = BarItemVisibility.Always
            FRMmdi.BarButtonItemA132.Visibility = BarItemVisibility.Always
            FRMmdi.BarButtonItemA133.Visibility = BarItemVisibility.Always

            ' Stays disabled until MultiSelecting stores a channel. DeleteLastSelection disables
            ' it again when the list empties.
            FRMmdi.BarButtonItemA132.Enabled = False

            FRMmdi.RepositoryItemTextEdit2.NullText = ""
            FRMmdi.RepositoryItemTextEdit3.NullText = ""

            ' Stays disabled through setup and is enabled again only by CancelSelection or
            ' FinishSetup.
            FRMmdi.BarButtonItemA130.Enabled = False

            XtraMessageBox.Show("Select a Room/Channel number from the grid to the left." & vbCrLf _
                        & "This will be the Group Box or Room number box that will contain" & vbCrLf _
                        & "up to 10 channels of Temperature to be displayed", "Selecting the Group Box", MessageBoxButtons.OK)

            ' Step 1: the next MultiSelecting call takes its row as the group row.
            SettingupMulti = 1

        Catch ex As Exception
            XtraMessageBox.Show("StartSetup" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Advances the setup state on each grid pick. e is the picked zero-based row index: it becomes
    ''' SettingMultiRoomNumber as is, and e+1 as a channel number. With SettingupMulti at 0 nothing
    ''' is recorded, though the Selected flags are still cleared.
    ''' </summary>
    Private Sub MultiSelecting(e As Integer)
        Try
            ' Reset all selected channels to False
            For i = 0 To 200 - 1
                DsInfoA.Tables("info").Rows(i).Item(23) = False ' Selected
                DaInfoA.Update(DsInfoA, "info")
            Next

            ' Selected the multirooms/channels grouping
            Select Case SettingupMulti
                Case 0
                Case 1

                    ' Picking row 4 sets SettingMultiRoomNumber to 4 and shows Channel No. 5 as
                    ' the group editor's null text.
                    SettingMultiRoomNumber = e
                    FRMmdi.RepositoryItemTextEdit2.NullText = "Channel No.  " & Convert.ToString(SettingMultiRoomNumber + 1)

                    XtraMessageBox.Show("The Group Box or Room/Channel number selected is displayed above." & vbCrLf _
                                        & "Now select (by left mouse clicking the correct channel number) in the left grid" & vbCrLf _
                                        & "to select up to 10 channels of Temperature to be displayed in the group box." & vbCrLf _
                                        & "The selected channels will be displayed in the box above.", "Selecting the Group Box", MessageBoxButtons.OK)
                    SettingupMulti = 2
                    ' Widened to 200 IDs so that channels 101 to 200 can also join the group.
                    GridView1.ActiveFilterString = "[ID] < 201"
                Case 2
                    ' Ten is the limit because FinishSetup writes exactly ten channel columns, 12
                    ' to 21.
                    If MultiChannelsCount >= 10 Then
                        XtraMessageBox.Show("There is aready 10 channels selected." & vbCrLf _
                        & "You must press the ""Back"" button to take the last selection off or" & vbCrLf _
                        & "press the ""Finish"" button and start the selection again" & vbCrLf _
                        & "if you whish to change the selections", "Selections Full", MessageBoxButtons.OK)

                    Else
                        ' Select Channel to be added to the Multichannel Display
                        MultiChannels(MultiChannelsCount) = e + 1
                        ' The list is rebuilt from slots 0 to 9 after each store. Picks of rows 4
                        ' and 11 show "5, 12, " with a trailing comma. Zero slots are skipped, and
                        ' a channel picked twice is listed twice.
                        FRMmdi.RepositoryItemTextEdit3.NullText = ""
                        For i = 0 To 9
                            If MultiChannels(i) <> 0 Then FRMmdi.RepositoryItemTextEdit3.NullText &= MultiChannels(i) & ", "
                        Next

                        ' Incremented after storing, so the count always points at the next free
                        ' slot.
                        MultiChannelsCount = MultiChannelsCount + 1
                        FRMmdi.BarButtonItemA132.Enabled = True

                    End If
            End Select

        Catch ex As Exception
            XtraMessageBox.Show("MultiSelecting" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the latest channel pick. The count is stepped back first so it indexes the last
    ''' filled slot, then that slot is zeroed. The list text is rebuilt the way MultiSelecting
    ''' builds it. With no picks it does nothing.
    ''' </summary>
    Public Sub DeleteLastSelection()
        Try

            If MultiChannelsCount = 0 Then

            Else
                MultiChannelsCount = MultiChannelsCount - 1
                MultiChannels(MultiChannelsCount) = 0
                If MultiChannelsCount = 0 Then FRMmdi.BarButtonItemA132.Enabled = False Else FRMmdi.BarButtonItemA132.Enabled = True


                FRMmdi.RepositoryItemTextEdit3.NullText = ""
                For i = 0 To 9
                    If MultiChannels(i) <> 0 Then FRMmdi.RepositoryItemTextEdit3.NullText &= MultiChannels(i) & ", "
                Next

            End If

        Catch ex As Exception
            XtraMessageBox.Show("DeleteLastSelection" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves setup without writing MultiChannels, so the group row keeps its stored channels. The
    ''' normal grid layout returns, with room flag column 11 shown as Selected, and the setup bar
    ''' items are hidden. Rows 300 onward are then repacked and the display redrawn, so any changed
    ''' room flags take effect.
    ''' </summary>
    Public Sub CancelSelection()
        Try
            SettingupMulti = 0

            GridView1.ActiveFilterString = "[ID] < 101"

            'Hide butttons
            FRMmdi.BarEditItem14.Visibility = BarItemVisibility.Never
            FRMmdi.BarEditItem15.Visibility = BarItemVisibility.Never

            FRMmdi.BarButtonItemA131.Visibility = BarItemVisibility.Never
            FRMmdi.BarButtonItemA132.Visibility = BarItemVisibility.Never
            FRMmdi.BarButtonItemA133.Visibility = BarItemVisibility.Never


            FRMmdi.BarButtonItemA130.Enabled = True

            GridSelectRA.DataSource = DBNull.Value
            GridSelectRA.DataSource = DsInfoA.Tables(0)
            GridView1.Columns(11).Caption = "Selected"

            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name"
            GridView1.Columns(35).OptionsColumn.ReadOnly = True


            GridView1.Columns(36).OptionsColumn.ReadOnly = True

            GridView1.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridView1.HideFindPanel()
            GridSelectRA.UseEmbeddedNavigator = False
            GridView1.OptionsFind.AlwaysVisible = False

            GridView1.Columns(11).Visible = True ''Selected 

            ' Hide the columns before Selected

            For i = 0 To 10
                GridView1.Columns(i).Visible = False
            Next

            'Dont show red coloured headings (settings 2)
            For i = 12 To 34
                GridView1.Columns(i).Visible = False
            Next

            ' Do not show the rest

            For i = 37 To 66
                GridView1.Columns(i).Visible = False
            Next

            'set field widths
            GridView1.Columns(11).Width = 50 '' Selected
            GridView1.Columns(35).Width = 80 '' ChannelNo
            GridView1.Columns(36).Width = 80 '' ChannelNames

            ' Focuses the first row and scrolls row handle 4 into view.
            GridView1.FocusedRowHandle = 0
            GridView1.MakeRowVisible(4)
            GridView1.ActiveFilterString = "[ID] < 101"

            ' SetupOlddb must run before Display_Rooms, which reads only the packed rows 300 to
            ' 319.
            SetupOlddb()
            Display_Rooms()

        Catch ex As Exception
            XtraMessageBox.Show("CancelSelection" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the picks: MultiChannels slots 0 to 9 go into columns 12 to 21 of the group row, and
    ''' unused slots store 0, which Display_Rooms hides. If no group row was picked,
    ''' SettingMultiRoomNumber is still 0 from StartSetup, so row 0 receives them. With no channels
    ''' picked, all ten columns become 0. The grid restore matches CancelSelection.
    ''' </summary>
    Public Sub FinishSetup()
        Try
            SettingupMulti = 0
            For i = 0 To 9
                DsInfoA.Tables("info").Rows(SettingMultiRoomNumber).Item(i + 12) = MultiChannels(i)
                DaInfoA.Update(DsInfoA, "info")
            Next

            GridView1.ActiveFilterString = "[ID] < 101"

            'Hide butttons
            FRMmdi.BarEditItem14.Visibility = BarItemVisibility.Never
            FRMmdi.BarEditItem15.Visibility = BarItemVisibility.Never

            FRMmdi.BarButtonItemA131.Visibility = BarItemVisibility.Never
            FRMmdi.BarButtonItemA132.Visibility = BarItemVisibility.Never
            FRMmdi.BarButtonItemA133.Visibility = BarItemVisibility.Never

            FRMmdi.BarButtonItemA130.Enabled = True

            GridSelectRA.DataSource = DBNull.Value
            GridSelectRA.DataSource = DsInfoA.Tables(0)
            GridView1.Columns(11).Caption = "Selected"

            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name"
            GridView1.Columns(35).OptionsColumn.ReadOnly = True


            GridView1.Columns(36).OptionsColumn.ReadOnly = True

            GridView1.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridView1.HideFindPanel()
            GridSelectRA.UseEmbeddedNavigator = False
            GridView1.OptionsFind.AlwaysVisible = False

            GridView1.Columns(11).Visible = True ''Selected 

            ' Hide the columns before Selected

            For i = 0 To 10
                GridView1.Columns(i).Visible = False
            Next


            'Dont show red coloured headings (settings 2)
            For i = 12 To 34
                GridView1.Columns(i).Visible = False
            Next

            ' Do not show the rest

            For i = 37 To 66
                GridView1.Columns(i).Visible = False
            Next

            'set field widths
            GridView1.Columns(11).Width = 50 '' Selected
            GridView1.Columns(35).Width = 80 '' ChannelNo
            GridView1.Columns(36).Width = 80 '' ChannelNames

            GridView1.FocusedRowHandle = 0
            GridView1.MakeRowVisible(4)
            GridView1.ActiveFilterString = "[ID] < 101"

            ' The group row's new channels reach the display only after SetupOlddb copies them
            ' into its packed row.
            SetupOlddb()
            Display_Rooms()

        Catch ex As Exception
            XtraMessageBox.Show("FinishSetup" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the packed area, first zeroing column 10 of rows 300 to 320. Each row among 0 to 99
    ''' whose column 11 is nonzero is then copied, in order, to the next packed row. The copy stores
    ''' room number i+1 in column 10 along with channel columns 12 to 21. Flagged rows 2 and 7 give
    ''' row 300 room 3 and row 301 room 8.
    ''' </summary>
    Private Sub SetupOlddb()
        Try
            Dim f As Integer
            Dim g As Integer

            For i = 300 To 320
                ' Only column 10 is cleared, so old channel columns stay on rows left unused. A 0
                ' in column 10 makes Display_Rooms and Status_Do skip those rows.
                DsInfoA.Tables("info").Rows(i).Item(10) = 0
            Next
            g = 300

            For i = 0 To 99
                If Convert.ToInt16(DsInfoA.Tables("info").Rows(i).Item(11)) <> 0 Then
                    DsInfoA.Tables("info").Rows(g).Item(10) = i + 1
                    For f = 0 To 9
                        DsInfoA.Tables("info").Rows(g).Item(f + 12) = DsInfoA.Tables("info").Rows(i).Item(f + 12)
                    Next
                    g = g + 1
                End If
            Next
            ' One Update at the end writes all the packed rows back through the adapter.
            DaInfoA.Update(DsInfoA, "info")

        Catch ex As Exception
            XtraMessageBox.Show("SetupOlddb" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Marks the link as receiving and restarts the Status_Stopped watchdog. It then parses each
    ''' packed channel's reading from the frame into ChanTxt, using the same packed rows and
    ''' ten-label blocks as Display_Rooms.
    ''' </summary>
    Public Sub Status_Do()
        ' called when timer ticks
        Try


            FRMmdi.BarEditItem12Edit.Appearance.BackColor = ColourDaily2
            FRMmdi.BarEditItem12Edit.Appearance.ForeColor = BlackColor
            FRMmdi.BarEditItem12.EditValue = "Recieving"


            ' Disabling and re-enabling restarts the countdown, so Status_Stopped_Tick fires only
            ' if no further call comes within the interval. The interval is 4000 ms per unit of
            ' StatusUpdateA: a setting of 5 gives 20000 ms.
            Status_Stopped.Enabled = False
            Status_Stopped.Interval = Convert.ToInt16(FRMConnect.StatusUpdateA.EditValue) * 4000
            Status_Stopped.Enabled = True
            datain.Text = FRMmdi.TextInA.Text
            ' Only the first 19 characters of the frame are shown in BarButtonItemA117.
            FRMmdi.BarButtonItemA117.EditValue = Mid(datain.Text, 1, 19)

            Dim ii As Integer '' Room Channel array index 300 to 319
            Dim j As Integer
            Dim m1 As Integer = 0
            Dim tempa As Double
            Dim ReadIndex As Integer = 0

            ' Check All  RooNumbers 
            ''        Temperature display

            For ii = 300 To 319
                ' if empty field (0) bypass
                If DsInfoA.Tables("info").Rows(ii).Item(10) <> 0 Then

                    For j = 0 To 9
                        If DsInfoA.Tables("info").Rows(ii).Item(j + 12) <> 0 Then

                            'getnext channel display
                            ReadIndex = Convert.ToInt16(DsInfoA.Tables("info").Rows(ii).Item(j + 12)) - 1 'channel number
                            'get Channel data position from commsettings
                            ReadIndex = (ReadIndex * 7) + 20 ' first temperature reading byte
                            tempa = Convert.ToDouble(Mid(datain.Text, ReadIndex, 6)) ' 6 length
                            ' The four negative codes show short status text. Any other value is
                            ' divided by ten with one decimal, so 235 shows as 23.5 and 5 as 0.5.
                            Select Case tempa
                                Case -1000 '= 999
                                    ChanTxt(j + m1).Text = "Not Con"
                                Case -1001 ' = 1111 over range low
                                    ChanTxt(j + m1).Text = "Ovr Rge"
                                Case -1002 '= 1111 no sensor over range high 9999
                                    ChanTxt(j + m1).Text = "No Sen"
                                Case -1004 '= 9999 locked shutdown
                                    ChanTxt(j + m1).Text = "Ld Shd"
                                Case Else
                                    ChanTxt(j + m1).Text = Format(tempa / 10, "#0.0")
                            End Select
                        End If
                    Next
                End If
                ' Advances for every row, skipped or not, so the blocks stay aligned with l in
                ' Display_Rooms.
                m1 = m1 + 10
            Next

        Catch ex As Exception
            XtraMessageBox.Show("Status_Do" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when Status_Do has not restarted the timer within its interval. It disables
    ''' itself, so Stopped is set once until the next Status_Do enables the timer again.
    ''' </summary>
    Private Sub Status_Stopped_Tick(sender As System.Object, e As System.EventArgs) Handles Status_Stopped.Tick

        Status_Stopped.Enabled = False

        FRMmdi.BarEditItem12Edit.Appearance.BackColor = ColourDaily1
        FRMmdi.BarEditItem12Edit.Appearance.ForeColor = BlackColor
        FRMmdi.BarEditItem12.EditValue = "Stopped"

    End Sub
End Class
