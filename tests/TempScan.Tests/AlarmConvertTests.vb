Imports System.Reflection
Imports TempScan.Module1
Imports TempScan.My.MyProject

' The Alarms page and Convert MDB, run from the program's main window (TheProgram).
Public Class AlarmConvertTests
    Implements IClassFixture(Of TheProgram)

    ''' <summary>
    ''' The shared main-window fixture; xUnit builds it once for this class, so both tests act on
    ''' the same running program and its folders.
    ''' </summary>
    Private ReadOnly window As TheProgram

    Public Sub New(window As TheProgram)
        Me.window = window
    End Sub

    <Fact>
    Public Sub AlarmsPageShowsTheAlarmLogNumberedInFileOrder()
        ' Boxes is counted first so the end of the test can show that nothing was added to it
        ' during the whole run.
        Dim boxes = window.Boxes.Count
        window.Ui(Sub()
                      ' The unit's first new alarm (channel 3 at -18.5, the last record) is uploaded
                      ' onto the log the program wrote at its start, on a line of its own.
                      AllNew = True
                      FirstDoing = True
                      ' The text follows the unit's alarm-record layout: channel 000003, the
                      ' six-character name Freezr, a count of 000001, time fields ending with day
                      ' 5, month 1, 10:15, the reading -00185 in tenths, the end flag 0 and the
                      ' almlog keyword.
                      window.Mdi.TextInA.Text = "000003Freezr000001000000000005000001000010000015-001850almlog"
                      Forms.FrmAlarm.AlarmUpload()
                      ' Tenths become degrees, so the reading -00185 shows as -18.5 in the last
                      ' row.
                      Assert.Equal({"554", "1355", "-18.5"}, Column(Forms.FrmAlarm.GridView1, "ValueofAlarm"))

                      ' Both rows carry Number 1, so the 1 and 2 asserted below come from their
                      ' order in the file, not from the file's own Number column.
                      File.WriteAllLines(AlmFileFolder & "Current Alarm.csv", {
                          "Number,TimeandDate,ChannelNumber,ChannelName,TypeofAlarm,ValueofAlarm",
                          "1,January  5     10:15,Ch 3,Freezer,Temperature,-18.5",
                          "1,January  5     11:40,Ch 201,Suction,Pressure,Over Range"})
                      window.Mdi.Page_item_set(5)
                      Dim grid = Forms.FrmAlarm.GridView1
                      Assert.Equal({"1", "2"}, Column(grid, "Number"))
                      Assert.Equal({"January  5     10:15", "January  5     11:40"}, Column(grid, "TimeandDate"))
                      Assert.Equal({"Ch 3", "Ch 201"}, Column(grid, "ChannelNumber"))
                      Assert.Equal({"-18.5", "Over Range"}, Column(grid, "ValueofAlarm"))
                      ' The bar item is expected to hold 2, matching the two alarm rows just
                      ' loaded.
                      Assert.Equal(2, CInt(window.Mdi.BarButtonItemA095.EditValue))
                  End Sub)
        Assert.Equal(boxes, window.Boxes.Count)
    End Sub

    ' The chosen file is a History table of an older program: time, position and 216 channels.
    <Fact>
    Public Sub ConvertMdbWritesTheHistoryTableAsASavedLogThatOpensInTheGrid()
        Dim mdb = Path.Combine(window.Folder, "Cellar.mdb")
        Dim channels = String.Join(", ", Enumerable.Range(1, 216).Select(Function(c) "Ch" & c.ToString("000") & " DOUBLE"))
        ' The sqlite3 tool must be on the path; it builds the file with 216 DOUBLE channel columns
        ' and two rows inserted out of time order, the 08:00 row having Ch002 NULL.
        Process.Start("sqlite3", """" & mdb & """ ""CREATE TABLE History (TimeandDate DATETIME, Xposition INT, " & channels & ");" &
                      " INSERT INTO History (TimeandDate, Xposition, Ch001, Ch002) VALUES ('2024-01-05 09:00:00', 2, -5.5, 3), ('2024-01-05 08:00:00', 1, -6, NULL);""").WaitForExit()
        window.Ui(Sub()
                      window.Mdi.Page_item_set(3)
                      Dim dialog = Forms.FRMHistory.OpenFileDialogH
                      dialog.FileName = mdb
                      ' The user presses Enter on the file dialog, its file name filled in.
                      Dim shown = CType(GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Form)
                      ' The dialog's private form field is read by reflection so that, once the
                      ' dialog is shown, its accept button is clicked in place of the user
                      ' pressing Enter; Bar_item_setA(22) then opens that dialog.
                      AddHandler shown.Shown, Sub() shown.AcceptButton.PerformClick()
                      window.Mdi.Bar_item_setA(22)
                  End Sub)
        Dim saved = File.ReadAllLines(HisFileFolder & "Cellar.csv")
        ' A header line plus one line for each of the two rows.
        Assert.Equal(3, saved.Length)
        Assert.Equal(229, saved(1).Split(","c).Length)
        Assert.Equal("Converted", window.Boxes.Last())
        window.Ui(Sub()
                      Assert.Contains("Cellar", window.Mdi.BarButtonItemA23Edit.Items.Cast(Of String)())
                      window.Mdi.BarButtonItemA23.EditValue = "Cellar"
                      Dim grid = Forms.FRMHistory.GridView1
                      ' Rows come back sorted by time, 08:00 first, although the 09:00 row was
                      ' inserted first.
                      Assert.Equal({"05/01/2024 08:00", "05/01/2024 09:00"},
                                   Enumerable.Range(0, 2).Select(Function(r) CDate(grid.GetRowCellValue(r, "TimeandDate")).ToString("dd/MM/yyyy HH:mm")))
                      Assert.Equal({"1", "2"}, Column(grid, "Xposition"))
                      Assert.Equal({"-6.0", "-5.5"}, Column(grid, "Ch001"))
                      ' The NULL cell shows as N - L, and the whole number 3 gains one decimal.
                      Assert.Equal({"N - L", "3.0"}, Column(grid, "Ch002"))
                  End Sub)
    End Sub

    ' A column of the grid as the user reads it.
    Private Shared Function Column(grid As DevExpress.XtraGrid.Views.Grid.GridView, field As String) As String()
        Return Enumerable.Range(0, grid.RowCount).Select(Function(r) CStr(grid.GetRowCellValue(r, field))).ToArray()
    End Function
End Class
