' The History and Power pages (jobs 20 and 24): a log file shown as a grid and as a line chart,
' opened from the ribbon of the program's main window (TheProgram).
Public Class HistoryPowerTests
    Implements IClassFixture(Of TheProgram)

    Private ReadOnly window As TheProgram

    Public Sub New(window As TheProgram)
        Me.window = window
        Do While window.Boxes.TryDequeue(Nothing)
        Loop
    End Sub

    Private Sub OpenPage(name As String)
        Dim ribbon = window.Mdi.ribbonControl1
        ribbon.SelectedPage = ribbon.Pages.First(Function(p) p.Text = name)
    End Sub

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(Descendants(child)))
    End Function

    ' Picks an entry in a bar item's ribbon list, as the user does.
    Private Sub Pick(item As Object, entry As String)
        Dim picker = Descendants(window.Mdi.ribbonControl1).First(Function(c) c.Tag Is item).Controls.OfType(Of ComboBox)().Single()
        GetType(ComboBox).GetMethod("OnDropDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(picker, {EventArgs.Empty})
        picker.SelectedIndex = picker.FindStringExact(entry)
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(picker, {EventArgs.Empty})
    End Sub

    Private Shared Function Column(grid As DevExpress.XtraGrid.Views.Grid.GridView, field As String) As String()
        Return Enumerable.Range(0, grid.RowCount).Select(Function(r) CStr(grid.GetRowCellValue(r, field))).ToArray()
    End Function

    <Fact>
    Public Sub HistoryPageShowsTheLogInTimeOrderAndChartsEachShownChannel()
        window.Mdi.Invoke(
            Sub()
                ' Shown: channels 1 and 2 (temperature), 201 (pressure) and 216 (level).
                Dim info = TempScan.Module1.DsInfoA.Tables("info")
                For r = 0 To 215
                    info.Rows(r)(28) = {0, 1, 200, 215}.Contains(r)
                Next
                File.WriteAllLines(TempScan.Module1.HisFileFolder & "Current History.csv", {
                    "ID,TimeandDate,Xposition,Ch001,Ch002,Ch201,Ch216",
                    "1,2024-01-05 10:00:00,1,21.5,-1000,300,55",
                    "2,2024-01-05 08:00:00,2,20,19.5,310,50",
                    "3,2024-01-05 09:00:00,3,22.25,18,-1000,60"})
                OpenPage("History")
                Dim history = TempScan.My.MyProject.Forms.FRMHistory
                Dim grid = history.GridView1
                Assert.Equal({"05/01/2024 08:00", "05/01/2024 09:00", "05/01/2024 10:00"},
                             Enumerable.Range(0, 3).Select(Function(r) CDate(grid.GetRowCellValue(r, "TimeandDate")).ToString("dd/MM/yyyy HH:mm")))
                Assert.Equal({"1", "2", "3"}, Column(grid, "Xposition"))
                Assert.Equal({"20.0", "22.25", "21.5"}, Column(grid, "Ch001"))
                Assert.Equal({"19.5", "18.0", "N - L"}, Column(grid, "Ch002"))
                Assert.Equal({"310", "N - L", "300"}, Column(grid, "Ch201"))

                ' Level (A085) charts channel 216, pressure (A086) 201-215, temperature (A087) 1-200.
                For Each graph In {(85, 1), (86, 1), (87, 2)}
                    history.LPTSelect(graph.Item1)
                    Assert.Equal(graph.Item2, history.ChartHistoryA.Series.Count)
                Next
                Dim range = history.ChartHistoryA.Diagram.AxisY.WholeRange
                Assert.Equal({18.0, 22.25}, {range.MinValue, range.MaxValue})

                ' Above (A076), picked in its ribbon list: the grid is drawn again, the cells over it
                ' in the high colour.
                Dim cells = history.GridHistoryA.Controls.OfType(Of DataGridView)().Single(), redrawn = False
                AddHandler cells.Invalidated, Sub() redrawn = True
                Pick(window.Mdi.BarButtonItemA076, "21")
                Assert.True(redrawn)
                Assert.Equal(21.0, CDbl(window.Mdi.BarButtonItemA076.EditValue))
                Dim colours As New List(Of Drawing.Color)
                AddHandler grid.RowCellStyle, Sub(s, e) If e.Column.FieldName = "Ch001" Then colours.Add(e.Appearance.ForeColor)
                Dim shown = Enumerable.Range(0, 3).Select(Function(r) cells.Rows(r).Cells(3).FormattedValue).ToList()
                Dim high = Drawing.Color.FromArgb(CInt(TempScan.Module1.DsGenInfoA.Tables("GenInfo").Rows(1)(20)))
                Assert.Equal({False, True, True}, colours.Select(Function(c) c = high))

                ' From the second record: the range still ends at the newest, and Above 21 marks
                ' the rows the grid shows.
                history.GridChange(2, 42)
                Assert.Equal({"2", "3"}, Column(grid, "Xposition"))
                Pick(window.Mdi.BarButtonItemA076, "21")
                colours.Clear()
                shown = Enumerable.Range(0, 2).Select(Function(r) cells.Rows(r).Cells(3).FormattedValue).ToList()
                Assert.Equal({True, True}, colours.Select(Function(c) c = high))

                ' From the second record the one pressure reading is 300: the top limit (A076) and the
                ' bottom limit (A077) are both 300.
                history.LPTSelect(86)
                Assert.Equal({300.0, 300.0}, {CDbl(window.Mdi.BarButtonItemA076.EditValue), CDbl(window.Mdi.BarButtonItemA077.EditValue)})
            End Sub)
        Assert.Empty(window.Boxes)
    End Sub

    <Fact>
    Public Sub PowerPageChartsWattsOverTheChosenRange()
        window.Mdi.Invoke(
            Sub()
                File.WriteAllLines(TempScan.Module1.PowFileFolder & "Current Power.csv", {
                    "ID,TimeandDate,Xposition,TimeBase,Watts",
                    "1,2024-01-05 09:00:00,1,60,1500",
                    "2,2024-01-05 07:00:00,2,60,-1000",
                    "3,2024-01-05 08:00:00,3,60,900",
                    "4,2024-01-05 10:00:00,4,60,1200"})
                OpenPage("Power Used")
                Dim power = TempScan.My.MyProject.Forms.FrmPower
                Assert.Equal({"N - L", "900", "1500", "1200"}, Column(power.GridView1, "Watts"))
                Assert.Equal("Watts", power.ChartPowerA.Series.Single().Name)
                Dim range = power.ChartPowerA.Diagram.AxisY.WholeRange
                Assert.Equal({900.0, 1500.0}, {range.MinValue, range.MaxValue})

                ' From position 3 up to the finish GridSetup set (the newest, 4): two rows are left in
                ' the grid and in the chart. Above 1300 (A072) then marks the first row shown.
                power.GridChange(3, 69)
                Assert.Equal({"1500", "1200"}, Column(power.GridView1, "Watts"))
                Assert.Equal({1200.0, 1500.0}, {range.MinValue, range.MaxValue})
                Pick(window.Mdi.BarButtonItemA072, "1300")
                Dim colours As New List(Of Drawing.Color), cells = power.GridPowerA.Controls.OfType(Of DataGridView)().Single()
                AddHandler power.GridView1.RowCellStyle, Sub(s, e) If e.Column.FieldName = "Watts" Then colours.Add(e.Appearance.ForeColor)
                Dim shown = Enumerable.Range(0, 2).Select(Function(r) cells.Rows(r).Cells(4).FormattedValue).ToList()
                Dim high = Drawing.Color.FromArgb(CInt(TempScan.Module1.DsGenInfoA.Tables("GenInfo").Rows(1)(20)))
                Assert.Equal({True, False}, colours.Select(Function(c) c = high))

                ' One row left: both limits are its reading, and it is not marked above.
                power.GridChange(4, 69)
                Assert.Equal({1200.0, 1200.0}, {CDbl(window.Mdi.BarButtonItemA072.EditValue), CDbl(window.Mdi.BarButtonItemA073.EditValue)})
                colours.Clear()
                shown = {cells.Rows(0).Cells(4).FormattedValue}.ToList()
                Assert.DoesNotContain(high, colours)
            End Sub)
        Assert.Empty(window.Boxes)
    End Sub
End Class
