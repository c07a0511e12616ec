Imports System.Reflection
Imports System.Threading.Tasks
Imports TempScan

' Load shed setup on its ribbon page, run from the program's main window (TheProgram).
Public Class LoadShedTests
    Implements IClassFixture(Of TheProgram)

    Private ReadOnly window As TheProgram

    Public Sub New(window As TheProgram)
        Me.window = window
    End Sub

    ' A click on a row of the load shed grid, as the user gives it.
    Private Shared Sub ClickRow(row As Integer)
        ' ClickRow calls the grid's protected OnCellClick through reflection with column 0, which
        ' raises CellClick as a user's click would, with no mouse position needed.
        Dim grid = TempScan.My.MyProject.Forms.FRMloadshed.GridLoadShedA.Controls.OfType(Of DataGridView)().First()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Function Orders() As Integer()
        ' Orders reads column 2 of every loadshed row as an integer, so the result has one entry
        ' per row, in table order.
        Return Module1.DsLoadShedA.Tables("loadshed").Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToInt32(r.Item(2))).ToArray()
    End Function

    ' The bytes the program wrote to the line, or what came of them within ten seconds.
    Private Shared Function ReadFrom(line As FileStream, count As Integer) As String
        ' ReadFrom reads on a worker task until count bytes have arrived or Read returns 0. It
        ' waits at most 10 seconds and then decodes only the bytes received, so a short result
        ' shows bytes that never came.
        Dim bytes(count - 1) As Byte, got = 0
        Dim reading = Task.Run(Sub()
                                   Do While got < count
                                       Dim n = line.Read(bytes, got, count - got)
                                       If n = 0 Then Exit Do
                                       got += n
                                   Loop
                               End Sub)
        reading.Wait(10000)
        Return Text.Encoding.ASCII.GetString(bytes, 0, got)
    End Function

    <Fact>
    Public Sub SetupAndFinishSaveTheOrderTheChannelsWereClickedIn()
        ' Runs on the UI thread. Bar item 11 starts setup and bar item 12 finishes it, and
        ' LoadTempScanA then reloads the tables, so Orders shows what was saved rather than what
        ' the grid held.
        Dim saved = window.Ui(Function()
                           window.Mdi.Page_item_set(2)
                           window.Mdi.Bar_item_setA(11)
                           ClickRow(4)
                           ClickRow(1)
                           ClickRow(4)
                           window.Mdi.Bar_item_setA(12)
                           window.Mdi.LoadTempScanA()
                           Return Orders()
                       End Function)
        ' Row 4 is expected to keep order 1 from its first click and row 1 to take order 2; the
        ' second click on row 4 is expected to change nothing.
        Assert.Equal({0, 2, 0, 0, 1}, saved.Take(5))
        Assert.Equal(0, saved.Skip(5).Sum())
        Assert.Equal(200, saved.Length)
        ' The loadshed table is expected to hold 200 rows, all but rows 1 and 4 at order 0, and
        ' DoingLoadShed is expected to be 3 after finish.
        Assert.Equal(3, Module1.DoingLoadShed)
    End Sub

    <Fact>
    Public Sub CancelPutsTheSavedOrderBackAndLetsThePageGo()
        Dim before = window.Ui(Function()
                                   window.Mdi.Page_item_set(2)
                                   ' The orders are read before setup starts, so the test can
                                   ' check that Cancel puts back exactly these values.
                                   Dim saved = Orders()
                                   window.Mdi.Bar_item_setA(11)
                                   ClickRow(7)
                                   TempScan.My.MyProject.Forms.FRMloadshed.CancelLoadShed.PerformClick()
                                   Return saved
                               End Function)
        Assert.Equal(before, Orders())
        Assert.Equal(0, Module1.DoingLoadShed)
        Assert.False(window.Ui(Function() TempScan.My.MyProject.Forms.FRMloadshed.CancelLoadShed.Visible))
    End Sub

    <Fact>
    Public Sub SendtoTempScanSendsTheOrderAsOneSetPointFrameThatTheEchoConfirms()
        ' socat links two raw pseudo-terminals with echo off, named link-pc and link-unit, so
        ' bytes pass between them unchanged and the test plays the unit on the far end.
        Dim link = Path.Combine(Path.GetTempPath(), "ls-" & Guid.NewGuid().ToString("N"))
        Dim line = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & link & "-pc pty,raw,echo=0,link=" & link & "-unit") With {.UseShellExecute = False})
        Try
            ' This waits with no time limit until socat has made the unit-side link.
            Do Until File.Exists(link & "-unit")
                Threading.Thread.Sleep(50)
            Loop
            ' The read and write streams are opened separately on the same terminal, each with
            ' FileShare.ReadWrite so the other can open too.
            Using unit As New FileStream(link & "-unit", FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
                  reply As New FileStream(link & "-unit", FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
                window.Ui(Sub()
                              window.Mdi.Page_item_set(2)
                              ' The program's port is pointed at the near end and opened, and
                              ' TempScanConA is set so that the send on bar item 10 goes ahead.
                              Module1.SPA.PortName = link & "-pc"
                              Module1.SPA.Open()
                              Module1.TempScanConA = True
                              window.Mdi.Bar_item_setA(11)
                              ' Clicking row 2 and then row 0 gives order 1 to row 2 and order 2
                              ' to row 0, which is why the frame begins 2,0,1.
                              ClickRow(2)
                              ClickRow(0)
                              window.Mdi.Bar_item_setA(12)
                              window.Mdi.Bar_item_setA(10)
                          End Sub)
                ' The frame carries one entry per row, for example 200 rows gives "2,0,1,"
                ' followed by 197 "0," entries, each with a trailing comma.
                Dim sent = "2,0,1," & String.Concat(Enumerable.Repeat("0,", Module1.MaxRowsLoadShedA - 3))
                ' The frame expected is zz, then P100, then the list, then ChrW(4); the byte count
                ' is zz.Length + sent.Length + 6, the 6 being the five characters of "P100," plus
                ' the closing character.
                Assert.Equal(Module1.zz & "P100," & sent & ChrW(4), ReadFrom(unit, Module1.zz.Length + sent.Length + 6))
                ' ChangingChanConName is expected to be 10 while the program waits for the echo.
                Assert.Equal(10, Module1.ChangingChanConName)

                ' The reply repeats the frame without zz and P, ending in "sret", and is written
                ' to the unit end so the program reads it from its port.
                Dim echo = Text.Encoding.ASCII.GetBytes("100," & sent & "sret")
                reply.Write(echo, 0, echo.Length)
                reply.Flush()
                ' When the echo matches, the program is expected to send a single "X" and clear
                ' ChangingChanConName.
                Assert.Equal("X", ReadFrom(unit, 1))
                Assert.Equal(0, window.Ui(Function() Module1.ChangingChanConName))
            End Using
        Finally
            ' Cleanup always runs: the connected flag is cleared and the port closed on the UI
            ' thread, then socat is killed so its terminals go away.
            window.Ui(Sub()
                          Module1.TempScanConA = False
                          Module1.SPA.Close()
                      End Sub)
            line.Kill()
        End Try
    End Sub
End Class
