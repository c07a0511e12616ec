' The program keeps its state in modules and default form instances, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ModuleTests
    <Fact>
    Public Sub SaveTableACopiesAndRemoveTableADeletesALogFile()
        Dim folder = Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        TempScan.Module1.HisFileFolder = folder
        File.WriteAllText(folder & "Current History.csv", "ID,TimeandDate" & vbCrLf)
        TempScan.Module1.SaveTableA("Cold Week", "Current History")
        Assert.Equal("ID,TimeandDate" & vbCrLf, File.ReadAllText(folder & "Cold Week.csv"))
        TempScan.Module1.RemoveTableA("Cold Week")
        Assert.False(File.Exists(folder & "Cold Week.csv"))
    End Sub
End Class
