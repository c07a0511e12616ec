Imports System.Reflection
Imports TempScan
Imports TempScan.Module1
Imports TempScan.My.MyProject

' The data jobs, run from the program's start (FRMmdi) on a copy of the shipped databases.
Public Class DataTests
    Implements IClassFixture(Of TheProgram)
    Private ReadOnly program As TheProgram
    Private ReadOnly Folder As String
    ''' <summary>
    ''' The fixture's Texts queue of shown messages; xUnit shares the fixture across this class, so
    ''' assertions on it also see messages left by earlier tests.
    ''' </summary>
    Private ReadOnly Shown As Concurrent.ConcurrentQueue(Of String)

    Public Sub New(program As TheProgram)
        Me.program = program
        ' The trailing slash lets file names be appended directly.
        Folder = program.Folder & "/"
        Shown = program.Texts
    End Sub

    Private Function Part(Of T)(name As String) As T
        Return program.Part(Of T)(name)
    End Function

    <Fact>
    Public Sub StartLoadsTheSettingsTheUnitsTheFieldsAndTheUnitTables()
        program.Ui(
            Sub()
                ' Startup should have read 13 general-settings rows, with the skin named in column
                ' 1 of the first row, and made unit 1's database current.
                Assert.Equal(13, DsGenInfoA.Tables("GenInfo").Rows.Count)
                Assert.Equal("Office 2007 Green", DsGenInfoA.Tables("GenInfo").Rows(0)(1))
                Assert.Equal("\t-1.accdb", CurrentTempScanA)
                ' The two setp tables are 75 and 81 columns wide; the first has 258 rows and a
                ' Boolean column 1.
                Assert.Equal(75, DsSetp1A.Tables("setp").Columns.Count)
                Assert.Equal(81, DsSetp3A.Tables("setp").Columns.Count)
                Assert.Equal(258, DsSetp1A.Tables("setp").Rows.Count)
                Assert.Equal(GetType(Boolean), DsSetp1A.Tables("setp").Columns(1).DataType)
                Assert.Equal(321, DsInfoA.Tables("info").Rows.Count)
                ' Startup also leaves a Current History.csv in the history folder.
                Assert.True(File.Exists(HisFileFolder & "Current History.csv"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AUnitIsAddedSelectedAndDeletedAndADuplicateIDIsRefused()
        program.Ui(
            Sub()
                Dim connect = Part(Of FRMConnect)("FRMConnect")
                connect.TextTempScanNameA.Text = "Cold store"
                ' ID 1 belongs to the unit already present, so this add must be refused with a
                ' message.
                connect.TextTempScanIDA.Text = "1"
                connect.AddTempScanA.PerformClick()
                Assert.Contains(Shown, Function(s) s.StartsWith("There is already an ID number"))
                connect.TextTempScanNameA.Text = "Cold store"
                connect.TextTempScanIDA.Text = "7"
                connect.AddTempScanA.PerformClick()
                Assert.True(File.Exists(Folder & "t-7.accdb"))
                ' Focusing row 1 selects the new unit: its database becomes current and its setp
                ' table is loaded with the same 258 rows.
                connect.GridView1.FocusedRowHandle = 1
                Assert.Equal("\t-7.accdb", CurrentTempScanA)
                Assert.Equal("t-7.accdb", connect.TempScanDatabaseA.Text)
                Assert.Equal(258, DsSetp1A.Tables("setp").Rows.Count)
                ' Two settings of the selected unit changed in turn are both saved.
                connect.SerialPortCombo2A.SelectedIndex = 3
                connect.SerialPortCombo5A.SelectedIndex = 1
                Dim saved As New DataSet
                DaTempScanNamesA.Fill(saved, "TempScanNames")
                Assert.Equal(3, saved.Tables(0).Rows(1)(4))
                Assert.Equal(1, saved.Tables(0).Rows(1)(7))
                ' An add with the second unit selected leaves the selection on it.
                connect.TextTempScanNameA.Text = "Spare"
                connect.TextTempScanIDA.Text = "8"
                connect.AddTempScanA.PerformClick()
                ' No message beginning FRMmidi may appear, and focus must stay on row 1 with
                ' t-7.accdb still shown.
                Assert.DoesNotContain(Shown, Function(s) s.StartsWith("FRMmidi"))
                Assert.Equal(1, connect.GridView1.FocusedRowHandle)
                Assert.Equal("t-7.accdb", connect.TempScanDatabaseA.Text)
                ' Empty diagram files for both units show that the delete removes only the
                ' selected unit's Diagram1-7.xml along with t-7.accdb.
                File.WriteAllText(Folder & "Diagram1-1.xml", "")
                File.WriteAllText(Folder & "Diagram1-7.xml", "")
                connect.DeletTempScanA.PerformClick()
                Assert.False(File.Exists(Folder & "t-7.accdb"))
                Assert.False(File.Exists(Folder & "Diagram1-7.xml"))
                Assert.True(File.Exists(Folder & "Diagram1-1.xml"))
                connect.GridView1.FocusedRowHandle = 0
                Assert.Equal("\t-1.accdb", CurrentTempScanA)
                ' The unit is gone from tempscan.accdb, and a port setting changed afterwards is saved.
                connect.SerialPortCombo3A.SelectedIndex = 2
                saved.Clear()
                DaTempScanNamesA.Fill(saved, "TempScanNames")
                Assert.Equal(2, saved.Tables(0).Rows.Count)
                Assert.Equal(2, saved.Tables(0).Rows(0)(5))
                ' The focus move after the delete left unit 1's own Parity, not unit 7's.
                Assert.Equal(2, saved.Tables(0).Rows(0)(7))
            End Sub)
    End Sub

    <Fact>
    Public Sub GenSettingsViewsChangeWithoutErrorAndComeBackToTheLastPickedChannel()
        program.Ui(
            Sub()
                Dim setp = Part(Of FRMsetp)("FRMsetp")
                program.Mdi.Page_item_set(1)
                program.Mdi.Bar_item_setA(1)
                setp.GridView1.FocusedRowHandle = 5
                ' Views 1 and 2 must keep row 5 focused after passing through views 3, 4 and 5,
                ' and no message may mention position -1.
                For Each view In {4, 1, 3, 2, 3, 5}
                    program.Mdi.Bar_item_setA(view)
                    If view < 3 Then Assert.Equal(5, setp.GridView1.FocusedRowHandle)
                Next
                Assert.DoesNotContain(Shown, Function(s) s.Contains("position -1"))
                program.Mdi.Page_item_set(0)
            End Sub)
    End Sub

    ' A group box (A0041) saves to row 0 at the column its Tag names (68), and opening the
    ' setpoint page shows it from there.
    <Fact>
    Public Sub ASetpointEditIsSavedToSetp()
        Dim setp = Part(Of FRMsetp)("FRMsetp")
        program.Ui(
            Sub()
                ' SpinEditUpdate takes the control's number and the control; LoadTempScanA then
                ' reloads from the database, so the 12.5 read back shows it was saved.
                setp.SpinEditA0001.Text = "12.5"
                setp.SpinEditUpdate(1, setp.SpinEditA0001)
                setp.SpinEditA0041.Text = "42"
                setp.SpinEditUpdate(41, setp.SpinEditA0041)
                Forms.FRMmdi.LoadTempScanA()
                Assert.Equal(12.5, DsSetp1A.Tables("setp").Rows(SetpChanSelA)(2))
                ' The box is set to 1 before the page opens, so the 42 read afterwards must have
                ' come from the saved row.
                setp.SpinEditA0041.Text = "1"
                program.Mdi.Page_item_set(1)
            End Sub)
        ' Opening the page starts TimerSetpA; the box is read only after the timer is seen
        ' disabled, within the wait limit of 10.
        Assert.True(program.WaitFor(Function() Not setp.TimerSetpA.Enabled, 10))
        Assert.Equal("42", program.Ui(Function() setp.SpinEditA0041.Text))
        program.Ui(Sub() program.Mdi.Page_item_set(0))
    End Sub

    <Fact>
    Public Sub ANamedHistoryLogIsSavedAndDeletedAndABadNameIsRefused()
        program.Ui(
            Sub()
                ' WhichTableSave 0 with BarButtonItemA23 set picks the history log; the power test
                ' below uses 1 with BarButtonItemA066.
                WhichTableSave = 0
                Forms.FRMmdi.BarButtonItemA23.EditValue = "Current History"
                ' Of the four names tried, three refusal messages are expected: the empty name,
                ' the dash, and the name differing from Cold Week only in case.
                For Each name In {"", "-", "Cold Week", "cold week"}
                    Forms.FRMSave.SaveTextA.Text = name
                    Forms.FRMSave.SaveOKA.PerformClick()
                Next
                Assert.Equal(3, Shown.Where(Function(s) s.StartsWith("You must enter a name") OrElse s.StartsWith("You cannot call the file")).Count())
                Assert.True(File.Exists(HisFileFolder & "Cold Week.csv"))
                Forms.FRMmdi.LoadTempScanA()
                ' Column 26 of info row 1 records the saved history name and goes back to - once
                ' the log is deleted.
                Assert.Equal("Cold Week", DsInfoA.Tables("info").Rows(1)(26))
                Forms.FRMmdi.BarButtonItemA23.EditValue = "Cold Week"
                Forms.FRMHistory.DeleteSaved()
                Assert.False(File.Exists(HisFileFolder & "Cold Week.csv"))
                Assert.Equal("-", DsInfoA.Tables("info").Rows(1)(26))
            End Sub)
    End Sub

    <Fact>
    Public Sub ANamedPowerLogIsSavedToItsSlot()
        program.Ui(
            Sub()
                WhichTableSave = 1
                Forms.FRMmdi.BarButtonItemA066.EditValue = "Current Power"
                Forms.FRMSave.SaveTextA.Text = "Peak"
                Forms.FRMSave.SaveOKA.PerformClick()
                Assert.True(File.Exists(PowFileFolder & "Peak.csv"))
                Forms.FRMmdi.LoadTempScanA()
                ' Power log names go in column 27 of the same row.
                Assert.Equal("Peak", DsInfoA.Tables("info").Rows(1)(27))
            End Sub)
    End Sub

    <Fact>
    Public Sub VerifyPutsTheDefaultInPlaceOfAnOutOfRangeSetpoint()
        program.Ui(
            Sub()
                ' 5000 is put into the loaded table without an adapter Update; verify must find it
                ' out of range, write 0 in its place and report one error.
                DsSetp1A.Tables("setp").Rows(3)(2) = 5000
                Part(Of FRMConnect)("FRMConnect").DatabaseVerifyA.PerformClick()
                Forms.FRMmdi.LoadTempScanA()
                Assert.Equal(0.0, DsSetp1A.Tables("setp").Rows(3)(2))
                Assert.Contains(Shown, Function(s) s.Contains("verified with 1 errors"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CompactTheUnitDatabaseKeepsItsData()
        program.Ui(
            Sub()
                ' The marker is saved with Update before compacting, so the reload afterwards
                ' checks that the compacted file kept it.
                DsInfoA.Tables("info").Rows(4)(42) = "Freezers"
                DaInfoA.Update(DsInfoA, "info")
                Part(Of FRMConnect)("FRMConnect").DatabaseCompactA.PerformClick()
                Assert.Contains(Shown, Function(s) s.Contains("has been compacted successfully"))
                ' No newdb.accdb may be left in the folder.
                Assert.False(File.Exists(Folder & "newdb.accdb"))
                Forms.FRMmdi.LoadTempScanA()
                Assert.Equal("Freezers", DsInfoA.Tables("info").Rows(4)(42))
            End Sub)
    End Sub
End Class
