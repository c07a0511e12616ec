' The jobs that talk to the TempScan unit, run from the program's main window (TheProgram) against
' the unit's stand-in (stubs/TempScanUnit) on a socat pseudo-terminal pair. The licence stand-in
' keeps the Connect button disabled, so each test enables it itself before it clicks.
Public Class SerialTests
    Implements IClassFixture(Of TheProgram), IDisposable

    Private ReadOnly window As TheProgram
    ''' <summary>
    ''' Holds every socat and TempScanUnit process that StartLine starts, so Dispose can end them
    ''' after each test.
    ''' </summary>
    Private ReadOnly started As New List(Of Process)

    Public Sub New(window As TheProgram)
        Me.window = window
        ' OrElse stops at the first queue that gives up an item, so the loop ends only once both
        ' the Boxes queue and the Texts queue are empty.
        Do While window.Boxes.TryDequeue(Nothing) OrElse window.Texts.TryDequeue(Nothing)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A click reaches the button once no dialog holds the window.
        WaitFor(Function() Connect().DisConnectTempScanA.CanSelect, 10)
        Ui(Sub()
               ' Disconnect is clicked only while the port is still open, since a test may already
               ' have closed it.
               If TempScan.Module1.SPA.IsOpen Then Connect().DisConnectTempScanA.PerformClick()
           End Sub)
        For Each p In started
            ' Each process is killed if it is still running and then waited for, so its
            ' pseudo-terminals are gone before the next test starts.
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
    End Sub

    Private Sub Ui(action As Action)
        window.Ui(action)
    End Sub

    Private Function Ui(Of T)(value As Func(Of T)) As T
        Return window.Ui(value)
    End Function

    Private Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Return window.WaitFor(condition, seconds)
    End Function

    ' A transfer is over once its progress dialog has let go of the main window and its loop has
    ' ended (Mono's ends a message after the dialog hides).
    Private Sub Settled()
        ' The main window's Enabled flag comes back when the modal progress dialog lets go, and
        ' FRMload's Modal flag drops once its loop has ended; both are needed.
        Soon(Function() window.Mdi.Enabled AndAlso Not TempScan.My.MyProject.Forms.FRMload.Modal, 10)
    End Sub

    Private Sub Soon(condition As Func(Of Boolean), seconds As Integer)
        ' On timeout the assertion message lists every message-box text collected, so a failure
        ' shows what the program reported.
        Assert.True(WaitFor(condition, seconds), "Message boxes: " & String.Join(" | ", window.Texts))
    End Sub

    Private Function Connect() As TempScan.FRMConnect
        ' The page is looked up on each call rather than kept, so the form is found afresh each
        ' time.
        Return window.Part(Of TempScan.FRMConnect)("FRMConnect")
    End Function

    ' A socat line, with the unit on its far end when an ID is given (its clock in the given time
    ' zone, if any), and the program's selected unit set to use its near end.
    Private Sub StartLine(unitId As Integer?, Optional logSeconds As Integer = 3600, Optional zone As String = "")
        ' A fresh GUID in each link name keeps lines from different tests or runs apart.
        Dim link = Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N"))
        started.Add(Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & link & "-pc pty,raw,echo=0,link=" & link & "-unit") With {.UseShellExecute = False}))
        ' This waits up to 10 seconds for socat's link; if it never appears the loop still ends,
        ' and the later steps fail instead.
        Dim until = Now.AddSeconds(10)
        Do Until File.Exists(link & "-unit") OrElse Now > until
            Threading.Thread.Sleep(50)
        Loop
        If unitId.HasValue Then
            ' From a base folder such as …/tests/TempScan.Tests/bin/Debug/net48/, build is Debug,
            ' and four Parents up from Debug is the folder that holds stubs, so the unit
            ' executable is taken from the same configuration.
            Dim build = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)).Parent
            Dim unit = Path.Combine(build.Parent.Parent.Parent.Parent.FullName, "stubs", "TempScanUnit", "bin", build.Name, "net48", "TempScanUnit.exe")
            ' The unit runs under mono with its terminal end, its ID and its log interval in
            ' seconds as arguments.
            Dim start = New ProcessStartInfo("mono", """" & unit & """ " & link & "-unit " & unitId & " " & logSeconds) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            ' TZ sets the zone of the unit's clock only, leaving the test's own clock alone.
            If zone <> "" Then start.Environment("TZ") = zone
            Dim p = Process.Start(start)
            started.Add(p)
            ' The unit's first output line has to start with "TempScan unit" before the program
            ' tries to connect, so the unit is known to be up.
            Assert.StartsWith("TempScan unit", p.StandardOutput.ReadLine())
            ' The rest of the output is read on a background task so a full pipe never blocks the
            ' unit.
            Threading.Tasks.Task.Run(Function() p.StandardOutput.ReadToEnd())
        End If
        Ui(Sub()
               ' Column 9 of the selected TempScanNames row holds the port name; SetSerialPortA is
               ' then called so the program uses the new near end.
               TempScan.Module1.DsTempScanNamesA.Tables("TempScanNames").Rows(TempScan.Module1.TempscanDoing).Item(9) = link & "-pc"
               window.Mdi.SetSerialPortA()
           End Sub)
    End Sub

    Private Sub ClickConnect()
        Ui(Sub()
               Connect().ConnectTempScanA.Enabled = True
               Connect().ConnectTempScanA.PerformClick()
           End Sub)
    End Sub

    Private Sub Connected(Optional zone As String = "")
        StartLine(1, zone:=zone)
        ClickConnect()
        ' Connected waits up to 10 seconds for both the connected flag and the CONNECTED status
        ' text.
        Soon(Function() TempScan.Module1.TempScanConA AndAlso Connect().ConnectStatusA.Text = "CONNECTED", 10)
    End Sub

    <Fact>
    Public Sub ConnectsToItsUnitAndDisconnects()
        Connected()
        Assert.Equal("CONNECTED", Ui(Function() Connect().ConnectStatusA.Text))
        Assert.Equal("ID No. 1", Ui(Function() Connect().TextTempScanIDSentA.Text))
        ' The unit started with ID 1 is expected to report version 15.
        Assert.Equal(15D, TempScan.Module1.TempScanVersion)
        Ui(Sub() Connect().DisConnectTempScanA.PerformClick())
        Assert.False(TempScan.Module1.TempScanConA)
        Assert.False(TempScan.Module1.SPA.IsOpen)
    End Sub

    <Fact>
    Public Sub RefusesAnotherUnitAndGivesUpWhenNoUnitAnswers()
        ' A unit with ID 2 answers but is expected to be refused with a "does Not match" box and
        ' its port closed; then, with no unit at all, the program is expected to give up within 25
        ' seconds with "failed to connect".
        StartLine(2)
        ClickConnect()
        Soon(Function() window.Texts.Any(Function(b) b.Contains("does Not match")), 10)
        Soon(Function() Not TempScan.Module1.SPA.IsOpen, 5)
        StartLine(Nothing)
        ClickConnect()
        Soon(Function() window.Texts.Any(Function(b) b.Contains("failed to connect")), 25)
        Assert.False(TempScan.Module1.TempScanConA)
        Soon(Function() Not TempScan.Module1.SPA.IsOpen, 5)
    End Sub

    <Fact>
    Public Sub RoomStatusAndMultiTempRoomsFillFromStatusPolls()
        Connected()
        Ui(Sub() window.Mdi.Page_item_set(6))
        ' Page 6 polls room status; the bar item's value is expected to become a timestamp of the
        ' form two digits, two digits, four digits, then hh:mm:ss.
        Soon(Function() CStr(window.Mdi.BarButtonItemA116.EditValue) Like "##/##/#### ##:##:##", 15)
        Ui(Sub() window.Mdi.Page_item_set(7))
        Soon(Function() CStr(window.Mdi.BarButtonItemA117.EditValue) Like "##/##/#### ##:##:##", 15)
        ' Going back to page 0 leaves the shared window on its first page for the next test.
        Ui(Sub() window.Mdi.Page_item_set(0))
    End Sub

    <Fact>
    Public Sub SetPointEditIsConfirmedByTheUnitAndUploadsBack()
        Connected()
        Dim setp = Ui(Function() Application.OpenForms.OfType(Of TempScan.FRMsetp)().First())
        Ui(Sub()
               ' Sets the module state that SpinEditUpdate works from: channel 3 selected, A0017
               ' as the box both entered and left, and its old text, as a user's edit would leave
               ' them.
               TempScan.Module1.SetpChanSelA = 3
               TempScan.Module1.CtlNameSpinEnter = setp.SpinEditA0017
               TempScan.Module1.CtlNameSpinLeave = setp.SpinEditA0017
               TempScan.Module1.OldValue = setp.SpinEditA0017.Text
               setp.SpinEditA0017.EditValue = -2.5D
               setp.SpinEditUpdate(17, setp.SpinEditA0017)
           End Sub)
        ' The edit counts as confirmed once no change is pending and no resend is counted.
        Soon(Function() TempScan.Module1.ChangingChanConName = 0 AndAlso TempScan.Module1.re_send_count = 0, 5)
        ' The local value is cleared so that only the unit's copy can bring back -2.5.
        Ui(Sub() TempScan.Module1.DsSetp1A.Tables("setp").Rows(3).Item(19) = 0)
        ' The upload is posted with BeginInvoke, so the test thread is not held while it runs and
        ' its modal progress dialog is up, and can poll for the result.
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(6))
        Soon(Function() CDbl(TempScan.Module1.DsSetp1A.Tables("setp").Rows(3).Item(19)) = -2.5, 10)
        Settled()
        Assert.Empty(window.Texts)

        ' With set point 19's high limit (info row 18, column 4) at -1000, the -2.5 is out of
        ' range: the upload stops at it with the invalid value box naming that set point, the
        ' progress dialog goes, and the value is not stored.
        Ui(Sub()
               TempScan.Module1.DsInfoA.Tables("info").Rows(18).Item(4) = -1000
               TempScan.Module1.DsSetp1A.Tables("setp").Rows(3).Item(19) = 0
           End Sub)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(6))
        Soon(Function() window.Texts.Any(Function(t) t.Contains("The set point was Set point 19,")), 10)
        Settled()
        ' The high limit goes back to 1000 so later uploads in the shared window are not refused.
        Ui(Sub() TempScan.Module1.DsInfoA.Tables("info").Rows(18).Item(4) = 1000)
        ' The refused value leaves the cell at the 0 set before the upload.
        Assert.Equal(0.0, CDbl(TempScan.Module1.DsSetp1A.Tables("setp").Rows(3).Item(19)))
    End Sub

    ' Time 2 of view A01, raised and left for the next box, reaches the unit: an upload brings it back.
    <Fact>
    Public Sub ATimeEditIsSentWhenItsBoxIsLeftAndUploadsBack()
        Connected()
        Dim setp = Ui(Function() Application.OpenForms.OfType(Of TempScan.FRMsetp)().First())
        Ui(Sub()
               window.Mdi.Page_item_set(1)
               window.Mdi.Bar_item_setA(1)
           End Sub)
        ' The page is ready once its setp timer has stopped and StopDoingTime is false; before
        ' that, an edit might not be sent.
        Soon(Function() Not setp.TimerSetpA.Enabled AndAlso Not setp.StopDoingTime, 10)
        Ui(Sub()
               setp.TimeEditA0002.Focus()
               setp.TimeEditA0002.Time = setp.TimeEditA0002.Time.Date.AddHours(6)
               setp.TimeEditA0003.Focus()
           End Sub)
        Soon(Function() TempScan.Module1.ChangingChanConName = 0 AndAlso TempScan.Module1.re_send_count = 0, 5)
        ' The row is picked by SetpChanSelA, which the view choice on bar item 1 left set, and its
        ' column 7 is cleared so that "06:00" can only come from the unit.
        Dim row = TempScan.Module1.DsSetp1A.Tables("setp").Rows(TempScan.Module1.SetpChanSelA)
        Ui(Sub() row.Item(7) = "")
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(6))
        Soon(Function() CStr(row.Item(7)) = "06:00", 10)
        Settled()
        Ui(Sub() window.Mdi.Page_item_set(0))
        Assert.Empty(window.Texts)
    End Sub

    <Fact>
    Public Sub CompressorAndCondenserStatusFillsFromPlantPolls()
        Connected()
        Ui(Sub() window.Mdi.Page_item_set(8))
        Soon(Function() CStr(window.Mdi.BarButtonItemA118.EditValue) Like "##/##/#### ##:##:##", 15)
        Soon(Function() window.Mdi.BarStaticItem13.Caption = "CompScans Updated", 15)
        Ui(Sub() window.Mdi.Page_item_set(0))
    End Sub

    <Fact>
    Public Sub UploadsAllChannelsIntoTheSetPointTables()
        Connected()
        Ui(Sub() TempScan.Module1.DsSetp1A.Tables("setp").Rows(215).Item(25) = "")
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(7))
        ' The upload covers all 216 channels, so it gets up to 300 seconds; row 215 is the last,
        ' and Trim allows for padded names.
        Soon(Function() CStr(TempScan.Module1.DsSetp1A.Tables("setp").Rows(215).Item(25)).Trim() = "Ch216", 300)
        Settled()
        Assert.Equal("Ch101", Ui(Function() CStr(TempScan.Module1.DsSetp1A.Tables("setp").Rows(100).Item(25)).Trim()))
        Assert.Empty(window.Texts)
    End Sub

    ' Downloads change the unit's set points: a channel uploaded afterwards brings them back.
    <Fact>
    Public Sub DownloadsOneChannelAndAllChannelsIntoTheUnit()
        Connected()
        Dim setp1 = TempScan.Module1.DsSetp1A.Tables("setp")
        Ui(Sub()
               ' Channel 5 is given -7 and selected, and bar item 8 then downloads that one
               ' channel; downloading drops to False when it ends.
               setp1.Rows(5).Item(19) = -7
               TempScan.Module1.SetpChanSelA = 5
           End Sub)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(8))
        Soon(Function() Not TempScan.Module1.downloading, 20)
        Settled()
        Ui(Sub()
               setp1.Rows(5).Item(19) = 0
               ' Row 5 is zeroed locally so the later upload must fetch -7 from the unit, and row
               ' 150 is set to 12.5 before the full download on bar item 9.
               setp1.Rows(150).Item(19) = 12.5
           End Sub)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(6))
        Soon(Function() CDbl(setp1.Rows(5).Item(19)) = -7, 10)
        Settled()
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(9))
        Soon(Function() Not TempScan.Module1.downloading, 300)
        Settled()
        Ui(Sub()
               setp1.Rows(150).Item(19) = 0
               TempScan.Module1.SetpChanSelA = 150
           End Sub)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(6))
        Soon(Function() CDbl(setp1.Rows(150).Item(19)) = 12.5, 10)
        Settled()
        Assert.Empty(window.Texts)
    End Sub

    Private Function DataLines(file As String) As Integer
        ' DataLines counts the lines below the header, so a file with only its header, or a
        ' missing file, gives 0.
        Return Ui(Function() If(IO.File.Exists(file), IO.File.ReadAllLines(file).Length - 1, 0))
    End Function

    ' The unit logs one history and one power record as it starts, and an alarm for each room
    ' that starts out of its limits. Its clock reads noon (its zone chosen so), and hour 12 is
    ' written as 12 PM.
    <Fact>
    Public Sub HistoryPowerAndAlarmLogsUploadIntoTheirFilesAndClearInTheUnit()
        ' The loop skips the last two seconds of an hour, so the zone below is worked out in the
        ' same hour the unit starts in.
        Do While Date.UtcNow.Minute = 59 AndAlso Date.UtcNow.Second >= 58
            Threading.Thread.Sleep(500)
        Loop
        ' The offset makes the unit's clock read 12. At UTC hour 15 the zone is Etc/GMT+3, which
        ' is UTC−3 since Etc signs are reversed; at hour 9 it is Etc/GMT-3; at hour 12 the format
        ' gives +0.
        Connected("Etc/GMT" & (Date.UtcNow.Hour - 12).ToString("+0;-0;+0"))
        Dim history = TempScan.Module1.HisFileFolder & "Current History.csv", power = TempScan.Module1.PowFileFolder & "Current Power.csv", alarms = TempScan.Module1.AlmFileFolder & "Current Alarm.csv"
        ' The counts are taken first, so each upload is checked only for the records it adds.
        Dim before = {DataLines(history), DataLines(power), DataLines(alarms)}
        Ui(Sub() window.Mdi.Page_item_set(3))
        Ui(Sub() window.Mdi.BarButtonItemA23.EditValue = "Current History")
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(14))
        ' Bar item 14 uploads history into the file named on bar item A23, and the upload ends
        ' when A14 is enabled again with exactly one more data line.
        Soon(Function() DataLines(history) = before(0) + 1 AndAlso window.Mdi.BarButtonItemA14.Enabled, 10)
        Settled()
        ' The unit's noon record is expected with hour 12 as PM, seconds 00, and 1 as the next
        ' field.
        Assert.Matches(" 12:\d\d:00 PM,1,", File.ReadAllLines(history).Last())
        Ui(Sub() window.Mdi.Page_item_set(4))
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(54))
        Soon(Function() DataLines(power) = before(1) + 1 AndAlso window.Mdi.BarButtonItemA054.Enabled, 10)
        Settled()
        Assert.Matches(" 12:\d\d:00 PM,1,", File.ReadAllLines(power).Last())
        Ui(Sub() window.Mdi.Page_item_set(5))
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(90))
        ' More than one alarm may be logged, so any increase is accepted.
        Soon(Function() DataLines(alarms) > before(2) AndAlso window.Mdi.BarButtonItemA090.Enabled, 10)
        Settled()
        Assert.Empty(window.Texts)

        ' Bar items 20, 63 and 94 clear the history, power and alarm logs in the unit; each is
        ' confirmed by its own box.
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(20))
        Soon(Function() window.Texts.Any(Function(b) b.Contains("All data logged in the Tempscan has been reset")), 10)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(63))
        Soon(Function() window.Texts.Any(Function(b) b.Contains("All power data logged in the Tempscan has been reset")), 10)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(94))
        Soon(Function() window.Texts.Any(Function(b) b.Contains("The Alarm or Alarms have been reset")), 10)
        Ui(Sub() window.Mdi.Page_item_set(3))
        Dim uploaded = DataLines(history)
        ' Uploading is reset to 0 so that its return to 1 marks this second upload as finished.
        Ui(Sub() TempScan.Module1.Uploading = 0)
        window.Mdi.BeginInvoke(Sub() window.Mdi.Bar_item_setA(14))
        Soon(Function() TempScan.Module1.Uploading = 1 AndAlso window.Mdi.BarButtonItemA14.Enabled, 10)
        Settled()
        ' With the unit's history cleared, the second upload is expected to add no lines.
        Assert.Equal(uploaded, DataLines(history))
        Ui(Sub() window.Mdi.Page_item_set(0))
    End Sub
End Class
