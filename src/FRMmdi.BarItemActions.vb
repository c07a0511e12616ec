' Routes ribbon and bar item clicks, each identified by an integer, to actions on the main
' window's child forms: the setup grid, load shedding, history, power, alarm, room status,
' compensation status and multi-room setup, plus help files and a colour dialog. Several actions
' also save a view choice into the in-memory GenInfo table and write it back through DaGenInfoA at
' once. State is shared through module-level flags such as DisplayingA, ResettoChan1,
' DoingLoadShed and StopLoad, which later clicks read. Picking a skin in the gallery starts a
' one-shot timer, and its tick saves the skin name and pushes the new editor back colour to the
' setup form.
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.ColorWheel
Imports DevExpress.XtraPrintingLinks

Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs the action for one item number. Numbers with no matching case, and the many empty
    ''' cases, do nothing except the closing TextEditColourTest update. Any exception is caught and
    ''' shown in a message box that names this method.
    ''' </summary>
    Sub Bar_item_setA(ByVal ItemNumber As Integer)
        Try
            ' The command builder attaches itself to DaGenInfoA and supplies the update command
            ' used by the DaGenInfoA.Update calls in cases 100, 101, 120, 121, 134, 141 and 153.
            ' It is not referenced again after this line.
            Dim cb As New OleDbCommandBuilder(DaGenInfoA)

            ' A pending load-shed cancel returns DoingLoadShed to 0 before any case runs, so cases
            ' 10 to 13 below see the idle state and none of them is refused.
            If CancelLoadShedPressed Then
                DoingLoadShed = 0
                CancelLoadShedPressed = False
            End If

            ' Load-shed sequence kept by DoingLoadShed: case 10 sets 1, case 11 sets 2, case 12
            ' sets 3 and case 13 sets 4. While the value is 2, only case 12 proceeds and cases 10,
            ' 11 and 13 just beep. Case 12 proceeds only at 2. For example, pressing 11 and then
            ' 13 beeps, while pressing 11 and then 12 finishes the setup.
            Select Case ItemNumber

                ' Cases 1, 2 and 5 show the same row range with column 1 visible. Only the panel
                ' shown and the DisplayingA value (0, 1 or 4) differ between them.
                Case 1
                    Me.FRMsetp.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Default
                    Me.FRMsetp.PanelA001.Visible = True
                    Me.FRMsetp.PanelA002.Visible = False
                    Me.FRMsetp.PanelA003.Visible = False
                    Me.FRMsetp.PanelA004.Visible = False
                    Me.FRMsetp.PanelA005.Visible = False
                    Me.FRMsetp.GridView1.Columns.Item(1).Visible = True
                    Me.FRMsetp.GroupControl2.Visible = True
                    DisplayingA = 0
                    ' Keeps rows whose ID is at most 216. Cases 3 and 4 switch to 217–243 and
                    ' 244–258, so the three ranges never overlap.
                    Me.FRMsetp.GridView1.ActiveFilterString = "[ID] < 217"
                    Me.FRMsetp.GridView1.RefreshData()

                    Me.FRMsetp.GridView1.Columns.Item(24).Caption = "Channel No."

                    ' ResettoChan1 is raised by cases 3, 4 and 5. Returning to case 1 or 2 after
                    ' any of them puts the selection back on the first channel and reruns SetupA
                    ' once, then clears the flag so later visits keep the current channel.
                    If ResettoChan1 Then
                        ResettoChan1 = False
                        SetpChanSelA = 0

                        ' SetpChanSelA counts from 0 while the editor shows a count from 1, so
                        ' channel index 0 appears as 1.
                        Me.FRMsetp.SetpChanSelTA.EditValue = SetpChanSelA + 1
                        FRMsetp.SetupA()
                    End If
                    ' Restores the grid focus to the stored row handle in every visit, whether or
                    ' not the channel was reset.
                    FRMsetp.GridView1.FocusedRowHandle = LastChanSelected

                Case 2
                    Me.FRMsetp.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Default

                    Me.FRMsetp.PanelA001.Visible = False
                    Me.FRMsetp.PanelA002.Visible = True
                    Me.FRMsetp.PanelA003.Visible = False
                    Me.FRMsetp.PanelA004.Visible = False
                    Me.FRMsetp.PanelA005.Visible = False
                    Me.FRMsetp.GridView1.Columns.Item(1).Visible = True
                    Me.FRMsetp.GroupControl2.Visible = True
                    DisplayingA = 1
                    Me.FRMsetp.GridView1.ActiveFilterString = "[ID] < 217"
                    Me.FRMsetp.GridView1.RefreshData()

                    Me.FRMsetp.GridView1.Columns.Item(24).Caption = "Channel No."

                    If ResettoChan1 Then
                        ResettoChan1 = False
                        SetpChanSelA = 0

                        Me.FRMsetp.SetpChanSelTA.EditValue = SetpChanSelA + 1
                        FRMsetp.SetupA()
                    End If
                    FRMsetp.GridView1.FocusedRowHandle = LastChanSelected

                Case 3
                    ' In cases 3 and 4, cell editors open only on mouse-up, column 1 is hidden,
                    ' and DoingLoad stays True from before the refilter until after SetupA and the
                    ' caption change.
                    Me.FRMsetp.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp

                    Me.FRMsetp.PanelA001.Visible = False
                    Me.FRMsetp.PanelA002.Visible = False
                    Me.FRMsetp.PanelA003.Visible = True
                    Me.FRMsetp.PanelA004.Visible = False
                    Me.FRMsetp.PanelA005.Visible = False
                    DoingLoad = True
                    Me.FRMsetp.GridView1.Columns.Item(1).Visible = False
                    Me.FRMsetp.GroupControl2.Visible = True

                    ' Focusing row 1 and then row 0 makes the grid register an actual focus change
                    ' that ends on row 0, even when row 0 was already focused.
                    Me.FRMsetp.GridView1.FocusedRowHandle = 1
                    Me.FRMsetp.GridView1.FocusedRowHandle = 0

                    Me.FRMsetp.GridView1.ActiveFilterString = "[ID] > 216 And [ID] < 244"
                    Me.FRMsetp.GridView1.RefreshData()
                    Me.FRMsetp.GridView1.FocusedRowHandle = 217
                    ' Arms the channel reset that the next case 1 or 2 performs.
                    ResettoChan1 = True
                    DisplayingA = 2
                    FRMsetp.SetupA()

                    ' Column 24 is captioned "Select Channel" only in cases 3 and 4. Cases 1 and 2
                    ' put back "Channel No.", and case 5 leaves whichever caption was last set.
                    Me.FRMsetp.GridView1.Columns.Item(24).Caption = "Select Channel"

                    DoingLoad = False

                Case 4
                    Me.FRMsetp.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp

                    Me.FRMsetp.PanelA001.Visible = False
                    Me.FRMsetp.PanelA002.Visible = False
                    Me.FRMsetp.PanelA003.Visible = False
                    Me.FRMsetp.PanelA004.Visible = True
                    Me.FRMsetp.PanelA005.Visible = False
                    DoingLoad = True
                    Me.FRMsetp.GridView1.Columns.Item(1).Visible = False
                    Me.FRMsetp.GroupControl2.Visible = True

                    Me.FRMsetp.GridView1.ActiveFilterString = "[ID] > 243 And [ID] < 259"
                    Me.FRMsetp.GridView1.RefreshData()

                    Me.FRMsetp.GridView1.FocusedRowHandle = 244
                    Me.FRMsetp.GridView1.FocusedRowHandle = 1
                    Me.FRMsetp.GridView1.FocusedRowHandle = 0

                    ResettoChan1 = True
                    DisplayingA = 3
                    FRMsetp.SetupA()

                    Me.FRMsetp.GridView1.Columns.Item(24).Caption = "Select Channel"

                    DoingLoad = False

                Case 5
                    Me.FRMsetp.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Default
                    Me.FRMsetp.PanelA001.Visible = False
                    Me.FRMsetp.PanelA002.Visible = False
                    Me.FRMsetp.PanelA003.Visible = False
                    Me.FRMsetp.PanelA004.Visible = False
                    Me.FRMsetp.PanelA005.Visible = True
                    ' Case 5 is the only view that hides GroupControl2. It also neither calls
                    ' SetupA nor changes the column 24 caption.
                    Me.FRMsetp.GroupControl2.Visible = False
                    Me.FRMsetp.GridView1.Columns.Item(1).Visible = True
                    DisplayingA = 4
                    Me.FRMsetp.GridView1.ActiveFilterString = "[ID] < 217"
                    Me.FRMsetp.GridView1.RefreshData()

                    Me.FRMsetp.GridView1.FocusedRowHandle = 1
                    Me.FRMsetp.GridView1.FocusedRowHandle = 0


                    ResettoChan1 = True

                Case 6
                    ' Cases 6 to 9 clear StopLoad before starting a transfer. The *_all flag
                    ' chooses a single channel or all channels, the "all" variants zero their
                    ' counter first, and only downloads raise the downloading flag.
                    StopLoad = False
                    upload_all = False
                    Me.FRMsetp.ChanUpload()
                    DisplayingA = 5

                Case 7
                    StopLoad = False
                    upload_all = True
                    upload_count = 0
                    Me.FRMsetp.ChanallUpload()
                    DisplayingA = 6

                Case 8
                    StopLoad = False
                    download_all = False
                    downloading = True
                    Me.FRMsetp.ChanDownload()
                    DisplayingA = 7

                Case 9
                    StopLoad = False
                    download_all = True
                    download_count = 0
                    downloading = True

                    Me.FRMsetp.ChanallDownload()
                    DisplayingA = 8



                Case 10
                    ' Refused while a load-shed setup is in progress (state 2).
                    If DoingLoadShed = 2 Then
                        Beep()
                    Else
                        FRMloadshed.SendtoTempScan()
                        DoingLoadShed = 1
                        DisplayingA = 9
                    End If
                Case 11
                    If DoingLoadShed = 2 Then
                        Beep()
                    Else
                        FRMloadshed.SetupLoadShed()
                        DoingLoadShed = 2
                        DisplayingA = 10
                    End If
                Case 12
                    If Not DoingLoadShed = 2 Then
                        Beep()
                    Else
                        ' Only reachable straight after case 11 has put the state at 2, unless a
                        ' cancel or another step changed it in between.
                        FRMloadshed.FinishLoadShedSetup()

                        DoingLoadShed = 3

                        DisplayingA = 11
                    End If

                Case 13
                    If DoingLoadShed = 2 Then
                        Beep()
                    Else
                        FRMloadshed.PrintLoadShedSetting()
                        DoingLoadShed = 4
                        DisplayingA = 12
                    End If
                Case 14
                    FRMHistory.UploadNew()


                Case 15
                    FRMHistory.UploadAll()

                Case 16
                    FRMHistory.SelectChannels()

                Case 17
                    ' Showing the history chart unchecks the chart-ribbon item and hides that
                    ' ribbon, so the chart ribbon always starts hidden when the chart appears.
                    ' ShowHideGraph runs in both branches.
                    If BarButtonItemA17.Checked Then
                        HistoryShowChart = True
                        BarButtonItemA18.Checked = False
                        FRMHistory.RibbonChartHistoryA.Hide()
                    Else
                        HistoryShowChart = False
                    End If
                    FRMHistory.ShowHideGraph()
                Case 18
                    ' The chart ribbon may only be toggled while the chart item is checked. On
                    ' refusal the ribbon item is set checked and Exit Sub skips the closing
                    ' TextEditColourTest update.
                    If Not BarButtonItemA17.Checked Then
                        XtraMessageBox.Show("You cannot display the chart Ribbon when the chart is not displayed." & vbCrLf & "Click the ""Show/Hide"" chart to display trhe Chart first.", "Not Allowed", MessageBoxButtons.OK)
                        BarButtonItemA18.Checked = True
                        Exit Sub
                    End If

                    ' HistoryShowChartRibbon mirrors the item's checked state before
                    ' ShowHideGraphRibbon applies it.
                    If BarButtonItemA18.Checked Then
                        HistoryShowChartRibbon = True
                    Else
                        HistoryShowChartRibbon = False
                    End If
                    FRMHistory.ShowHideGraphRibbon()

                Case 19
                    FRMHistory.QuickPrint()

                Case 20

                    FRMHistory.ClearTempScan()

                Case 21

                Case 22
                    FRMHistory.ConvertMdb()
                Case 23
                    FRMHistory.OpenSaved()
                Case 24
                    FRMHistory.DeleteSaved()
                Case 25
                    FRMHistory.SaveTable()
                Case 26
                    FRMHistory.Shading()


                Case 27

                Case 28
                    FRMHistory.PreviewPrint()

                Case 29

                Case 30

                Case 31

                Case 32
                    FRMHistory.CrossHairOptions()

                Case 33
                    FRMHistory.HistoryZoomResetA()

                Case 34

                Case 35

                Case 36
                Case 37
                Case 38
                Case 39
                Case 40
                Case 41
                Case 42
                Case 43
                Case 44

                Case 45
                    FRMHistory.HistoryMarkersOn()

                Case 46
                    FRMHistory.HistoryLegendDisplay()

                Case 47

                Case 48
                Case 49
                Case 50
                Case 51
                Case 52
                Case 53
                Case 54
                    FrmPower.UploadNew()

                Case 55
                    FrmPower.UploadAll()

                Case 56
                    FrmPower.PowerMarkersOn()

                Case 57
                    ' Same chart and chart-ribbon rules as cases 17 and 18, applied to the power
                    ' form and its own flags and items.
                    If BarButtonItemA057.Checked Then
                        PowerShowChart = True
                        BarButtonItemA058.Checked = False
                        FrmPower.RibbonChartPowerA.Hide()
                    Else
                        PowerShowChart = False
                    End If
                    FrmPower.ShowHideGraph()


                Case 58

                    ' Refused unless the power chart item is checked. As in case 18, Exit Sub
                    ' skips the final statement of the method.
                    If Not BarButtonItemA057.Checked Then
                        XtraMessageBox.Show("You cannot display the chart Ribbon when the chart is not displayed." & vbCrLf & "Click the ""Show/Hide"" chart to display the Chart first.", "Not Allowed", MessageBoxButtons.OK)
                        BarButtonItemA058.Checked = True

                        Exit Sub
                    End If

                    If BarButtonItemA058.Checked Then
                        PowerShowChartRibbon = True
                    Else
                        PowerShowChartRibbon = False
                    End If


                    FrmPower.ShowHideGraphRibbon()

                Case 59
                    FrmPower.PowerLegendDisplay()

                Case 60
                    FrmPower.PowerZoomResetA()

                Case 61
                    FrmPower.QuickPrint()
                Case 62
                    FrmPower.PreviewPrint()
                Case 63
                    FrmPower.ClearTempScan()
                Case 64
                    FrmPower.ConvertMdb()
                Case 65
                Case 66
                    FrmPower.OpenSaved()
                Case 67
                    FrmPower.DeleteSaved()
                Case 68
                    FrmPower.SaveTable()
                Case 69

                Case 70

                Case 71
                    FrmPower.Shading()

                Case 72
                Case 73
                Case 74
                Case 75
                Case 76
                Case 77
                Case 78
                Case 79
                Case 80
                Case 81
                Case 82

                Case 83

                Case 84
                ' The item number itself is passed on, so LPTSelect receives 85, 86 or 87 and can
                ' tell which of the three items was clicked.
                Case 85, 86, 87
                    FRMHistory.LPTSelect(ItemNumber)


                Case 88

                Case 89

                Case 90
                    ' DoingAlarmAllOld is False for uploading only new alarms (case 90) and True
                    ' for uploading all of them (case 91), and is set before the upload call.
                    DoingAlarmAllOld = False
                    FrmAlarm.UploadNew()
                Case 91
                    DoingAlarmAllOld = True
                    FrmAlarm.UploadAll()

                Case 92
                    FrmAlarm.QuickPrint()
                Case 93
                    FrmAlarm.PreviewPrint()
                Case 94
                    FrmAlarm.ClearTempScan()

                Case 95


                Case 96


                Case 97
                    FrmAlarm.Shading()

                Case 98
                    FrmAlarm.ClearDatabase()
                Case 99

                Case 100
                    FrmStatusRA.StatusRoomStandardA.BringToFront()
                    FrmStatusRA.StatusRoomStandardA.Visible = True
                    FrmStatusRA.StatusRoomGraphicA.Visible = False
                    ' Row 11, column 1 of GenInfo records the room status view: 0 for standard
                    ' (case 100) and 1 for graphic (cases 101 and 141). It is written to the
                    ' database immediately, and RibbonPageGroup56 is enabled only in the graphic
                    ' view.
                    DsGenInfoA.Tables("GenInfo").Rows.Item(11).Item(1) = 0
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                    Me.RibbonPageGroup56.Enabled = False


                Case 101
                    FrmStatusRA.StatusRoomGraphicA.BringToFront()
                    FrmStatusRA.StatusRoomGraphicA.Visible = True
                    FrmStatusRA.StatusRoomStandardA.Visible = False
                    DsGenInfoA.Tables("GenInfo").Rows.Item(11).Item(1) = 1
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")

                    Me.RibbonPageGroup56.Enabled = True


                Case 102
                Case 103
                Case 104
                Case 105
                Case 106
                Case 107
                Case 108
                Case 109
                Case 110

                Case 111
                Case 112
                Case 113
                Case 114
                Case 115
                Case 116
                Case 117
                Case 118
                Case 119

                Case 120
                    ' TempCompGraphic, the visible panel and row 12, column 1 of GenInfo are kept
                    ' in step: 0 for PanelControl1, 1 for PanelControl2 and 2 for PanelControl3.
                    ' RibbonPageGroup63 is enabled only in mode 1.
                    TempCompGraphic = 0
                    FrmStatusCA.PanelControl1.Visible = True
                    FrmStatusCA.PanelControl2.Visible = False
                    FrmStatusCA.PanelControl3.Visible = False
                    DsGenInfoA.Tables("GenInfo").Rows.Item(12).Item(1) = 0
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                    Me.RibbonPageGroup63.Enabled = False
                Case 121
                    TempCompGraphic = 1

                    FrmStatusCA.PanelControl1.Visible = False
                    FrmStatusCA.PanelControl2.Visible = True
                    FrmStatusCA.PanelControl3.Visible = False
                    DsGenInfoA.Tables("GenInfo").Rows.Item(12).Item(1) = 1
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                    Me.RibbonPageGroup63.Enabled = True

                Case 122
                Case 123
                Case 124
                Case 125
                Case 126
                Case 127
                Case 128
                Case 129
                Case 130
                    FrmMultiRoomA.StartSetup()

                Case 131
                    FrmMultiRoomA.FinishSetup()

                Case 132
                    FrmMultiRoomA.DeleteLastSelection()

                Case 133
                    FrmMultiRoomA.CancelSelection()

                Case 134
                    TempCompGraphic = 2
                    FrmStatusCA.PanelControl1.Visible = False
                    FrmStatusCA.PanelControl2.Visible = False
                    FrmStatusCA.PanelControl3.Visible = True
                    DsGenInfoA.Tables("GenInfo").Rows.Item(12).Item(1) = 2
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                    Me.RibbonPageGroup63.Enabled = False


                Case 135
                Case 136
                Case 137
                Case 138
                Case 139
                Case 140
                    FrmStatusRA.LockPanels()

                Case 141
                    ' After unlocking, the room status form is forced into the graphic view, and
                    ' that choice (1) is saved to GenInfo just as case 101 does. RibbonPageGroup56
                    ' is left as it was.
                    FrmStatusRA.UnLockPanels()

                    FrmStatusRA.StatusRoomGraphicA.BringToFront()
                    FrmStatusRA.StatusRoomGraphicA.Visible = True
                    FrmStatusRA.StatusRoomStandardA.Visible = False
                    DsGenInfoA.Tables("GenInfo").Rows.Item(11).Item(1) = 1
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                Case 142
                    FrmStatusRA.SavePanels()

                Case 143
                    FrmStatusRA.DeletePanel()

                Case 144

                Case 145
                    TabNamesRC = True
                    ' TabNamesRC tells the shared tab-names dialog which form it is editing: True
                    ' here for room status, False in case 154 for compensation status. It must be
                    ' set before the modal ShowDialog call.
                    FrmTabNames.ShowDialog()

                Case 146
                    FrmStatusRA.QuickPrint()

                Case 147
                    FrmStatusRA.PreviewPrint()

                Case 148

                Case 149

                Case 150
                    FrmStatusCA.QuickPrint()

                Case 151
                    FrmStatusCA.PreviewPrint()

                Case 152
                    ' Locking the compensation panels re-enables the three view-mode items (120,
                    ' 121, 134) that case 153 disables.
                    FrmStatusCA.LockPanels()
                    Me.BarButtonItemA134.Enabled = True
                    Me.BarButtonItemA120.Enabled = True
                    Me.BarButtonItemA121.Enabled = True
                Case 153
                    ' Item 121 is clicked while it is still enabled, before unlocking and before
                    ' the three view items are disabled. Row 12 is then saved as 1, matching mode
                    ' 1, but unlike case 121 this case leaves RibbonPageGroup63 disabled.
                    Me.BarButtonItemA121.PerformClick()

                    FrmStatusCA.UnLockPanels()

                    Me.BarButtonItemA134.Enabled = False
                    Me.BarButtonItemA120.Enabled = False
                    Me.BarButtonItemA121.Enabled = False
                    DsGenInfoA.Tables("GenInfo").Rows.Item(12).Item(1) = 1
                    DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                    Me.RibbonPageGroup63.Enabled = False

                Case 154
                    TabNamesRC = False
                    FrmTabNames.ShowDialog()

                Case 155
                    FrmStatusCA.SavePanels()
                Case 156
                    FrmStatusCA.DeletePanel()
                Case 490

                    ' Help and document paths are built from CurDir, the process's current working
                    ' directory, so they resolve only when that directory holds the files.
                    ' Process.Start opens each file with its associated program.
                    If File.Exists(CurDir() & "\help\Default.htm") Then
                        System.Diagnostics.Process.Start(CurDir() & "\help\Default.htm")
                    Else
                        XtraMessageBox.Show("The file Default.htm does not exist,", "No File", MessageBoxButtons.OK)
                    End If
                Case 491
                    If File.Exists(CurDir() & "\a-32.pdf") Then
                        System.Diagnostics.Process.Start(CurDir() & "\a-32.pdf")
                    Else
                        XtraMessageBox.Show("The file a-32.pdf does not exist,", "No File", MessageBoxButtons.OK)
                    End If

                Case 492
                    FrmSplash.Show()

                Case 493
                    FRMHistory.ClearDataHistory()

                Case 494
                    FrmPower.ClearDataPower()

                Case 495
                Case 496
                Case 497
                Case 498
                Case 499
                Case 500
                    ' The colour wheel dialog opens modally, centred on this main window.
                    Dim ColourWheel1 As New ColorWheelForm
                    ColourWheel1.StartPosition = FormStartPosition.CenterParent
                    ColourWheel1.ShowDialog(Me)

            End Select
            ' Runs after every case that completes. It is skipped only by the Exit Sub refusals in
            ' cases 18 and 58 and by exceptions, and it shows the current speed value.
            TextEditColourTest.Text = Convert.ToString(speed)
        Catch ex As Exception
            XtraMessageBox.Show("Bar_item_setA" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The history colours are read right away, but saving the skin name and reapplying editor
    ''' colours wait one second in Timer3_Tick. The values read there therefore come from after the
    ''' gallery has had time to apply the chosen skin.
    ''' </summary>
    Private Sub SkinRibbonGalleryBarItem1_GalleryItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles SkinRibbonGalleryBarItem1.GalleryItemClick

        ' These are read at click time, before the one-second delay.
        HistoryBackColor = FRMConnect.TextTempScanIDA.BackColor
        HistoryForeColor = FRMConnect.TextTempScanIDA.ForeColor

        Timer3.Interval = 1000
        Timer3.Enabled = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer3.Tick

        Try
            ' The timer is disabled first so each gallery click yields exactly one tick, even if
            ' the work below throws.
            Timer3.Enabled = False

            Dim cb As New OleDbCommandBuilder(DaGenInfoA)

            ' Row 0, column 1 of GenInfo holds the skin name, which is written back to the
            ' database at once through DaGenInfoA.
            DsGenInfoA.Tables("GenInfo").Rows.Item(0).Item(1) = DefaultLookAndFeel1.LookAndFeel.SkinName
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")

            FRMsetp.Show()
            FRMsetp.TextInA.Focus()
            ' TextEditColourTest serves as a sample of the current skin's editor back colour. The
            ' colour is copied to the shared per-editor colour variables, assigned directly to the
            ' two setup combo boxes, and the setup form is then refreshed to repaint.
            SpinEditBackColour = TextEditColourTest.BackColor
            CheckEditBackColour = TextEditColourTest.BackColor
            ComboBoxEditBackColour = TextEditColourTest.BackColor
            TimeEditBackcolour = TextEditColourTest.BackColor
            TextEditBackcolour = TextEditColourTest.BackColor
            FRMsetp.ComboBoxEditA0001.BackColor = ComboBoxEditBackColour
            FRMsetp.ComboBoxEditA0002.BackColor = ComboBoxEditBackColour
            FRMsetp.Refresh()

        Catch ex As Exception
            XtraMessageBox.Show("mdi.timer3" & vbCrLf & ex.Message)
        End Try


    End Sub

End Class
