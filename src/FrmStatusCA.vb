Public Class FrmStatusCA
    Public Sub LockPanels()
    End Sub
    Public Sub UnLockPanels()
    End Sub
    Public Sub SavePanels()
    End Sub
    Public Sub PlacePanel()
    End Sub
    Public Sub DeletePanel()
    End Sub
    Public Sub QuickPrint()
    End Sub
    Public Sub PreviewPrint()
    End Sub
    Public Sub Statusp_do()
    End Sub
    Public Sub Statuscs_Do()
    End Sub
End Class
