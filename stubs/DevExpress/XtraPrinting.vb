' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraPrinting
    Public Class PrintingSystemBase
        Public ReadOnly Property [PageSettings] As New PageSettingsPart
        Public Class PageSettingsPart
            Public Property [BottomMargin] As Integer
            Public Property [Landscape] As Boolean
            Public Property [LeftMargin] As Integer
            Public Property [RightMargin] As Integer
            Public Property [TopMargin] As Integer
        End Class
    End Class
End Namespace
