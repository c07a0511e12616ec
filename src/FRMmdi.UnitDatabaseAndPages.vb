' Loads the temperature scan database into shared datasets, and routes ribbon page changes and bar
' button clicks to the forms and panels they show. LoadTempScanA fills the alarm, info, setpoint
' and load shedding datasets from one connection whose string is DbProvider,
' DbSourceTempSanCurrentA and CurrentTempScanA joined together, then builds update commands so
' later edits can be written back. A ribbon page change goes through
' ribbonControl1_SelectedPageChanged, which may refuse it while load shedding set up is running
' and otherwise passes the page index to Page_item_set. Flags such as DoingLoad, done_mess and
' Done_page are shared with the rest of the form and decide whether a click or page change is
' acted on. Some page and panel choices are saved into row 0 of the GenInfo table, and bar buttons
' take their number from the digits in their own control name.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Temperature Scan Database"

    ''' <summary>
    ''' Errors are not passed to the caller: any failure is shown in a message box, and the datasets
    ''' filled before the failing step keep their new contents.
    ''' </summary>
    Function LoadTempScanA()
        Try


            ' Tables.Clear followed by Reset empties the dataset of both data and schema, so Fill
            ' rebuilds the "alm" table from the current database rather than merging into an old
            ' one.
            DsAlmA.Tables.Clear()
            DsAlmA.Reset()
            ' The connection string is rebuilt before every Open, so all six reads use whichever
            ' database CurrentTempScanA names at the time of the call.
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            Sql = "SELECT * FROM alm ORDER BY ID ASC"
            DaAlmA = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaAlmA.Fill(DsAlmA, "alm")
            ' The connection is closed after each Fill and reopened for the next one, so each
            ' block stands alone and can be moved or removed without leaving the connection open.
            DsConnectionTempCurrentA.Close()

            DsInfoA.Tables.Clear()
            DsInfoA.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            Sql = "SELECT * FROM info ORDER BY ID ASC"
            DaInfoA = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaInfoA.Fill(DsInfoA, "info")
            DsConnectionTempCurrentA.Close()

            DsSetp1A.Tables.Clear()
            DsSetp1A.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            ' setpF1A, setpF2A and setpF3A supply the column list, so these three datasets hold
            ' different column subsets of the same setp table. The command builders below need
            ' each subset to include key column information, or GetUpdateCommand throws.
            Sql = "SELECT " & setpF1A & " FROM setp ORDER BY ID ASC"
            DaSetp1A = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaSetp1A.Fill(DsSetp1A, "setp")
            DsConnectionTempCurrentA.Close()

            DsSetp2A.Tables.Clear()
            DsSetp2A.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            Sql = "SELECT " & setpF2A & " FROM setp ORDER BY ID ASC"
            DaSetp2A = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaSetp2A.Fill(DsSetp2A, "setp")
            DsConnectionTempCurrentA.Close()

            DsSetp3A.Tables.Clear()
            DsSetp3A.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            Sql = "SELECT " & setpF3A & " FROM setp ORDER BY ID ASC"
            DaSetp3A = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaSetp3A.Fill(DsSetp3A, "setp")
            DsConnectionTempCurrentA.Close()

            DsSetp4A.Tables.Clear()
            DsSetp4A.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            ' The fourth setp read takes every column, so DsSetp4A holds the full table alongside
            ' the three subset views.
            Sql = "SELECT * FROM setp ORDER BY ID ASC"
            DaSetp4A = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaSetp4A.Fill(DsSetp4A, "setp")
            DsConnectionTempCurrentA.Close()

            DsLoadShedA.Tables.Clear()
            DsLoadShedA.Reset()
            DsConnectionTempCurrentA.ConnectionString = DbProvider & DbSourceTempSanCurrentA & CurrentTempScanA
            DsConnectionTempCurrentA.Open()
            Sql = "SELECT * FROM loadshed ORDER BY ID ASC"
            DaLoadShedA = New OleDbDataAdapter(Sql, DsConnectionTempCurrentA)
            DaLoadShedA.Fill(DsLoadShedA, "loadshed")
            DsConnectionTempCurrentA.Close()

            ' The row counts are stored for later use. All four setp counts come from the same
            ' table, so they agree unless the table changes between reads.
            MaxRowsSetp1A = DsSetp1A.Tables("setp").Rows.Count
            MaxRowsSetp2A = DsSetp2A.Tables("setp").Rows.Count
            MaxRowsSetp3A = DsSetp3A.Tables("setp").Rows.Count
            MaxRowsSetp4A = DsSetp4A.Tables("setp").Rows.Count
            MaxRowsLoadShedA = DsLoadShedA.Tables("loadshed").Rows.Count

            ' Each command builder reads the adapter's select statement and generates an UPDATE
            ' for it. Setting UpdateCommand lets a later DataAdapter.Update on that dataset write
            ' edited rows back to the database.
            Dim cb1 As OleDbCommandBuilder = New OleDbCommandBuilder(DaSetp1A)
            DaSetp1A.UpdateCommand = cb1.GetUpdateCommand()

            Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(DaSetp2A)
            DaSetp2A.UpdateCommand = cb2.GetUpdateCommand()

            Dim cb3 As OleDbCommandBuilder = New OleDbCommandBuilder(DaSetp3A)
            DaSetp3A.UpdateCommand = cb3.GetUpdateCommand()

            Dim cb3r As OleDbCommandBuilder = New OleDbCommandBuilder(DaSetp4A)
            DaSetp4A.UpdateCommand = cb3r.GetUpdateCommand()

            Dim cb5 As OleDbCommandBuilder = New OleDbCommandBuilder(DaInfoA)
            DaInfoA.UpdateCommand = cb5.GetUpdateCommand()

            Dim cb6 As OleDbCommandBuilder = New OleDbCommandBuilder(DaLoadShedA)
            DaLoadShedA.UpdateCommand = cb6.GetUpdateCommand()

            ' DaTempScanNamesA is not filled here; only its update command is regenerated, from
            ' whatever select statement the adapter already holds.
            Dim CBx As OleDbCommandBuilder = New OleDbCommandBuilder(DaTempScanNamesA)
            DaTempScanNamesA.UpdateCommand = CBx.GetUpdateCommand()

            ' Mid(..., 2) drops the first character of CurrentTempScanA, so the label shows the
            ' rest of the value that was appended to the data source.
            FRMConnect.TempScanDatabaseA.Text = Mid(CurrentTempScanA, 2)

        Catch ex As Exception
            ' Any failure here is reported with the method name and the exception text. Nothing is
            ' rethrown, and the function returns no value.
            XtraMessageBox.Show("FRMmidi LoadTempScanA" & vbCrLf & ex.Message)
        Finally
            ' Close on an already closed OleDbConnection does nothing, so this makes sure the
            ' connection is released even when a Fill or command build threw partway through.
            DsConnectionTempCurrentA.Close()
        End Try


    End Function


#End Region

#Region "RibbonControl1"

    Private Sub ribbonControl1_SelectedPageChanged(sender As Object, e As EventArgs) Handles ribbonControl1.SelectedPageChanged

        Try


            ' DoingLoadShed = 2 marks load shedding set up in progress. While it holds, any page
            ' change is pushed back to RibbonPage3 instead of being handled.
            If DoingLoadShed = 2 Then
                ' Setting SelectedPage below can raise this event again. done_mess is set just
                ' before that, so the repeat call only clears the flag instead of showing the
                ' warning a second time.
                If done_mess Then
                    done_mess = False
                Else

                    Beep()
                    XtraMessageBox.Show("You must finish the load shedding first." & vbCrLf &
                                        "If you want to stop load shedding set up, press the ""Cancel""" & vbCrLf &
                                        "button next to the channel selection grid box." & vbCrLf &
                                        "This will finish setting load shedding and set the channels" & vbCrLf &
                                        "to the original settings.", "Load Sedding", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    done_mess = True
                    ribbonControl1.SelectedPage = RibbonPage3
                End If

            Else
                ' While DoingLoad is True, page changes are ignored, so page handling does not run
                ' while data is still loading.
                If DoingLoad = True Then Exit Sub
                ' The index of the newly selected page goes straight to Page_item_set, so the
                ' order of ribbon pages must match its Case numbers 0 to 8.
                Dim i As Integer = ribbonControl1.SelectedPage.PageIndex
                Page_item_set(i)
            End If

        Catch ex As Exception
            XtraMessageBox.Show("ribbonControl1_SelectedPageChanged" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the view for ribbon page PageIndex (0 to 8). For the three status pages it also
    ''' restarts the status countdown. Other values do nothing.
    ''' </summary>
    Sub Page_item_set(ByVal PageIndex As Integer)
        Try


            ' Creating the builder hooks it to DaGenInfoA, so the DaGenInfoA.Update calls in cases
            ' 0 and 1 can get generated commands without setting them by hand.
            Dim cb_GenInfo As OleDbCommandBuilder = New OleDbCommandBuilder(DaGenInfoA)
            ' wait is added to a base of 30 for the status countdown. It becomes 30 when a status
            ' page was already active and 0 otherwise.
            Dim wait As Integer = 30

            ' While SettingupMulti is above 0, no page is opened. The user is sent back to
            ' RibbonPage8, and Done_page stops the repeat event caused by that reassignment from
            ' warning again.
            If SettingupMulti > 0 Then
                If Done_page = True Then
                    Done_page = False
                Else
                    XtraMessageBox.Show("You must finish the setting up or canceling" & vbCrLf &
                                        "multi channels rooms display first.", "Load Sedding", MessageBoxButtons.OK,
                                        MessageBoxIcon.Exclamation)

                    Done_page = True
                    ribbonControl1.SelectedPage = RibbonPage8
                End If

            Else

                Select Case PageIndex
                    Case 0
                        ' Cases 0 to 5 set StatusToGetA to 0, which tells the status pages that no
                        ' status request is active. Pages 6, 7 and 8 use that to choose a shorter
                        ' countdown.
                        RibbonPageOpen = 0
                        StatusToGetA = 0


                        FRMConnect.BringToFront()
                        ' Column 3 of GenInfo row 0 stores the last opened page, and Update writes
                        ' it to the database at once. Only cases 0 and 1 save the page this way.
                        DsGenInfoA.Tables("GenInfo").Rows(0).Item(3) = PageIndex
                        DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                        FRMsetp.SendToBack()
                        FRMConnect.BringToFront()

                    Case 1
                        RibbonPageOpen = 1
                        StatusToGetA = 0
                        ' Opening the setpoint page closes the FrmStatusCA status view that case 8
                        ' shows.
                        FrmStatusCA.Close()

                        DsGenInfoA.Tables("GenInfo").Rows(0).Item(3) = PageIndex
                        DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                        FRMsetp.BringToFront()
                        FRMsetp.PanelSetpA32.Dock = DockStyle.Fill

                        ' The setpoint timer is started with a 10 interval, so FRMsetp's timer
                        ' handler runs shortly after the page opens.
                        FRMsetp.TimerSetpA.Interval = 10
                        FRMsetp.TimerSetpA.Enabled = True

                    Case 2
                        RibbonPageOpen = 2
                        StatusToGetA = 0


                        FRMloadshed.Show()
                        FRMloadshed.BringToFront()
                        FRMloadshed.Dock = DockStyle.Fill
                        FRMloadshed.PanelloadshedA.Dock = DockStyle.Fill

                        ' load shedding channel name check  only load the name list for the temp scan database that it is for
                        FRMloadshed.Tempscanid.Text = FRMConnect.TempScanDatabaseA.Text
                        ' LoadShedLoad runs after Tempscanid is set, so it reads the database name
                        ' that is current at this moment.
                        FRMloadshed.LoadShedLoad()


                    Case 3
                        RibbonPageOpen = 3
                        StatusToGetA = 0
                        FRMHistory.Show()
                        FRMHistory.BringToFront()
                        FRMHistory.Dock = DockStyle.Fill

                        ' BankNameNumber is called each time the history page is opened, not only
                        ' the first time.
                        FRMHistory.BankNameNumber()

                    Case 4
                        RibbonPageOpen = 4
                        StatusToGetA = 0

                        FrmPower.Show()
                        FrmPower.BringToFront()
                        FrmPower.Dock = DockStyle.Fill
                        ' SelectCurrent runs after the form is shown and docked, so it works on
                        ' the visible form.
                        FrmPower.SelectCurrent()

                    Case 5
                        RibbonPageOpen = 5
                        StatusToGetA = 0
                        FrmAlarm.Show()
                        FrmAlarm.BringToFront()
                        FrmAlarm.Dock = DockStyle.Fill

                    Case 6
                        ' Pages 6 and 8 show opposite radio groups on FrmPanel: RadioGroup1 for
                        ' this page and RadioGroup2 for page 8.
                        FrmPanel.RadioGroup2.Visible = False
                        FrmPanel.RadioGroup1.Visible = True

                        RibbonPageOpen = 6
                        If TempScanConA = True Then
                            ' a20 and name all channels
                            Select Case StatusToGetA
                                ' StatusToGetA is still the value left by the previous page.
                                ' Coming from page 7 (value 2) gives wait 30 and a countdown of
                                ' 60, while coming from page 3 (value 0) gives wait 0 and a
                                ' countdown of 30.
                                Case 1, 2, 3
                                    wait = 30
                                Case Else
                                    wait = 0
                            End Select

                            ' The values 1, 2 and 3 belong to pages 6, 7 and 8. When not
                            ' connected, StatusToGetA keeps its old value because this block is
                            ' skipped.
                            StatusToGetA = 1

                            ' The timer is disabled before its interval changes and enabled
                            ' afterwards, so the new interval starts counting fresh.
                            ' StatusDelayCount is given the same starting value.
                            StatusTimerA.Enabled = False
                            StatusTimerA.Interval = 30 + wait
                            StatusDelayCount = 30 + wait
                            StatusTimerA.Enabled = True

                            ' The countdown editor's range runs from 0 to the new start value, so
                            ' the displayed value 30 + wait always fits within it.
                            BarButtonItemA102Edit.Maximum = 30 + wait
                            BarButtonItemA102Edit.Minimum = 0
                            BarButtonItemA102.EditValue = 30 + wait

                        End If
                        FrmStatusRA.Show()
                        FrmStatusRA.BringToFront()
                        FrmStatusRA.Dock = DockStyle.Fill
                        ' Connected status pages start as "Stopped". Without a connection the
                        ' label reads "Not Avail." and the countdown shows 0, because the timer
                        ' block above was skipped.
                        If TempScanConA = True Then
                            BarEditItem11Edit.Appearance.BackColor = ColourDaily1
                            BarEditItem11Edit.Appearance.ForeColor = BlackColor
                            BarEditItem11.EditValue = "Stopped"
                        Else
                            BarEditItem11Edit.Appearance.BackColor = ColourDaily3
                            BarEditItem11Edit.Appearance.ForeColor = BlackColor
                            BarEditItem11.EditValue = "Not Avail."
                            BarButtonItemA116.EditValue = ""
                            BarButtonItemA102.EditValue = 0
                        End If
                        ' The channel heading index is reset to 0 before Display_Rooms, so the
                        ' room display starts from its first heading.
                        StatusRAChannelHeading = 0
                        FrmStatusRA.Display_Rooms()

                    Case 7
                        RibbonPageOpen = 7

                        If TempScanConA = True Then
                            ' a20 and name all channels
                            Select Case StatusToGetA
                                Case 1, 2, 3
                                    wait = 30
                                Case Else
                                    wait = 0
                            End Select

                            ' Same countdown rule as page 6, but with StatusToGetA set to 2 and
                            ' the A103 editor, so switching between status pages lengthens the
                            ' countdown to 60.
                            StatusToGetA = 2
                            StatusTimerA.Enabled = False
                            StatusTimerA.Interval = 30 + wait
                            StatusDelayCount = 30 + wait
                            StatusTimerA.Enabled = True

                            BarButtonItemA103Edit.Maximum = 30 + wait
                            BarButtonItemA103Edit.Minimum = 0
                            BarButtonItemA103.EditValue = 30 + wait
                        End If
                        FrmMultiRoomA.Show()
                        FrmMultiRoomA.BringToFront()
                        FrmMultiRoomA.Dock = DockStyle.Fill
                        If TempScanConA = True Then
                            BarEditItem12Edit.Appearance.BackColor = ColourDaily1
                            BarEditItem12Edit.Appearance.ForeColor = BlackColor
                            BarEditItem12.EditValue = "Stopped"
                        Else
                            BarEditItem12Edit.Appearance.BackColor = ColourDaily3
                            BarEditItem12Edit.Appearance.ForeColor = BlackColor
                            BarEditItem12.EditValue = "Not Avail."
                            BarButtonItemA117.EditValue = ""
                            BarButtonItemA103.EditValue = 0
                        End If
                        MultiRAChannelHeading = 0
                        FrmMultiRoomA.Display_Rooms()

                    Case 8
                        FrmPanel.RadioGroup2.Visible = True
                        FrmPanel.RadioGroup1.Visible = False
                        ' FrmStatusCA is made an MDI child of this form and docked before Show, so
                        ' it opens inside the main window. Unlike pages 6 and 7, no Display_Rooms
                        ' call follows.
                        FrmStatusCA.MdiParent = Me
                        FrmStatusCA.Dock = DockStyle.Fill

                        RibbonPageOpen = 8
                        If TempScanConA = True Then
                            ' a20 and name all channels
                            Select Case StatusToGetA
                                Case 1, 2, 3
                                    wait = 30
                                Case Else
                                    wait = 0
                            End Select

                            ' Page 8 uses StatusToGetA 3 and the A104 countdown editor, with the
                            ' same 30 or 60 start value as the other status pages.
                            StatusToGetA = 3
                            StatusTimerA.Enabled = False
                            StatusTimerA.Interval = 30 + wait
                            StatusDelayCount = 30 + wait
                            StatusTimerA.Enabled = True

                            BarButtonItemA104Edit.Maximum = 30 + wait
                            BarButtonItemA104Edit.Minimum = 0
                            BarButtonItemA104.EditValue = 30 + wait
                        End If

                        FrmStatusCA.Show()
                        FrmStatusCA.BringToFront()
                        FrmStatusCA.Dock = DockStyle.Fill
                        If TempScanConA = True Then

                            BarEditItem13Edit.Appearance.BackColor = ColourDaily1
                            BarEditItem13Edit.Appearance.ForeColor = BlackColor
                            BarEditItem13.EditValue = "Stopped"
                        Else
                            BarEditItem13Edit.Appearance.BackColor = ColourDaily3
                            BarEditItem13Edit.Appearance.ForeColor = BlackColor
                            BarEditItem13.EditValue = "Not Avail."
                            BarButtonItemA118.EditValue = ""
                            BarButtonItemA104.EditValue = 0
                        End If
                        ' Only the heading index is reset for this page. Any other values of
                        ' PageIndex skip every case and change nothing.
                        StatusPAChannelHeading = 0
                End Select

            End If

        Catch ex As Exception
            XtraMessageBox.Show("ribbonControl1_SelectedPageChanged" & vbCrLf & ex.Message)
        End Try

    End Sub

#End Region

#Region "Bar arrowsP"

    ''' <summary>
    ''' Both P buttons share this handler, and their number is read from their name, so a renamed
    ''' button changes or breaks the number it sends.
    ''' </summary>
    Private Sub BarButtonItemP(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemP01.ItemClick, BarButtonItemP02.ItemClick
        If DoingLoad = True Then Exit Sub
        Try


            Dim namebutton As String = e.Item.Name.ToString
            Dim P_index As Integer
            ' "BarButtonItem" is 13 characters long, so positions 15 and 16 are the digits after
            ' "P": "BarButtonItemP02" gives "02", which becomes 2. A name without digits there
            ' makes the conversion throw, and the exception is caught below.
            P_index = Convert.ToInt16(Mid(namebutton, 15, 2))
            Bar_item_setP(P_index)

        Catch ex As Exception
            XtraMessageBox.Show("BarButtonItemP" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches FRMConnect between its A32 and P32 panels and saves the choice. A_32_BarOpen and
    ''' P_32_BarOpen are set so only one of them is 1.
    ''' </summary>
    Sub Bar_item_setP(ByVal PanelNumber As Integer)
        Try


            ' Creating the builder hooks it to DaGenInfoA, so the Update calls below can save the
            ' GenInfo row.
            Dim cb_GenInfo As OleDbCommandBuilder = New OleDbCommandBuilder(DaGenInfoA)


            Select Case PanelNumber

                Case 1
                    ' Panel 1 makes PanelConnectA32 visible and fills the form with it while
                    ' hiding P32. Panel 2 below does the opposite.
                    A_32_BarOpen = 1
                    P_32_BarOpen = 0

                    FRMConnect.BringToFront()

                    FRMConnect.PanelConnectA32.Visible = True
                    FRMConnect.PanelConnectA32.Dock = DockStyle.Fill
                    FRMConnect.PanelConnectP32.Visible = False


                    ' Column 2 of GenInfo row 0 stores the selected panel number, written to the
                    ' database straight away. Column 3 is used for the page index instead.
                    DsGenInfoA.Tables("GenInfo").Rows(0).Item(2) = PanelNumber
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                Case 2
                    A_32_BarOpen = 0
                    P_32_BarOpen = 1

                    FRMConnect.BringToFront()

                    FRMConnect.PanelConnectP32.Visible = True
                    FRMConnect.PanelConnectP32.Dock = DockStyle.Fill
                    FRMConnect.PanelConnectA32.Visible = False


                    DsGenInfoA.Tables("GenInfo").Rows(0).Item(2) = PanelNumber
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                ' Panel 3, and any other number, leaves the panels, flags and GenInfo unchanged.
                Case 3
            End Select


        Catch ex As Exception
            XtraMessageBox.Show("Bar_item_setP" & vbCrLf & ex.Message)
        End Try
    End Sub

#End Region

#Region "Bar arrowsA-32 Channels"

    ''' <summary>
    ''' All these A buttons share one handler. Each button's number comes from its name rather than
    ''' from a lookup table, so adding a button means naming it with the digits Bar_item_setA
    ''' expects.
    ''' </summary>
    Private Sub BarButtonItemA(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemA01.ItemClick,
        BarButtonItemA02.ItemClick, BarButtonItemA03.ItemClick, BarButtonItemA04.ItemClick, BarButtonItemA05.ItemClick,
        BarButtonItemA06.ItemClick, BarButtonItemA07.ItemClick, BarButtonItemA08.ItemClick, BarButtonItemA09.ItemClick,
        BarButtonItemA10.ItemClick, BarButtonItemA11.ItemClick, BarButtonItemA12.ItemClick, BarButtonItemA13.ItemClick, BarButtonItemA14.ItemClick,
        BarButtonItemA15.ItemClick, BarButtonItemA19.ItemClick, BarButtonItemA16.ItemClick, BarButtonItemA20.ItemClick,
        BarButtonItemA22.ItemClick, BarButtonItemA23.ItemClick, BarButtonItemA24.ItemClick,
        BarButtonItemA25.ItemClick, BarButtonItemA17.ItemClick, BarButtonItemA18.ItemClick, BarButtonItemA26.ItemClick, BarButtonItemA28.ItemClick,
        BarButtonItemA30.ItemClick, BarButtonItemA29.ItemClick, BarButtonItemA31.ItemClick, BarButtonItemA33.ItemClick, BarButtonItemA46.ItemClick,
        BarButtonItemA45.ItemClick, BarButtonItemA054.ItemClick, BarButtonItemA055.ItemClick, BarButtonItemA056.ItemClick, BarButtonItemA059.ItemClick,
        BarButtonItemA060.ItemClick, BarButtonItemA061.ItemClick, BarButtonItemA057.ItemClick, BarButtonItemA058.ItemClick, BarButtonItemA062.ItemClick, BarButtonItemA063.ItemClick, BarButtonItemA064.ItemClick, BarButtonItemA065.ItemClick, BarButtonItemA066.ItemClick, BarButtonItemA067.ItemClick,
        BarButtonItemA068.ItemClick, BarButtonItemA071.ItemClick, BarButtonItemA085.ItemClick, BarButtonItemA086.ItemClick, BarButtonItemA087.ItemClick, BarButtonItemA090.ItemClick, BarButtonItemA091.ItemClick, BarButtonItemA092.ItemClick, BarButtonItemA093.ItemClick, BarButtonItemA094.ItemClick, BarButtonItemA097.ItemClick, BarButtonItemA098.ItemClick, BarButtonItemA100.ItemClick,
        BarButtonItemA101.ItemClick, BarButtonItemA120.ItemClick, BarButtonItemA121.ItemClick, BarButtonItemA130.ItemClick, BarButtonItemA131.ItemClick,
        BarButtonItemA132.ItemClick, BarButtonItemA133.ItemClick, BarButtonItemA134.ItemClick, BarButtonItemA500.ItemClick, BarButtonItemA140.ItemClick, BarButtonItemA141.ItemClick, BarButtonItemA142.ItemClick,
        BarButtonItemA145.ItemClick, BarButtonItemA146.ItemClick, BarButtonItemA147.ItemClick, BarButtonItemA143.ItemClick, BarButtonItemA150.ItemClick,
        BarButtonItemA151.ItemClick, BarButtonItemA152.ItemClick, BarButtonItemA153.ItemClick, BarButtonItemA154.ItemClick, BarButtonItemA155.ItemClick,
        BarButtonItemA156.ItemClick, BarButtonItemA490.ItemClick, BarButtonItemA491.ItemClick,
        BarButtonItemA492.ItemClick, BarButtonItemA494.ItemClick, BarButtonItemA493.ItemClick
        ' Clicks are ignored while DoingLoad is True, in the same way as for page changes and the
        ' P buttons.
        If DoingLoad = True Then Exit Sub
        Try


            Dim namebutton As String = e.Item.Name.ToString
            ' BarButtonItemA01
            Dim A_index As Integer

            ' Up to three characters are taken after "BarButtonItemA": "BarButtonItemA054" gives
            ' "054", which becomes 54. The two-digit "BarButtonItemA01" gives "01", which becomes
            ' 1, and "BarButtonItemA500" gives 500.
            A_index = Convert.ToInt16(Mid(namebutton, 15, 3))
            Bar_item_setA(A_index)

        Catch ex As Exception
            XtraMessageBox.Show("BarButtonItemA" & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Changing the editor value of A32 triggers the same action as the number 32, using a fixed
    ''' number instead of reading it from the name.
    ''' </summary>
    Private Sub BarButtonItemA32_EditValueChanged(sender As Object, e As EventArgs) Handles BarButtonItemA32.EditValueChanged
        Try
            Bar_item_setA(32)
        Catch ex As Exception
            XtraMessageBox.Show("BarButtonItemA32_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A23 is also in the click handler's list, so both a click and an edit value change lead to
    ''' Bar_item_setA(23).
    ''' </summary>
    Private Sub BarButtonItemA23_EditValueChanged(sender As Object, e As EventArgs) Handles BarButtonItemA23.EditValueChanged
        Try
            Bar_item_setA(23)
        Catch ex As Exception
            XtraMessageBox.Show("BarButtonItemA23_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A066 is also handled on click, where "066" becomes 66, so both events send the same number.
    ''' </summary>
    Private Sub BarButtonItemA066_EditValueChanged(sender As Object, e As EventArgs) Handles BarButtonItemA066.EditValueChanged
        Try
            Bar_item_setA(66)
        Catch ex As Exception
            XtraMessageBox.Show("BarButtonItemA066_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub


#End Region

End Class
