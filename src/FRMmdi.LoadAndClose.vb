' Loads and saves the settings of the main ribbon MDI window. On load it sizes the window, parents
' and docks the child forms, and fills the GenInfo, TempScanNames and fields datasets from the
' temp-names database. It also builds three comma-joined field strings and writes sample history,
' power and alarm CSV files when they are missing. Each GenInfo setting cell is applied to the UI,
' and a null cell first gets a default that is written back through DaGenInfoA. Then it loads the
' selected TempScan, sets up the serial ports, shows the child forms and starts the status timer.
' On close, the skin mask colour is saved into the same GenInfo cell that load reads.
Imports System.IO
Imports System.Drawing
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The shared constructor runs once, before the first FRMmdi is created, so the bonus skins are
    ''' registered and form skinning is on before any skin name is applied during Load.
    ''' </summary>
    Shared Sub New()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
    End Sub

    Sub New()
        ' DoingLoad is set before InitializeComponent and stays True until the end of FRMmdi_Load,
        ' so it covers designer setup and every setting applied during load.
        DoingLoad = True
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' FRMConnect and FRMsetp are private instances made with this form; Load parents them to this
    ''' window and shows both.
    ''' </summary>
    Private FRMConnect As New FRMConnect
    Private FRMsetp As New FRMsetp
    ''' <summary>
    ''' OrigWidth and OrigHeight are applied as the window size at the start of Load, whatever the
    ''' screen size recorded just before.
    ''' </summary>
    Public OrigWidth As Integer = 1366
    Public OrigHeight As Integer = 730
    Private Done_page As Boolean = False
    Private Sub FRMmdi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim bf As String = ""
        Dim c As Int32
        Dim d As Long
        Dim CurrentIDA As Integer = 0
        Dim FrmSet As Integer
        Dim FrmSetPage As Integer
        Try
            ' The primary screen size goes into Gvar; the three CSV names set next are the ones
            ' whose files are created below when missing.
            Gvar.ComputerDisplayWidth = Screen.PrimaryScreen.Bounds.Width
            HisFileName = "Current History.csv"
            PowFileName = "Current Power.csv"
            AlmFileName = "Current Alarm.csv"
            Gvar.ComputerDisplayWidth = Screen.PrimaryScreen.Bounds.Width
            Gvar.ComputerDisplayHeight = Screen.PrimaryScreen.Bounds.Height

            Me.Width = OrigWidth
            Me.Height = OrigHeight

            ' Each child form is parented to this MDI window and docked to fill the client area,
            ' so a child that is shown takes the whole workspace.
            FRMConnect.MdiParent = Me
            FRMConnect.Dock = DockStyle.Fill

            FRMsetp.MdiParent = Me
            FRMsetp.Dock = DockStyle.Fill

            FRMloadshed.MdiParent = Me
            FRMloadshed.Dock = DockStyle.Fill

            FRMHistory.MdiParent = Me
            FRMHistory.Dock = DockStyle.Fill

            FrmPower.MdiParent = Me

            FrmPower.Dock = DockStyle.Fill

            FrmAlarm.MdiParent = Me

            FrmAlarm.Dock = DockStyle.Fill


            FrmStatusRA.MdiParent = Me

            FrmStatusRA.Dock = DockStyle.Fill

            FrmMultiRoomA.MdiParent = Me

            FrmMultiRoomA.Dock = DockStyle.Fill

            FrmStatusCA.MdiParent = Me

            FrmStatusCA.Dock = DockStyle.Fill

            ' The same connection is opened and closed around each Fill. Fill leaves an already
            ' open connection open, so the explicit Close is needed before the next reopen.
            DsConnectionTempNamesA.ConnectionString = DbProvider & DbSourceTempSansA
            DsConnectionTempNamesA.Open()
            Sql = "SELECT * FROM GenInfo ORDER BY ID ASC"
            DaGenInfoA = New OleDbDataAdapter(Sql, DsConnectionTempNamesA)
            DaGenInfoA.Fill(DsGenInfoA, "GenInfo")
            DsConnectionTempNamesA.Close()

            DsConnectionTempNamesA.ConnectionString = DbProvider & DbSourceTempSansA
            DsConnectionTempNamesA.Open()
            Sql = "SELECT * FROM TempScanNames ORDER BY ID ASC"
            DaTempScanNamesA = New OleDbDataAdapter(Sql, DsConnectionTempNamesA)
            DaTempScanNamesA.Fill(DsTempScanNamesA, "TempScanNames")
            DsConnectionTempNamesA.Close()

            DsConnectionTempNamesA.ConnectionString = DbProvider & DbSourceTempSansA
            DsConnectionTempNamesA.Open()
            Sql = "SELECT * FROM fields ORDER BY ID ASC"
            DaSetpFieldsA = New OleDbDataAdapter(Sql, DsConnectionTempNamesA)
            DaSetpFieldsA.Fill(DsSetpFieldsA, "fields")
            DsConnectionTempNamesA.Close()

            ' These row counts are taken after the fills; MaxRowsTempScanNamesA decides further
            ' down whether a TempScan can be loaded.
            MaxRowsGenInfoA = DsGenInfoA.Tables("GenInfo").Rows.Count
            MaxRowsTempScanNamesA = DsTempScanNamesA.Tables("TempScanNames").Rows.Count
            MaxRowsFieldsA = DsSetpFieldsA.Tables("fields").Rows.Count

            ' With ContinueUpdateOnError set, Update records a row error on a failing row instead
            ' of throwing, so the many GenInfo writes below do not abort Load for row-level
            ' failures.
            DaTempScanNamesA.ContinueUpdateOnError = True
            DaGenInfoA.ContinueUpdateOnError = True

            ' Column 3 of rows 0 to 74 is joined with commas and no trailing comma; values a, b, c
            ' would give "a,b,c". The text is appended to whatever SetpF1A already holds, and
            ' fewer than 75 rows throws into the Catch.
            For d = 0 To 74
                SetpF1A = SetpF1A & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(d)(3))
                If d <> 74 Then
                    SetpF1A = SetpF1A & ","
                End If
            Next

            ' Same join as above for column 4 of rows 0 to 74, into SetpF2A.
            For d = 0 To 74
                SetpF2A = SetpF2A & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(d)(4))
                If d <> 74 Then
                    SetpF2A = SetpF2A & ","
                End If
            Next

            ' Column 5 is joined over 81 rows, 0 to 80, into SetpF3A.
            For d = 0 To 80
                SetpF3A = SetpF3A & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(d)(5))
                If d <> 80 Then
                    SetpF3A = SetpF3A & ","
                End If
            Next


            If File.Exists(HisFileFolder & "Current History.csv") = False Then
                Dim dateTimeString As String = "25-10-2016 20:00 PM"
                Dim RecordDateTime As DateTime = DateTime.ParseExact(dateTimeString, "dd-MM-yyyy HH:mm tt", Nothing)
                Dim ab(230) As String
                Dim gh As Integer = -200
                Dim ik As Integer = -150

                For d = 0 To 125

                    If d = 0 Then
                        For CurrentIDA = 0 To 227
                            ' bf still holds the empty string it was declared with, so the header
                            ' starts clean; each data line below resets bf before building.
                            bf = bf & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(CurrentIDA)(2)) & ","
                        Next
                        bf = bf & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(228)(2)) & vbCrLf
                    Else
                        bf = Convert.ToString(d) & ","
                        RecordDateTime = RecordDateTime.AddHours(2)
                        ' Concatenating the DateTime formats it with the current culture, so the
                        ' date text in the file follows the machine's settings.
                        bf = bf & RecordDateTime & ","
                        bf = bf & Convert.ToString(d) & ","
                        For c = 0 To 199
                            bf = bf & Format((GenRandomInt(gh, ik) / 10), "###0.0") & ","
                        Next
                        gh = gh + 5
                        ik = ik + 5

                        For c = 0 To 15
                            ' The 15 values cycle through three ranges by position (0,3,6,9,12 /
                            ' 1,4,7,10,13 / 2,5,8,11,14), and position 15 gets its own range of 45
                            ' to 56.
                            Select Case c

                                Case 0, 3, 6, 9, 12
                                    'suction
                                    bf = bf & GenRandomInt(135, 325) & ","
                                Case 1, 4, 7, 10, 13
                                    'discharge
                                    bf = bf & GenRandomInt(855, 1250) & ","
                                Case 2, 5, 8, 11, 14
                                    'suction Temp

                                    bf = bf & GenRandomInt(222, 265) & ","
                                Case 15

                                    bf = bf & GenRandomInt(45, 56) & ","


                            End Select
                        Next
                        ' Nine "Spare n" columns plus "Spare 10" close the line, making ten spare
                        ' columns.
                        For c = 0 To 8
                            bf = bf & "Spare " & c + 1 & ","
                        Next
                        bf = bf & "Spare 10" & vbCrLf
                    End If
                    ' AppendAllText creates the file on the first call, so the header and each
                    ' data line are added in order.
                    File.AppendAllText(HisFileFolder & "Current History.csv", bf)

                Next
            End If

            ' Sample power has a header and 126 rows with IDs 1 to 126, 15 minutes apart.
            ' Xposition equals the ID, TimeBase is always 900, and Watts is drawn from 10000 to
            ' 12000 inclusive.
            If File.Exists(PowFileFolder & "Current Power.csv") = False Then
                Dim dateTimeString As String = "25-10-2016 20:00 PM"
                Dim RecordDateTime As DateTime = DateTime.ParseExact(dateTimeString, "dd-MM-yyyy HH:mm tt", System.Globalization.CultureInfo.InvariantCulture)

                Dim gh As Integer = 10000
                Dim ik As Integer = 12000

                bf = "ID,TimeandDate,Xposition,TimeBase,Watts" & vbCrLf
                File.AppendAllText(PowFileFolder & "Current Power.csv", bf)
                For d = 0 To 125
                    bf = Convert.ToString(d + 1) & ","
                    RecordDateTime = RecordDateTime.AddMinutes(15)
                    bf = bf & RecordDateTime & ","
                    bf = bf & (d + 1) & "," & "900" & ","
                    bf = bf & Format(GenRandomInt(gh, ik), "########0") & vbCrLf
                    File.AppendAllText(PowFileFolder & "Current Power.csv", bf)
                Next


            End If

            ' A missing alarm file gets a header and two fixed alarm rows.
            If File.Exists(AlmFileFolder & "Current Alarm.csv") = False Then
                bf = "Number,TimeandDate,ChannelNumber,ChannelName,TypeofAlarm,ValueofAlarm" & vbCrLf
                File.AppendAllText(AlmFileFolder & "Current Alarm.csv", bf)
                bf = "1" & ","
                bf = bf & "January 04   20:00" & ","
                bf = bf & "Ch 201" & ","
                bf = bf & "Sucn  " & ","
                bf = bf & "Pressure" & ","
                bf = bf & "554" & vbCrLf
                File.AppendAllText(AlmFileFolder & "Current Alarm.csv", bf)
                bf = "2" & ","
                bf = bf & "January 04   20:15" & ","
                bf = bf & "Ch 202" & ","
                bf = bf & "Disch " & ","
                bf = bf & "Pressure" & ","
                bf = bf & "1355" & vbCrLf
                File.AppendAllText(AlmFileFolder & "Current Alarm.csv", bf)

            End If


            ' The command builder generates the update commands DaGenInfoA needs for the many
            ' Update calls below. It must exist before the first Update.
            Dim DaGenInfoACb As New OleDbCommandBuilder(DaGenInfoA)
            ' Row 0, column 1 holds the skin name. A null cell gets the default skin, which is
            ' saved; otherwise the stored name is applied.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(1)) = True Then
                DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2007 Green"
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(1) = DefaultLookAndFeel1.LookAndFeel.SkinName
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                DefaultLookAndFeel1.LookAndFeel.SkinName = Convert.ToString(DsGenInfoA.Tables("GenInfo").Rows(0).Item(1))
            End If

            ' Row 1, column 23 holds the skin mask colour as a Win32 colour integer. A null cell
            ' is given a default and applied, while a stored 0 leaves the mask colour unchanged.
            ' FormClosed writes this cell back.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(23)) Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(23) = 12320675
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinMaskColor = ColorTranslator.FromWin32(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(1).Item(23)))
            Else
                If Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(1).Item(23)) <> 0 Then
                    DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinMaskColor = ColorTranslator.FromWin32(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(1).Item(23)))
                End If

            End If

            ' Row 0, column 2 is passed to Bar_item_setP, and a null cell is saved as 1.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(2)) = True Then
                FrmSet = 1
                Bar_item_setP(1)
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(2) = FrmSet
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                FrmSet = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0).Item(2))
                Bar_item_setP(FrmSet)
            End If

            ' Row 0, column 3 is passed to Page_item_set, and a null cell is saved as 0.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(3)) = True Then
                FrmSetPage = 0
                Page_item_set(1)
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(3) = FrmSetPage
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                FrmSetPage = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0).Item(3))
                Page_item_set(FrmSetPage)

            End If

            ' Row 0, column 7 is the auto-connect flag, turned into a CheckState (0 unchecked, 1
            ' checked, 2 indeterminate). After the Try, the same cell decides whether the
            ' auto-connect timer starts.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(7)) = True Then
                bf = Convert.ToString(0)
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(7) = bf
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                FRMConnect.CheckAutoConnectA.CheckState = CType(CInt(bf), CheckState)
            Else
                bf = Convert.ToString(DsGenInfoA.Tables("GenInfo").Rows(0).Item(7))
                FRMConnect.CheckAutoConnectA.CheckState = CType(CInt(bf), CheckState)
            End If

            ' Row 2, column 2 sets the on-error check box the same way, defaulting to 0.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(2).Item(2)) = True Then
                bf = Convert.ToString(0)
                DsGenInfoA.Tables("GenInfo").Rows(2).Item(2) = bf
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                FRMConnect.CheckOnErrorA.CheckState = CType(CInt(bf), CheckState)
            Else
                bf = Convert.ToString(DsGenInfoA.Tables("GenInfo").Rows(2).Item(2))
                FRMConnect.CheckOnErrorA.CheckState = CType(CInt(bf), CheckState)
            End If

            ' Row 0, column 5 is the index of the chosen TempScan. It focuses and selects that
            ' grid row and later picks the TempScanNames row, so it must be less than that table's
            ' row count.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(5)) = True Then
                TempscanDoing = 0
                FRMConnect.GridView1.FocusedRowHandle = TempscanDoing
                FRMConnect.GridView1.SelectRow(TempscanDoing)
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(5) = TempscanDoing
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                TempscanDoing = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0).Item(5))
                FRMConnect.GridView1.FocusedRowHandle = TempscanDoing
                FRMConnect.GridView1.SelectRow(TempscanDoing)
            End If


            ' Row 2, column 1 holds the update colour as "R,G,B" text. The colour editor parses
            ' the text, and UpdateColourA is read back from the editor's Color.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(2).Item(1)) = True Then
                UpdateColourA = System.Drawing.ColorTranslator.FromHtml("191,191,191")
                FRMConnect.ColorUpdateEditA.Text = "191,191,191"
                DsGenInfoA.Tables("GenInfo").Rows(2).Item(1) = "191,191,191"

                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                FRMConnect.ColorUpdateEditA.Text = Convert.ToString(DsGenInfoA.Tables("GenInfo").Rows(2).Item(1))
                UpdateColourA = FRMConnect.ColorUpdateEditA.Color
            Else

                FRMConnect.ColorUpdateEditA.Text = Convert.ToString(DsGenInfoA.Tables("GenInfo").Rows(2).Item(1))
                UpdateColourA = FRMConnect.ColorUpdateEditA.Color
            End If


            If MaxRowsTempScanNamesA = 0 Then
                XtraMessageBox.Show("There are no TempScans in the database." & vbCrLf & "Add at least one TempScan to be able to connect to a TempScan.", "No TempScans", MessageBoxButtons.OK)
            Else
                ' "\t" is a literal backslash and t here, not a tab: a column 1 value of 7 gives
                ' "\t-7.accdb". CurrentTempScanA must be set before LoadTempScanA runs.
                CurrentTempScanA = "\t-" & Convert.ToString(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(1)) & ".accdb"
                LoadTempScanA()
                TempScanIDdoing = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(1))
                SetSerialPortA()
            End If
            ' SetSerialPortP runs whether or not a TempScan was loaded.
            SetSerialPortP()
            ' The setpoint grid only shows rows whose ID is below 217.
            FRMsetp.GridView1.ActiveFilterString = "[ID] < 217"
            FRMsetp.GridView1.RefreshData()
            FRMsetp.Show()

            FRMConnect.Show()
            FRMConnect.BringToFront()

            ' The editors' current back colours are stored after the setpoint form is shown, so
            ' code can later restore them.
            SpinEditBackColour = FRMsetp.SpinEditA0001.BackColor
            CheckEditBackColour = FRMsetp.CheckEditDailyA0001.BackColor
            ComboBoxEditBackColour = FRMsetp.ComboBoxEditA0001.BackColor
            HistoryChannelHeading = 0
            StatusRAChannelHeading = 0
            StatusGAChannelHeading = 0
            MultiRAChannelHeading = 0
            BarButtonItemA29.Checked = True
            BarButtonItemA30.Checked = False
            BarButtonItemA31.Checked = False
            BarButtonItemA32.EditValue = "Common"
            HistoryGraphTypeRA = 2
            BarButtonItemA27Edit.Items.Item(1).Value = 0
            BarButtonItemA27Edit.Items.Item(0).Value = 1
            ' Row 0 and row 1, column 20 feed the A079 and A080 editors, with the same default
            ' saved when null.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(20)) Then
                BarButtonItemA079.EditValue = -16777216
                DsGenInfoA.Tables("GenInfo").Rows(0).Item(20) = -16777216
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                BarButtonItemA079.EditValue = DsGenInfoA.Tables("GenInfo").Rows(0).Item(20)
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(20)) Then
                BarButtonItemA080.EditValue = -16777216
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(20) = -16777216
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                BarButtonItemA080.EditValue = DsGenInfoA.Tables("GenInfo").Rows(1).Item(20)
            End If

            ' Row 10, column 1 is the status delay in seconds, defaulting to 10. It is multiplied
            ' by 1000 for the timer interval, so 10 gives 10000 ms.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(10).Item(1)) Then
                DsGenInfoA.Tables("GenInfo").Rows(10).Item(1) = 10
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
                FRMConnect.StatusUpdateA.Value = Convert.ToDecimal(DsGenInfoA.Tables("GenInfo").Rows(10).Item(1))
            Else
                FRMConnect.StatusUpdateA.Value = Convert.ToDecimal(DsGenInfoA.Tables("GenInfo").Rows(10).Item(1))
            End If
            StatusDelay = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(10).Item(1))
            StatustoGetA = 0
            StatusTimerA.Interval = StatusDelay * 1000
            StatusTimerA.Enabled = True
            ' Rows 11 and 12, column 1 are only given a default of 0 here and are not read during
            ' load.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(11).Item(1)) Then
                DsGenInfoA.Tables("GenInfo").Rows(11).Item(1) = 0
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(12).Item(1)) Then
                DsGenInfoA.Tables("GenInfo").Rows(12).Item(1) = 0
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            ' History colours are taken from the ID text box so they match the connect form's
            ' look.
            HistoryBackColor = FRMConnect.TextTempScanIDA.BackColor
            HistoryForeColor = FRMConnect.TextTempScanIDA.ForeColor
            ' These five ribbon items are hidden at startup.
            BarButtonItemA131.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            BarEditItem14.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            BarEditItem15.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            BarButtonItemA132.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            BarButtonItemA133.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            SkinHelper.InitSkinPopupMenu(PopupMenu4)
        Catch ex As Exception
            ' The connection is closed in case an exception came during a fill. The rest of the
            ' load is skipped and the message is tagged "mdi.load".
            DsConnectionTempNamesA.Close()
            XtraMessageBox.Show("mdi.load" & vbCrLf & ex.Message)
        End Try
        ' DoingLoad is cleared whether or not load succeeded.
        DoingLoad = False
        ' The guards allow for a failed load that left GenInfo empty or missing. The timer starts
        ' only when the auto-connect flag is 1 and either DemoState is True or ApplicationStatus
        ' is 1.
        If DsGenInfoA.Tables("GenInfo") IsNot Nothing AndAlso DsGenInfoA.Tables("GenInfo").Rows.Count > 0 AndAlso Not IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0).Item(7)) AndAlso Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0).Item(7)) = 1 Then
            If DemoState = True Or ApplicationStatus = 1 Then
                TimerAutoConnectA.Enabled = True
            Else
                TimerAutoConnectA.Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' The skin mask colour, possibly changed by the user, is saved as a Win32 integer into row 1,
    ''' column 23, where Load reads it. Errors only show a message and do not block closing.
    ''' </summary>
    Private Sub FRMmdi_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dim aValue As Int32 = ColorTranslator.ToWin32(DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinMaskColor)
            DsGenInfoA.Tables("GenInfo").Rows(1).Item(23) = aValue
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        Catch ex As Exception
            XtraMessageBox.Show("FRMmdi_FormClosed" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The Static Random is created once and reused, so rapid calls are not reseeded. Random.Next
    ''' excludes its upper bound, so max + 1 makes max inclusive: GenRandomInt(45, 56) returns 45 to
    ''' 56. max must be below Integer.MaxValue or the addition overflows.
    ''' </summary>
    Private Function GenRandomInt(min As Integer, max As Integer) As Integer
        Static generator As New Random()
        Return generator.Next(min, max + 1)
    End Function
End Class
