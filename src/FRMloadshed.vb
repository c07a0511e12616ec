Public Class FRMloadshed
    Public Sub LoadShedLoad()
    End Sub
    Public Sub SetupLoadShed()
    End Sub
    Public Sub FinishLoadShedSetup()
    End Sub
    Public Sub SendtoTempScan()
    End Sub
    Public Sub PrintLoadShedSetting()
    End Sub
End Class
