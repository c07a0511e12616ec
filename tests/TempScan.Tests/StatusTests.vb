Imports System.Threading
Imports DevExpress.XtraDiagram
Imports TempScan.Module1

' Room Status (FrmStatusRA), the panel editor (FrmPanel) and Compressor/Condenser Status
' (FrmStatusCA), driven as FRMmdi drives them. Each test runs on its own STA thread, so it gets
' fresh default form instances; the unit's tables are built in memory.
Public Class StatusTests
    ' A message box is closed and its caption and text kept; any but the expected ones fail the test.
    Private Shared Sub RunSta(test As Action, ParamArray expected As String())
        ' Exceptions thrown on the test thread cannot reach the caller directly, so the first one
        ' is kept here and thrown again after Join.
        Dim failure As Exception = Nothing
        ' WinForms and DevExpress controls need a single-threaded apartment, and this thread runs
        ' the whole test, message loop included.
        Dim t As New Thread(Sub()
                                Dim boxes As New List(Of String)
                                ' A WinForms timer ticks on this thread's message loop. That loop
                                ' is also pumped by the modal loop of a message box, so the timer
                                ' fires while test() is blocked inside one.
                                Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
                                AddHandler closer.Tick, Sub()
                                                            ' ToList takes a snapshot because Close changes
                                                            ' Application.OpenForms during the loop. FrmPanel is
                                                            ' left out because the panel tests answer it through
                                                            ' their own timer.
                                                            For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso TypeOf f IsNot TempScan.FrmPanel).ToList()
                                                                ' Each entry is the caption, then ": ", then each
                                                                ' child control's text joined by spaces. A box
                                                                ' captioned "To many Characters." with one child
                                                                ' whose text is "OK" gives "To many Characters.:
                                                                ' OK".
                                                                boxes.Add(box.Text & ": " & String.Join(" ", box.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                                                box.Close()
                                                            Next
                                                        End Sub
                                ' Started before test() so that a box raised at the first step is
                                ' still caught.
                                closer.Start()
                                Try
                                    test()
                                    ' The comparison checks both order and count, so with no
                                    ' expected strings any box at all fails the test.
                                    Assert.Equal(expected, boxes)
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                ' Reached on both success and failure, because the Catch above
                                ' swallows the exception.
                                closer.Dispose()
                            End Sub)
        ' The apartment state can only be set before Start.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        ' Wrapping ToString keeps the other thread's stack trace in the message text.
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ' The columns named in flags are Boolean, as the database's BOOLEAN columns come back.
    Private Shared Function Table(name As String, rows As Integer, cols As Integer, value As Object, ParamArray flags As Integer()) As DataTable
        ' Column 0 is an integer ID and columns 1 to cols-1 are named "C1", "C2" and so on, so a
        ' column index and its number match.
        Dim dt As New DataTable(name)
        dt.Columns.Add("ID", GetType(Integer))
        For c = 1 To cols - 1
            ' The indexes in flags are the same column indexes c. Every other column is typed
            ' Object so it takes any value.
            dt.Columns.Add("C" & c, If(flags.Contains(c), GetType(Boolean), GetType(Object)))
        Next
        For r = 0 To rows - 1
            Dim row = dt.NewRow()
            ' IDs are 1-based, so row r describes channel or unit r + 1.
            row(0) = r + 1
            For c = 1 To cols - 1
                row(c) = value
            Next
            dt.Rows.Add(row)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Clears the DataSet first so the new table is always Tables(0) and no earlier test's table
    ''' stays.
    ''' </summary>
    Private Shared Sub SetTable(ds As DataSet, dt As DataTable)
        ds.Tables.Clear()
        ds.Tables.Add(dt)
    End Sub

    ' A unit with channels 1 and 2 on the room page, no auxiliary probes, and compressor 1 of three
    ' stages, compressor 2 Variable and condenser 1 variable in the banks.
    Private Shared Sub LoadUnit()
        ' GenInfo has 13 rows of ID plus C1 to C30, all zero.
        SetTable(DsGenInfoA, Table("GenInfo", 13, 31, 0))
        ' This is the only GenInfo cell not left at zero.
        DsGenInfoA.Tables(0).Rows(10)(30) = False
        Dim info = Table("info", 321, 67, 0, 7)
        For r = 0 To 320
            ' r < 2 is True only for IDs 1 and 2 and False for the other 319 rows.
            info.Rows(r)(7) = (r < 2)
            ' Column 52 gives the tab names "Tab 1", "Tab 2" and so on. The compressor test reads
            ' "Tab 1" back from the first tab page.
            info.Rows(r)(52) = "Tab " & (r + 1)
        Next
        SetTable(DsInfoA, info)
        ' Saves reach no database: the adapter has no commands and skips every row.
        DaInfoA = Activator.CreateInstance(DaHistory.GetType())
        ' With this set, Update records a row's error on the row instead of throwing.
        DaInfoA.ContinueUpdateOnError = True
        Dim setp1 = Table("setp", 258, 75, 215)
        For r = 0 To 257
            ' Column 24 holds the row number as text ("1" to "258") and column 25 holds "Room1" to
            ' "Room258". Every other cell is 215.
            setp1.Rows(r)(24) = Convert.ToString(r + 1)
            setp1.Rows(r)(25) = "Room" & (r + 1)
        Next
        SetTable(DsSetp1A, setp1)
        SetTable(DsSetp2A, Table("setp", 258, 75, 0))
        DsSetp2A.Tables(0).Rows(0)(4) = 100
        DsSetp2A.Tables(0).Rows(0)(9) = 1
        SetTable(DsSetp3A, Table("setp", 258, 81, 0))
        ' These are the only non-zero cells of the third setp table, so every bank not set here
        ' reads 0.
        With DsSetp3A.Tables(0)
            .Rows(0)(7) = 2
            .Rows(0)(12) = 1
            .Rows(0)(17) = 2
            .Rows(1)(17) = 9
            .Rows(0)(21) = 4
        End With
        TempScanVersion = 15
        TempScanIDdoing = 7
    End Sub

    ' A reply of the given length: header, zeros, the fields placed at their 1-based positions,
    ' then the keyword.
    Private Shared Function Reply(length As Integer, keyword As String, ParamArray fields As Object()) As String
        ' The 19-character header is followed by zeros, then cut to length. Reply(2694, "status",
        ' ...) gives 2694 characters plus "status", 2700 in all.
        Dim s = ("01/02/2025 10:20:30" & New String("0"c, length)).Substring(0, length).ToCharArray()
        ' fields comes in pairs of 1-based position and text, so an odd count throws on fields(i +
        ' 1).
        For i = 0 To fields.Length - 1 Step 2
            Dim text = CStr(fields(i + 1))
            ' Overwrites from position - 1. For example, (20, "000215") fills characters 20 to 25,
            ' right after the header, and the next field at 26 follows it directly.
            text.CopyTo(0, s, CInt(fields(i)) - 1, text.Length)
        Next
        Return New String(s) & keyword
    End Function

    <Fact>
    Public Sub StatusReplyFillsTheRoomPanelsAndTheirDiagramShapes()
        RunSta(Sub()
                   LoadUnit()
                   ' Channels 3 to 20 are shown too: the room page is full.
                   For r = 2 To 19
                       ' Together with rows 0 and 1 this makes 20 channels shown.
                       DsInfoA.Tables(0).Rows(r)(7) = True
                   Next
                   Dim ra = TempScan.My.MyProject.Forms.FrmStatusRA
                   ra.Show()
                   ' Stops the form's own timer so nothing it does runs between the steps and the
                   ' asserts.
                   ra.Timer1.Enabled = False
                   ' Status_Do finds the shape by this tag. The asserts below show it receives
                   ' channel 1's reading.
                   Dim shape As New DiagramShape With {.Tag = "101-100"}
                   ra.DiagramControl1.Items.Add(shape)
                   ' Channel 1 reads 21.5 with its alarm on; channel 2 is not connected.
                   TempScan.My.MyProject.Forms.FRMmdi.TextInA.Text = Reply(2694, "status", 20, "000215", 26, "1", 27, "-01000")
                   ' Status_Do reads the reply from FRMmdi.TextInA. The asserts show "000215"
                   ' becoming 21.5 and "-01000" becoming "Not Con".
                   ra.Status_Do()
                   Assert.Equal("21.5", ra.TextEdit22.Text)
                   Assert.Equal(DarkRed, ra.LabelControl18.BackColor)
                   Assert.Equal("Not Con", ra.TextEdit29.Text)
                   Assert.Equal(Cwhite, ra.LabelControl19.BackColor)
                   Assert.Contains("CTL 21.5", shape.Content)
                   Assert.EndsWith("ALARM", shape.Content)

                   ' A tick for a 21st channel in the channel grid is refused and not kept.
                   Dim grid = ra.GridSelectRA.Controls.OfType(Of DataGridView)().Single()
                   ' Calls the protected OnCellClick so CellClick is raised as a user's click
                   ' would raise it. Column 7, row 20 is the tick for the 21st channel.
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(7, 20)})
                   ' The cell stays False, and the refusal shows the "Channels Displayed Full" box
                   ' that RunSta expects.
                   Assert.Equal(False, DsInfoA.Tables(0).Rows(20)(7))
                   ra.Dispose()
               End Sub, "Channels Displayed Full: OK")
    End Sub

    <Fact>
    Public Sub ATabNameOverFiftyCharactersIsCutToFiftySavedAndGivenToItsTab()
        RunSta(Sub()
                   LoadUnit()
                   Dim forms = TempScan.My.MyProject.Forms
                   ' A145 opens FrmTabNames for the Room Status tabs; a long name is pasted into box 1.
                   TabNamesRC = True
                   forms.FrmTabNames.Show()
                   ' The name is 56 characters, so the 6 characters after the 50th are cut.
                   Dim name = "Cold store 1, north wing, ground floor, loading bay side"
                   forms.FrmTabNames.TextEdit1.Text = name
                   forms.FrmTabNames.SimpleButton1.PerformClick()
                   ' Row 0, column 42 of the info table holds the first Room Status tab's name.
                   Assert.Equal(name.Substring(0, 50), DsInfoA.Tables(0).Rows(0)(42))
                   Assert.Equal(name.Substring(0, 50), forms.FrmStatusRA.XtraTabControl1.TabPages(0).Text)
                   forms.FrmStatusRA.Dispose()
               End Sub, "To many Characters.: OK")
    End Sub

    <Fact>
    Public Sub PanelPlacedThroughFrmPanelIsSavedAndLoadedAgain()
        RunSta(Sub()
                   LoadUnit()
                   ' A fresh folder means no diagram file saved by an earlier test is loaded.
                   ' SavePanels writes into the current directory, as the File.Exists check shows.
                   Dim folder = Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N"))
                   Directory.CreateDirectory(folder)
                   Directory.SetCurrentDirectory(folder)
                   RibbonPageOpen = 6
                   DiagramRightClick = False
                   ' The asserts below show that 2 gives an ellipse.
                   ShapetoUse = 2
                   Dim forms = TempScan.My.MyProject.Forms
                   forms.FrmStatusRA.Show()
                   forms.FrmStatusRA.Timer1.Enabled = False
                   ' PlacePanel shows FrmPanel modally and blocks. This timer ticks inside that
                   ' modal loop, stops itself so it answers only once, picks 2 and confirms. The
                   ' asserts show 2 gives tag "102-100" and "Rm 2".
                   Dim ok As New System.Windows.Forms.Timer With {.Interval = 200}
                   AddHandler ok.Tick, Sub()
                                           ok.Stop()
                                           forms.FrmPanel.SpinEdit2.Value = 2
                                           forms.FrmPanel.SimpleButton1.PerformClick()
                                       End Sub
                   ok.Start()
                   forms.FrmStatusRA.PlacePanel()
                   Dim placed = forms.FrmStatusRA.DiagramControl1.Items(0)
                   Assert.Equal(DevExpress.Diagram.Core.BasicShapes.Ellipse, placed.Shape)
                   Assert.Equal("102-100", Convert.ToString(placed.Tag))
                   Assert.StartsWith("Rm 2", placed.Content)
                   forms.FrmStatusRA.SavePanels()
                   Assert.True(File.Exists(Path.Combine(folder, "Diagram1-7.xml")))
                   forms.FrmStatusRA.Dispose()

                   ' A new Room Status form loads the saved panels back.
                   Dim loaded = forms.FrmStatusRA
                   loaded.Show()
                   loaded.Timer1.Enabled = False
                   Assert.Equal(1, loaded.DiagramControl1.Items.Count)
                   Dim again = loaded.DiagramControl1.Items(0)
                   Assert.Equal(placed.Shape, again.Shape)
                   Assert.Equal(placed.Content, again.Content)
                   Assert.Equal("102-100", Convert.ToString(again.Tag))
                   ' CObj lets X be read late-bound from Position.
                   Assert.Equal(CObj(placed.Position).X, CObj(again.Position).X)
                   Assert.Equal(placed.Width, again.Width)
                   ' ToArgb compares colour values only. Color equality would also compare whether
                   ' the colour is a named colour.
                   Assert.Equal(placed.Appearance.BackColor.ToArgb(), again.Appearance.BackColor.ToArgb())
                   Assert.Equal(placed.Appearance.Font.Size, again.Appearance.Font.Size)
                   loaded.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub PanelPlacedOnPageEightAfterARoomPanelEditIsDrawnWithItsTextApartFromItsFill()
        RunSta(Sub()
                   LoadUnit()
                   ' A new current folder, so no earlier diagram is loaded onto either form.
                   Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N"))).FullName)
                   RibbonPageOpen = 6
                   DiagramRightClick = False
                   DonePanelSetup = False
                   ShapetoUse = 0
                   Dim forms = TempScan.My.MyProject.Forms
                   forms.FrmStatusRA.Show()
                   forms.FrmStatusRA.Timer1.Enabled = False
                   forms.FrmStatusRA.UnLockPanels()
                   Dim ok As New System.Windows.Forms.Timer With {.Interval = 200}
                   ' This timer never stops itself. It confirms every visible FrmPanel until it is
                   ' disposed after FrmStatusCA's PlacePanel returns.
                   AddHandler ok.Tick, Sub()
                                           For Each panel In Application.OpenForms.OfType(Of TempScan.FrmPanel)().Where(Function(f) f.Visible).ToList()
                                               panel.SimpleButton1.PerformClick()
                                           Next
                                       End Sub
                   ok.Start()
                   forms.FrmStatusRA.PlacePanel()
                   ' A right-click edits the room panel; the edit closes FrmPanel, so page 8 gets a fresh one.
                   GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(forms.FrmStatusRA.DiagramControl1, {New MouseEventArgs(MouseButtons.Right, 1, 100, 200, 0)})
                   Assert.False(DiagramRightClick)
                   RibbonPageOpen = 8
                   ' Set before FrmStatusCA is shown, so its load sees this GenInfo value.
                   DsGenInfoA.Tables(0).Rows(12)(1) = 1
                   forms.FrmStatusCA.Show()
                   forms.FrmStatusCA.PlacePanel()
                   ok.Dispose()
                   Dim diagram = forms.FrmStatusCA.DiagramControl1
                   Assert.Equal(1, diagram.Items.Count)
                   ' FrmPanel places its panel at (10, 150), 200 by 100.
                   Using shot As New Drawing.Bitmap(diagram.Width, diagram.Height)
                       diagram.DrawToBitmap(shot, New Drawing.Rectangle(0, 0, shot.Width, shot.Height))
                       ' (25, 160) lies inside the panel and is taken as its fill colour.
                       Dim fill = shot.GetPixel(25, 160)
                       ' Range(20, 180) gives x from 20 to 199 and Range(160, 80) gives y from 160
                       ' to 239, all inside the panel. Any pixel that differs from the fill shows
                       ' text drawn apart from it.
                       Dim inside = From x In Enumerable.Range(20, 180) From y In Enumerable.Range(160, 80) Select shot.GetPixel(x, y)
                       Assert.Contains(inside, Function(c) c <> fill)
                   End Using
                   forms.FrmStatusCA.Dispose()
                   forms.FrmStatusRA.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub CompressorRepliesFillTheStandardCompScanAndPanelViews()
        RunSta(Sub()
                   LoadUnit()
                   Dim forms = TempScan.My.MyProject.Forms
                   Dim ca = forms.FrmStatusCA
                   ca.Show()
                   ' The first tab page's name comes from info row 0, column 52.
                   Assert.Equal("Tab 1", ca.XtraTabControl1.TabPages(0).Text)
                   ' The asserts show this tag receiving condenser 1's text.
                   Dim shape As New DiagramShape With {.Tag = "201-100"}
                   ca.DiagramControl1.Items.Add(shape)
                   ' Compressor 1: stages 1 and 3 on. Compressor 2: Variable at 45 %, alarm.
                   ' Condenser 1: variable fan on and loaded, one step, 60 %. Pressure 1 is 123.
                   forms.FRMmdi.TextInA.Text = Reply(652, "presss", 20, "101", 35, "1", 43, "000045", 49, "1",
                                                     425, "1110000060", 557, "000123", 563, "-01000")
                   ca.Statusp_do()
                   Dim standard = ca.PanelControl1.Controls
                   ' The stages are listed from the highest down.
                   Assert.Equal("Comp 1" & vbCrLf & vbCrLf & "Stage 3 ON" & vbCrLf & "Stage 2 OFF" & vbCrLf & "Stage 1 ON", standard(0).Text)
                   Assert.Equal(ColourDaily2, standard(0).BackColor)
                   Assert.Equal("Comp 2" & vbCrLf & "Variable" & vbCrLf & "ON" & vbCrLf & "45 %" & vbCrLf & "ALARM", standard(1).Text)
                   Assert.Equal(DarkRed, standard(1).BackColor)
                   Assert.Equal("Cond 1" & vbCrLf & "60 %" & vbCrLf & "Loaded" & vbCrLf & "Step 1" & vbCrLf & "Var ON", shape.Content)
                   ' Indexes 39 and 40 of the same panel hold the pressure readings.
                   Assert.Equal("Press 1" & vbCrLf & "123", standard(39).Text)
                   Assert.Equal("Press 2" & vbCrLf & "N-C", standard(40).Text)
                   Assert.False(standard(2).Visible)

                   ' CompScan: compressor 1 suction 45, discharge 180, oil 30, 85.5 degrees; no sensor on 2.
                   forms.FRMmdi.TextInA.Text = Reply(694, "compsc", 20, "000045000180000030000855", 45, "-01002")
                   ca.Statuscs_Do()
                   Assert.Equal("Comp 1" & vbCrLf & "Suc 45" & vbCrLf & "Dis 180" & vbCrLf & "Oil 30" & vbCrLf & "Temp 85.5", ca.PanelControl3.Controls(0).Text)
                   Assert.Contains("Suc No Sen", ca.PanelControl3.Controls(1).Text)
                   ca.Dispose()
               End Sub)
    End Sub
End Class
