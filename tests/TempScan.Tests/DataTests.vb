Imports System.Reflection
Imports TempScan
Imports TempScan.Module1
Imports TempScan.My.MyProject

' The data jobs, run from the program's start (FRMmdi) on a copy of the shipped databases.
Public Class DataTests
    Private Shared Folder As String
    Private Shared ReadOnly Shown As New List(Of String)
    Private Shared Answering As Threading.Timer
    Private Shared ReadOnly Answered As New HashSet(Of Form)

    ' Starts the program once in a fresh folder; message boxes are answered Yes and their text kept.
    Private Shared Sub Start()
        If Folder IsNot Nothing Then Exit Sub
        Folder = Path.Combine(Path.GetTempPath(), "ts-data-" & Guid.NewGuid().ToString("N")) & "/"
        For Each log In {"History", "Power", "Alarm"}
            Directory.CreateDirectory(Folder & "DataLogFiles/" & log)
        Next
        For Each db In {"tempscan.accdb", "ts.accdb", "t-1.accdb"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, db), Folder & db)
        Next
        ChDir(Folder)
        DbSourceTempSansA = "Data Source = " & Folder & "tempscan.accdb"
        DbSourceTempSanCurrentA = "Data Source = " & CurDir()
        HisFileFolder = Folder & "DataLogFiles/History/"
        PowFileFolder = Folder & "DataLogFiles/Power/"
        AlmFileFolder = Folder & "DataLogFiles/Alarm/"
        Answering = New Threading.Timer(Sub()
                                            For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                                                SyncLock Shown
                                                    If Answered.Contains(box) Then Continue For
                                                    Answered.Add(box)
                                                    Shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                                End SyncLock
                                                box.BeginInvoke(Sub() box.DialogResult = DialogResult.Yes)
                                            Next
                                        End Sub, Nothing, 100, 100)
        Forms.FRMmdi.Show()
        Application.DoEvents()
    End Sub

    ' FRMmdi's own FRMConnect and FRMsetp, the ones it shows.
    Private Shared Function Part(Of T)(name As String) As T
        Return CType(GetType(FRMmdi).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Forms.FRMmdi), T)
    End Function

    <Fact>
    Public Sub StartLoadsTheSettingsTheUnitsTheFieldsAndTheUnitTables()
        Start()
        Assert.Equal(13, DsGenInfoA.Tables("GenInfo").Rows.Count)
        Assert.Equal("Office 2007 Green", DsGenInfoA.Tables("GenInfo").Rows(0)(1))
        Assert.Equal("\t-1.accdb", CurrentTempScanA)
        Assert.Equal(75, DsSetp1A.Tables("setp").Columns.Count)
        Assert.Equal(81, DsSetp3A.Tables("setp").Columns.Count)
        Assert.Equal(258, DsSetp1A.Tables("setp").Rows.Count)
        Assert.Equal(GetType(Boolean), DsSetp1A.Tables("setp").Columns(1).DataType)
        Assert.Equal(321, DsInfoA.Tables("info").Rows.Count)
        Assert.True(File.Exists(HisFileFolder & "Current History.csv"))
    End Sub

    <Fact>
    Public Sub AUnitIsAddedSelectedAndDeletedAndADuplicateIDIsRefused()
        Start()
        Dim connect = Part(Of FRMConnect)("FRMConnect")
        connect.TextTempScanNameA.Text = "Cold store"
        connect.TextTempScanIDA.Text = "1"
        connect.AddTempScanA.PerformClick()
        Assert.Contains(Shown, Function(s) s.StartsWith("There is already an ID number"))
        connect.TextTempScanNameA.Text = "Cold store"
        connect.TextTempScanIDA.Text = "7"
        connect.AddTempScanA.PerformClick()
        Assert.True(File.Exists(Folder & "t-7.accdb"))
        connect.GridView1.FocusedRowHandle = 1
        Assert.Equal("\t-7.accdb", CurrentTempScanA)
        Assert.Equal("t-7.accdb", connect.TempScanDatabaseA.Text)
        Assert.Equal(258, DsSetp1A.Tables("setp").Rows.Count)
        connect.DeletTempScanA.PerformClick()
        Assert.False(File.Exists(Folder & "t-7.accdb"))
        connect.GridView1.FocusedRowHandle = 0
        Assert.Equal("\t-1.accdb", CurrentTempScanA)
    End Sub

    <Fact>
    Public Sub ASetpointEditIsSavedToSetp()
        Start()
        Dim setp = Part(Of FRMsetp)("FRMsetp")
        setp.SpinEditA0001.Text = "12.5"
        setp.SpinEditUpdate(1, setp.SpinEditA0001)
        Forms.FRMmdi.LoadTempScanA()
        Assert.Equal(12.5, DsSetp1A.Tables("setp").Rows(SetpChanSelA)(2))
    End Sub

    <Fact>
    Public Sub ANamedHistoryLogIsSavedAndDeletedAndABadNameIsRefused()
        Start()
        WhichTableSave = 0
        Forms.FRMmdi.BarButtonItemA23.EditValue = "Current History"
        For Each name In {"", "-", "Cold Week", "cold week"}
            Forms.FRMSave.SaveTextA.Text = name
            Forms.FRMSave.SaveOKA.PerformClick()
        Next
        Assert.Equal(3, Shown.Where(Function(s) s.StartsWith("You must enter a name") OrElse s.StartsWith("You cannot call the file")).Count())
        Assert.True(File.Exists(HisFileFolder & "Cold Week.csv"))
        Forms.FRMmdi.LoadTempScanA()
        Assert.Equal("Cold Week", DsInfoA.Tables("info").Rows(1)(26))
        Forms.FRMmdi.BarButtonItemA23.EditValue = "Cold Week"
        Forms.FRMHistory.DeleteSaved()
        Assert.False(File.Exists(HisFileFolder & "Cold Week.csv"))
        Assert.Equal("-", DsInfoA.Tables("info").Rows(1)(26))
    End Sub

    <Fact>
    Public Sub ANamedPowerLogIsSavedToItsSlot()
        Start()
        WhichTableSave = 1
        Forms.FRMmdi.BarButtonItemA066.EditValue = "Current Power"
        Forms.FRMSave.SaveTextA.Text = "Peak"
        Forms.FRMSave.SaveOKA.PerformClick()
        Assert.True(File.Exists(PowFileFolder & "Peak.csv"))
        Forms.FRMmdi.LoadTempScanA()
        Assert.Equal("Peak", DsInfoA.Tables("info").Rows(1)(27))
    End Sub

    <Fact>
    Public Sub VerifyPutsTheDefaultInPlaceOfAnOutOfRangeSetpoint()
        Start()
        DsSetp1A.Tables("setp").Rows(3)(2) = 5000
        Part(Of FRMConnect)("FRMConnect").DatabaseVerifyA.PerformClick()
        Forms.FRMmdi.LoadTempScanA()
        Assert.Equal(0.0, DsSetp1A.Tables("setp").Rows(3)(2))
        Assert.Contains(Shown, Function(s) s.Contains("verified with 1 errors"))
    End Sub

    <Fact>
    Public Sub CompactTheUnitDatabaseKeepsItsData()
        Start()
        DsInfoA.Tables("info").Rows(4)(42) = "Freezers"
        DaInfoA.Update(DsInfoA, "info")
        Part(Of FRMConnect)("FRMConnect").DatabaseCompactA.PerformClick()
        Assert.Contains(Shown, Function(s) s.Contains("has been compacted successfully"))
        Assert.False(File.Exists(Folder & "newdb.accdb"))
        Forms.FRMmdi.LoadTempScanA()
        Assert.Equal("Freezers", DsInfoA.Tables("info").Rows(4)(42))
    End Sub
End Class
