' DevExpress stand-in for XtraPrinting: the page settings that GridView's PrintInitialize handlers
' set; GridView hands them on to a WinForms PrintDocument. Called members only.
Namespace DevExpress.XtraPrinting
    Public Class PrintingSystemBase
        Public ReadOnly Property [PageSettings] As New PageSettingsPart
        ''' <summary>Margins in hundredths of an inch, as WinForms printing counts them.</summary>
        Public Class PageSettingsPart
            Public Property [BottomMargin] As Integer = 100
            Public Property [Landscape] As Boolean
            Public Property [LeftMargin] As Integer = 100
            Public Property [RightMargin] As Integer = 100
            Public Property [TopMargin] As Integer = 100
        End Class
    End Class
End Namespace
