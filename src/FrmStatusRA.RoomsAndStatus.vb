' Drives the room-status panel of the form. SetupChanGridRA binds a channel grid to DsInfoA, where
' column 7 marks a channel as selected. Ticking that box writes through DaInfoA, recounts the
' selections and calls Display_Rooms. Display_Rooms gives each selected channel the next display
' slot in row order and sets its bank label from the counts in DsSetp2A, then BankNameNumber fills
' each slot's name from DsSetp1A and sets rooms_shown. Status_Do later copies FRMmdi.TextInA into
' datain, cuts fixed-width fields out of it by channel number and fills those slots, so the layout
' pass must run before a status pass.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTab
Imports DevExpress.XtraSplashScreen

Partial Public Class FrmStatusRA
    Inherits XtraForm

#Region "Define Controls"

#End Region

    ''' <summary>
    ''' Binds the grid to the first table of DsInfoA and leaves only the selection checkbox, channel
    ''' number and channel name on view. The columns are addressed by position, so the table needs
    ''' at least 67 columns or the indexer throws into the catch.
    ''' </summary>
    Public Sub SetupChanGridRA()
        Try
            Me.GridSelectRA.DataSource = DBNull.Value

            Me.GridSelectRA.DataSource = DsInfoA.Tables(0)

            GridView1.Columns(7).Caption = "Selected"
            GridView1.Columns(35).Caption = "Channel No."
            GridView1.Columns(36).Caption = "Channel Name"

            ' Number and name are read-only, which leaves the checkbox in column 7 as the only
            ' visible cell the user can change.
            Me.GridView1.Columns(35).OptionsColumn.ReadOnly = True
            Me.GridView1.Columns(36).OptionsColumn.ReadOnly = True
            ' No new-item row, find panel or navigator, so rows cannot be added or searched from
            ' this view.
            GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            GridView1.HideFindPanel()
            GridSelectRA.UseEmbeddedNavigator = False

            GridView1.OptionsFind.AlwaysVisible = False

            Dim col As Int32

            ' Of columns 0 to 66, only 7, 35 and 36 stay visible after these three loops.
            For col = 0 To 6
                GridView1.Columns(col).Visible = False
            Next

            For col = 8 To 34
                GridView1.Columns(col).Visible = False
            Next

            For col = 37 To 66
                GridView1.Columns(col).Visible = False
            Next

            GridView1.Columns(7).Width = 50
            GridView1.Columns(35).Width = 80
            GridView1.Columns(36).Width = 80


            GridView1.FocusedRowHandle = 0
            Me.GridView1.MakeRowVisible(4)

            ' Keeps the list to IDs under 201. The other methods scan data rows 0 to 199 by
            ' position, not by ID.
            GridView1.ActiveFilterString = "[ID] < 201"

        Catch ex As Exception
            ' StatusDelayCount is reset on every error path in this file.
            StatusDelayCount = 0
            XtraMessageBox.Show("SetupChanGridRA" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs while a cell is being edited, so e.Value is the new checkbox value before the grid
    ''' commits it. Edits are ignored while SettingCompOrder or SettingCondOrder is set. For column
    ''' 7, a tick is refused once 20 channels are displayed: the editor closes and False is saved.
    ''' Any other value is written to the "info" table and saved through DaInfoA.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Try
            If SettingCompOrder = True Then Exit Sub
            If SettingCondOrder = True Then Exit Sub
            ' Maps the view's row handle to the data-source index, so the write hits the right
            ' DataTable row even when the view is filtered or sorted.
            Grid1Row = GridView1.GetDataSourceRowIndex(e.RowHandle)
            Grid1Col = e.Column.ColumnHandle
            GridVal1 = Convert.ToBoolean(e.Value)

            If Grid1Col = 7 Then
                If GridVal1 = True Then
                    ' Example: with 20 already ticked, a 21st tick is undone. With 19 ticked it is
                    ' accepted, and the recount below gives 20.
                    If ChannelsDisplayed >= 20 Then
                        GridView1.HideEditor()
                        XtraMessageBox.Show("There is already 20 channels displayed." & vbCrLf & "Delete at least 1 channel and then select another channel.", "Channels Displayed Full", MessageBoxButtons.OK)
                        ' Saving False keeps the stored row in line with the rejected edit.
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
            End If
            ' The count is rebuilt from scratch over data rows 0 to 199 rather than adjusted, so
            ' it is right whichever branch ran. It runs for every edited cell, not only column 7,
            ' and Display_Rooms then redraws the slots from the same flags.
            ChannelsDisplayed = 0
            For i = 0 To 199
                If DsInfoA.Tables("info").Rows(i)(7) = True Then ChannelsDisplayed = ChannelsDisplayed + 1
            Next
            Display_Rooms()

        Catch ex As Exception
            StatusDelayCount = 0
            XtraMessageBox.Show("GridView1_CellValueChanging" & vbCrLf & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Hides every slot's room box and sets its ChanNum label to 0, then walks data rows 0 to 199
    ''' and gives each row flagged in column 7 the next slot. Channels above 100 keep only the room
    ''' box. Channels 1 to 100 also show TbBnkRA, TbAs1RA to TbAs3RA, TbLiqRA, TbFanRA, TbDefRA,
    ''' TbSucRA, TbPidRA and TbAlmRA. It then sets how many suc, Labp and tmp boxes show from the
    ''' unit count in DsSetp2A column 9 and finishes with BankNameNumber.
    ''' </summary>
    Public Sub Display_Rooms()

        ' Bank comes from cumulative counts in DsSetp2A columns 4 to 8. With counts 10, 20, 0, 0,
        ' 0, channel 25 is past 10 but within 30 and reads Bank 2, while channel 31 reads No Bank.
        ' An As box is hidden when its DsSetp1A column (26, 27 or 28) holds 215. The ???? text
        ' stays until BankNameNumber and Status_Do overwrite it.
        Try
10:         Dim Slot As Int32 = 0
20:         Dim ChanNo As Int32 = 0
30:         Dim CountA As Int32 = 100
40:         Dim CountB As Int32 = 0
50:         Dim CountC As Int32 = 0
60:         Dim CountD As Int32 = 0
70:         Dim CountE As Int32 = 0

295:        For i = 0 To 19
300:            TbRnoRA(i).Visible = False
301:            ChanNum(i).Text = "0"
            Next
80:         Slot = 0
100:        CountA = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(4))
110:        CountB = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(5))
120:        CountC = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(6))
130:        CountD = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(7))
140:        CountE = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(8))

310:        For i = 0 To 199
315:            If DsInfoA.Tables("info").Rows(i)(7) = True Then
317:               TbRnoRA(Slot).Visible = True

318:           If i > 99 Then
319:               TbBnkRA(Slot).Visible = False
320:               TbAs1RA(Slot).Visible = False
321:               TbAs2RA(Slot).Visible = False
322:               TbAs3RA(Slot).Visible = False
323:               TbLiqRA(Slot).Visible = False
324:               TbFanRA(Slot).Visible = False
325:               TbDefRA(Slot).Visible = False
326:               TbSucRA(Slot).Visible = False
327:               TbPidRA(Slot).Visible = False
328:               TbAlmRA(Slot).Visible = False
               Else

336:           TbRnoRA(Slot).Text = "????"
600:           TbBnkRA(Slot).Visible = True
603:           TbAs1RA(Slot).Text = "????"
604:           TbAs2RA(Slot).Text = "????"
605:           TbAs3RA(Slot).Text = "????"

606:           If Convert.ToInt16(DsSetp1A.Tables("setp").Rows(i)(26)) = 215 Then
607:               TbAs1RA(Slot).Visible = False
               Else
609:               TbAs1RA(Slot).Visible = True
               End If
611:           If Convert.ToInt16(DsSetp1A.Tables("setp").Rows(i)(27)) = 215 Then
612:               TbAs2RA(Slot).Visible = False
               Else
614:               TbAs2RA(Slot).Visible = True
               End If
616:           If Convert.ToInt16(DsSetp1A.Tables("setp").Rows(i)(28)) = 215 Then
617:               TbAs3RA(Slot).Visible = False
               Else
619:               TbAs3RA(Slot).Visible = True
               End If

625:           TbLiqRA(Slot).Visible = True
627:           TbFanRA(Slot).Visible = True
630:           TbDefRA(Slot).Visible = True
632:           TbSucRA(Slot).Visible = True
633:           TbPidRA(Slot).Visible = True
635:           TbAlmRA(Slot).Visible = True

760:           ChanNo = i + 1
930:           If ChanNo <= CountA Then
935:               TbBnkRA(Slot).Text = "Bank 1"
               ElseIf ChanNo <= (CountA + CountB) Then
1015:              TbBnkRA(Slot).Text = "Bank 2"
               ElseIf ChanNo <= (CountA + CountB + CountC) Then
2010:              TbBnkRA(Slot).Text = "Bank 3"
               ElseIf ChanNo <= (CountA + CountB + CountC + CountD) Then
2030:              TbBnkRA(Slot).Text = "Bank 4"
               ElseIf ChanNo <= (CountA + CountB + CountC + CountD + CountE) Then
2050:              TbBnkRA(Slot).Text = "Bank 5"
               Else
2070:              TbBnkRA(Slot).Text = "No Bank"
               End If
               End If

2200:          ChanNum(Slot).Text = Convert.ToString(i + 1)

2400:          Slot = Slot + 1
           End If
         Next

2800:   For i = 0 To 4
15:         Labp(i).Visible = False
2810:       tmp(i).Visible = False
        Next

200:    For i = 0 To 14
205:        suc(i).Visible = False
        Next

2900:   CountA = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(0)(9))
125:    Select Case CountA
            ' Unit count n gives last suction index 3n-1, so the loop shows 3n boxes, three per
            ' unit. For 2 units that is indexes 0 to 5. A count above 5 shows all 15 boxes and
            ' any other count shows none.
            Case 1 : CountB = 2
            Case 2 : CountB = 5
            Case 3 : CountB = 8
            Case 4 : CountB = 11
            Case 5 : CountB = 14
            Case Is > 5 : CountB = 14
            Case Else : CountB = -1
        End Select
150:    For i = 0 To CountB
155:        suc(i).Visible = True
        Next

2950:   i = 0
165:    If CountA > 5 Then CountA = 5
170:    For i = 0 To (CountA - 1)
175:        Labp(i).Visible = True
180:        tmp(i).Visible = True
        Next

        ' By now CountA has been capped at 5, so at most five Labp/tmp pairs show and a count of 0
        ' shows none. BankNameNumber must follow the slot loop because it fills TbRnoRA in the
        ' same order of flagged rows.
        BankNameNumber()
        Exit Sub

    Catch ex As Exception
        StatusDelayCount = 0

        XtraMessageBox.Show("Display_Rooms" & vbCrLf & ex.Message)
    End Try


    End Sub
    ''' <summary>
    ''' Writes each selected channel's name into its room box, walking rows in the same order as
    ''' Display_Rooms so slot k gets the k-th flagged channel. The name comes from DsSetp1A column
    ''' 25 when StatusRAChannelHeading is 0, and from column 24 otherwise.
    ''' </summary>
    Public Sub BankNameNumber()
        Try
            Dim ChanDloc As Integer = 0
            Dim Rammoff As Integer = 0

            If StatusRAChannelHeading = 0 Then
                ChanDloc = 25
            Else
                ChanDloc = 24
            End If

            ' rooms_shown is counted only over flagged rows and is the bound of the Status_Do
            ' loop, so that loop reads only slots this pass has filled.
            rooms_shown = 0
            ' BANKNAME & NUMBER ----------------------------------------------------------------------------------------------------------------------------------------------
            Rammoff = 0
            For RamO = 0 To 199
                If DsInfoA.Tables("info").Rows(RamO)(7) = True Then

                    TbRnoRA(Rammoff).Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(RamO)(ChanDloc)) 'Up to 19 
                    Rammoff = Rammoff + 1
                    rooms_shown = rooms_shown + 1
                End If
            Next

        Catch ex As Exception
            StatusDelayCount = 0

            XtraMessageBox.Show("BankNameNumber" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the visible slots from the latest received text. It marks the receive state on
    ''' FRMmdi, restarts Status_Stopped, copies FRMmdi.TextInA into datain and parses fixed-width
    ''' fields from it. For each of the rooms_shown slots it reads the channel number back from
    ''' ChanNum, then that channel's control value, alarm digit, As readings and state flags.
    ''' Afterwards it fills the shared suc and tmp boxes, calls Statusroomg and, if ticked, DoPopup.
    ''' </summary>
    Public Sub Status_Do()
        '        ------------------------------------------------------------------------------------------------------------
        '                                                DISPLAY DATA Overview
        '        ------------------------------------------------------------------------------------------------------------

        Dim ChanNumber As Integer
        '²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²
        'Set overview controls indicator
        Try


            FRMmdi.BarEditItem11Edit.Appearance.BackColor = ColourDaily2
            FRMmdi.BarEditItem11Edit.Appearance.ForeColor = BlackColor
            FRMmdi.BarEditItem11.EditValue = "Recieving"
            ' Disabling, setting the interval and enabling again restarts Status_Stopped, so each
            ' pass pushes its next tick back by a full interval. The interval is StatusUpdateA
            ' times 4000 ms, so 5 gives 20,000 ms.
            Status_Stopped.Enabled = False

            Status_Stopped.Interval = Convert.ToInt16(FRMConnect.StatusUpdateA.EditValue) * 4000
            Status_Stopped.Enabled = True

            datain.Text = FRMmdi.TextInA.Text

            ' The first 19 characters go to the bar item; per-channel fields start at character
            ' 20.
            FRMmdi.BarButtonItemA116.EditValue = Mid(datain.Text, 1, 19)
            '²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²²

        Dim iroom As Int32 = 0
        '
        '      ################################################################################################################
        '
        '                                                        START
        '
        '      ################################################################################################################
        '
        Dim PID As Int16         'Variable used to read from setpoint table
        Dim PV As Double 'Variable used to read from datain
        Dim temp As Double
        Dim StateFlag As Double
        Dim Digital As Double
        Dim ProbeReading As Double
        Dim ZS As Integer
        Dim SZ As Integer
        Dim DSZ As Integer

        ' PidSplit rows 0 to 20 are preset to -2000, and any entry this pass does not fill keeps
        ' that value. Column 0 gets the control value and columns 1 to 3 the As readings.
        For i = 0 To 20
                PidSplit(i, 0) = -2000
                PidSplit(i, 1) = -2000
                PidSplit(i, 2) = -2000
                PidSplit(i, 3) = -2000
            Next


        ' ChanNum holds each slot's one-based channel number, set by Display_Rooms, and a slot
        ' still holding 0 is skipped.
        Do Until iroom >= rooms_shown
            ChanNumber = Convert.ToInt16(ChanNum(iroom).Text)

            If ChanNumber <> 0 Then
                ' **   PID or QPID or VPC  **

                If TempScanVersion >= 14 Then
                    ' With TempScanVersion 14 or higher, DsSetp3A column 61 picks the PID and Fan
                    ' text. Values 0 to 3 or 7 give plain labels, and 4 adds a percentage from
                    ' (n-1)*6+1916. Values 5 or 6 read two percentages, from (n-1)*6+2312 and
                    ' (n-1)*6+2504, and any other value leaves both texts as they were.
                    PID = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(ChanNumber - 1)(61))
                    If PID >= 0 AndAlso PID <= 3 OrElse PID = 7 Then
                        TbPidRA(iroom).Text = "PID"
                        TbFanRA(iroom).Text = "Fan"
                    ElseIf PID = 4 Then
                        'Added 15th of aug 2013
                        TbFanRA(iroom).Text = "Fan"
                        ' Mid is one-based: for channel 3 the six-character field starts at
                        ' 2*6+1916 = 1928.
                        PV = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 6 + 1916, 6))
                        TbPidRA(iroom).Text = "PID " & PV & " %"
                    ElseIf PID = 5 OrElse PID = 6 Then
                        'VALVE 1
                        PV = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 6 + 2312, 6))
                        TbPidRA(iroom).Text = "PID " & PV & " %"
                        PV = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 6 + 2504, 6))
                        TbFanRA(iroom).Text = "Fan " & PV & " %"
                    End If
                Else
                    TbPidRA(iroom).Text = "PID"
                    TbFanRA(iroom).Text = "Fan"
                End If

                ' Each channel has a seven-character record from (n-1)*7+20: six characters of
                ' value, then an alarm digit. Channel 1 uses characters 20 to 25 with its digit at
                ' 26, and channel 2 starts at 27.
                PV = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 7 + 20, 6))

                ' The values -1000, -1001, -1002 and -1004 are shown as status text. Any other
                ' value is in tenths, so 235 shows 23.5, and only such readings are stored in
                ' PidSplit.
                Select Case PV
                    Case -1000 : TbCtlRA(iroom).Text = "Not Con"
                    Case -1001 : TbCtlRA(iroom).Text = "Ovr Rge"
                    Case -1002 : TbCtlRA(iroom).Text = "No Sen"
                    Case -1004 : TbCtlRA(iroom).Text = "Ld Shd"
                    Case Else
                        TbCtlRA(iroom).Text = Format((PV / 10), "#0.0")
                        PidSplit(iroom, 0) = Format((PV / 10), "#0.0")
                End Select

                Digital = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 7 + 26, 1))
                If Digital = 1 Then
                    TbAlmRA(iroom).BackColor = DarkRed
                    TbAlmRA(iroom).ForeColor = Cwhite
                Else
                    TbAlmRA(iroom).BackColor = Cwhite
                    TbAlmRA(iroom).ForeColor = BlackColor
                End If

                ' Only channels 1 to 100 get As, Liq, Fan, Def and Suc updates, matching
                ' Display_Rooms, which hides those boxes for later channels.
                If ChanNumber < 101 Then
                    ' Each of DsSetp1A columns 26 to 28 holds 215 (box hidden), a value above 199
                    ' (shows Press) or a zero-based channel index z. For an index, the reading
                    ' comes from that channel's record at z*7+20. For example, z = 4 reads
                    ' characters 48 to 53, the value of channel 5.
                    ZS = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(ChanNumber - 1)(26))

                    If ZS = 215 Then
                        TbAs1RA(iroom).Visible = False
                    ElseIf ZS > 199 Then
                        TbAs1RA(iroom).Text = "Press"
                        TbAs1RA(iroom).Visible = True
                    Else
                        PV = Convert.ToDouble(Mid(datain.Text, ZS * 7 + 20, 6))
                        Select Case PV
                            Case -1000 : TbAs1RA(iroom).Text = "Not Con"
                            Case -1001 : TbAs1RA(iroom).Text = "Ovr Rge"
                            Case -1002 : TbAs1RA(iroom).Text = "No Sen"
                            Case -1004 : TbAs1RA(iroom).Text = "Ld Shd"
                            Case Else
                                TbAs1RA(iroom).Text = Format((PV / 10), "#0.0")
                                PidSplit(iroom, 1) = Format((PV / 10), "#0.0")
                        End Select
                        TbAs1RA(iroom).Visible = True
                    End If
                    SZ = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(ChanNumber - 1)(27))
                    If SZ = 215 Then
                        TbAs2RA(iroom).Visible = False
                    ElseIf SZ > 199 Then
                        TbAs2RA(iroom).Text = "Press"
                        TbAs2RA(iroom).Visible = True
                    Else
                        PV = Convert.ToDouble(Mid(datain.Text, SZ * 7 + 20, 6))
                        Select Case PV
                            Case -1000 : TbAs2RA(iroom).Text = "Not Con"
                            Case -1001 : TbAs2RA(iroom).Text = "Ovr Rge"
                            Case -1002 : TbAs2RA(iroom).Text = "No Sen"
                            Case -1004 : TbAs2RA(iroom).Text = "Ld Shd"
                            Case Else
                                TbAs2RA(iroom).Text = Format((PV / 10), "#0.0")
                                PidSplit(iroom, 2) = Format((PV / 10), "#0.0")
                        End Select
                        TbAs2RA(iroom).Visible = True
                    End If
                    DSZ = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(ChanNumber - 1)(28))
                    If DSZ = 215 Then
                        TbAs3RA(iroom).Visible = False
                    ElseIf DSZ > 199 Then
                        TbAs3RA(iroom).Text = "Press"
                        TbAs3RA(iroom).Visible = True
                    Else
                        PV = Convert.ToDouble(Mid(datain.Text, DSZ * 7 + 20, 6))
                        Select Case PV
                            Case -1000 : TbAs3RA(iroom).Text = "Not Con"
                            Case -1001 : TbAs3RA(iroom).Text = "Ovr Rge"
                            Case -1002 : TbAs3RA(iroom).Text = "No Sen"
                            Case -1004 : TbAs3RA(iroom).Text = "Ld Shd"
                            Case Else
                                TbAs3RA(iroom).Text = Format((PV / 10), "#0.0")
                                PidSplit(iroom, 3) = Format((PV / 10), "#0.0")
                        End Select
                        TbAs3RA(iroom).Visible = True
                    End If

                    'LIQ----------------------------------------------------------------------------------
                    StateFlag = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 4 + 1420, 1))

                    ' Four one-character flags per channel start at (n-1)*4+1420, for Liq, Fan,
                    ' Def and Suc in that order, so channel 2 uses 1424 to 1427. When column 61 is
                    ' 0 or 7, the Liq flag colours only TbLiqRA and TbPidRA stays white. Otherwise
                    ' the flag colours both.
                    temp = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(ChanNumber - 1)(61))

                    If temp = 0 Or temp = 7 Then
                        If StateFlag = 1 Then
                            TbLiqRA(iroom).BackColor = ColourDaily1
                        Else
                            TbLiqRA(iroom).BackColor = Cwhite
                        End If
                        TbPidRA(iroom).BackColor = Cwhite
                    Else
                        If StateFlag = 1 Then
                            TbPidRA(iroom).BackColor = ColourDaily1
                            TbLiqRA(iroom).BackColor = ColourDaily1
                        Else
                            TbPidRA(iroom).BackColor = Cwhite
                            TbLiqRA(iroom).BackColor = Cwhite
                        End If
                    End If

                    'FAN----------------------------------------------------------------------------------
                    StateFlag = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 4 + 1421, 1))
                    ' Each flag lights its box only when the digit is exactly 1; any other digit
                    ' turns it white.
                    If StateFlag = 1 Then
                        TbFanRA(iroom).BackColor = ColourDaily2
                    Else
                        TbFanRA(iroom).BackColor = Cwhite
                    End If

                    'DEF----------------------------------------------------------------------------------
                    StateFlag = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 4 + 1422, 1))
                    If StateFlag = 1 Then
                        TbDefRA(iroom).BackColor = DarkYellow
                    Else
                        TbDefRA(iroom).BackColor = Cwhite
                    End If

                    'SUC----------------------------------------------------------------------------------
                    StateFlag = Convert.ToDouble(Mid(datain.Text, (ChanNumber - 1) * 4 + 1423, 1))
                    If StateFlag = 1 Then
                        TbSucRA(iroom).BackColor = ColourDaily1
                    Else
                        TbSucRA(iroom).BackColor = Cwhite
                    End If
                End If
            End If

            iroom = iroom + 1
        Loop

        iroom = 0
        'QUAD ROOM PRESSURES----------------------------------------------------------------------------------
        If TempScanVersion >= 8 Then
            ' The sixteen pressure fields are six characters each from 1820, so index 2 starts at
            ' 1832. They are shown as whole numbers with no division by ten, and versions below 8
            ' show N/A instead.
            For iroom = 0 To 15
                PV = Convert.ToDouble(Mid(datain.Text, (iroom * 6 + 1820), 6))
                Select Case PV
                    Case -1000 : suc(iroom).Text = "N-C"
                    Case -1001 : suc(iroom).Text = "O-R"
                    Case Else : suc(iroom).Text = Format(PV, "#0")
                End Select
            Next

        Else
            For iroom = 0 To 15
                suc(iroom).Text = "N/A"
            Next
        End If

        'QUAD TEMPERATURE PROBES----------------------------------------------------------------------------------
        If TempScanVersion >= 8.8 Then
            ' Five probe fields start at 1385 with a seven-character step and are in tenths. They
            ' are read only for TempScanVersion 8.8 or higher.
            For i = 0 To 4
                ProbeReading = Convert.ToDouble(Mid(datain.Text, 1385 + (i * 7), 6))
                Select Case ProbeReading
                    Case -1000 : tmp(i).Text = "N-C"
                    Case -1001 : tmp(i).Text = "O-R"
                    Case Else : tmp(i).Text = Format((ProbeReading / 10), "#0.0")
                End Select
            Next
        Else
            For i = 0 To 4
                tmp(i).Text = "N/A"
            Next
        End If
        Statusroomg()  '  This sub makes the room creen blink if the unit is in alam
        ' DoPopup runs after each pass only while CheckEdit1 is ticked.
        If CheckEdit1.EditValue = True Then
            DoPopup()
        End If
        Exit Sub

    Catch ex As Exception
            ' Unlike the other methods, a failure here shows no message. The exception ends the
            ' pass, so slots after the failing one keep their previous text.
            StatusDelayCount = 0
        End Try
    End Sub

End Class
