Imports TempScan

' The registration part of the Connection page, behind the licence stand-in that always refuses,
' run from the program's main window (TheProgram).
Public Class LicenceTests
    Implements IClassFixture(Of TheProgram)

    Private ReadOnly window As TheProgram
    Private ReadOnly page As FRMConnect

    Public Sub New(window As TheProgram)
        Me.window = window
        ' The page is the one FRMConnect among the main window's MDI children; Single throws if
        ' there is none or more than one.
        page = window.Mdi.MdiChildren.OfType(Of FRMConnect)().Single()
        ' The main window is shared by every test in this class, so its queue of message-box texts
        ' is drained first and each test sees only the boxes it causes.
        Do While window.Boxes.TryDequeue(Nothing)
        Loop
    End Sub

    <Fact>
    Public Sub TheConnectionPageShowsTheRefusedRegistration()
        Assert.Equal("Demo Finished. Registration Required.", page.GroupControl6.Text)
        ' The site code is expected as eight upper-case hex digits, and the MID code as four
        ' groups of four joined by hyphens.
        Assert.Matches("^[0-9A-F]{8}$", page.TextEdit1.Text)
        Assert.Matches("^[0-9A-F]{4}-[0-9A-F]{4}-[0-9A-F]{4}-[0-9A-F]{4}$", page.TextEdit2.Text)
        Assert.False(page.ConnectTempScanA.Enabled)
    End Sub

    <Fact>
    Public Sub ActivateWithACodeIsRefused()
        ' The clicks run on the window's UI thread through window.Ui, which returns only after the
        ' click's handler has finished.
        window.Ui(Sub()
                              page.TextEdit5.Text = "12345-67890"
                              page.SimpleButton7.PerformClick()
                          End Sub)
        Assert.Equal({"Not Registered"}, window.Boxes)
        Assert.Equal("Demo Finished. Registration Required.", page.GroupControl6.Text)
        ' An ApplicationStatus of 0 goes with the unchanged "Demo Finished" caption and the
        ' still-disabled Connect button.
        Assert.Equal(0, Module1.ApplicationStatus)
        Assert.False(page.ConnectTempScanA.Enabled)
    End Sub

    <Fact>
    Public Sub EmailCodesPutsTheSiteAndMidCodesIntoAMessageInOutbox()
        Dim outbox = Path.Combine(window.Folder, "Outbox")
        ' Files already in Outbox are remembered, so the new message is the single file that is
        ' not in this list; Single fails if the click wrote none or several.
        Dim before = If(Directory.Exists(outbox), Directory.GetFiles(outbox), {})
        window.Ui(Sub() page.SimpleButton6.PerformClick())
        Dim message = File.ReadAllText(Directory.GetFiles(outbox).Except(before).Single())
        ' The codes are read back from the page itself, with two spaces after each label and three
        ' spaces before "MID".
        Assert.Contains("Site Code  " & page.TextEdit1.Text & "   MID Code  " & page.TextEdit2.Text, message)
        Assert.Equal({"Sent"}, window.Boxes)
    End Sub
End Class
