' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraTab
    Public Class TabPageChangedEventArgs
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearancePage] As New AppearancePagePart
        Public Class AppearancePagePart
            Public ReadOnly Property [Header] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [HeaderActive] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [HeaderDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [HeaderHotTracked] As New Global.DevExpress.Utils.AppearanceObject
        End Class
        Public Property [HeaderAutoFill] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [MultiLine] As Global.DevExpress.Utils.DefaultBoolean
        Public Event [SelectedPageChanged](sender As Object, e As Global.DevExpress.XtraTab.TabPageChangedEventArgs)
        Public Property [SelectedTabPage] As Global.DevExpress.XtraTab.XtraTabPage
        Public Property [SelectedTabPageIndex] As Integer
        Public ReadOnly Property [TabPages] As New TabPagesPart
        Public Class TabPagesPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Private ReadOnly _items As New Global.System.Collections.Generic.Dictionary(Of Object, TabPagesItem)
            Default Public ReadOnly Property Item(i As Object) As TabPagesItem
                Get
                    If Not _items.ContainsKey(i) Then _items(i) = New TabPagesItem
                    Return _items(i)
                End Get
            End Property
            Public Class TabPagesItem
                Public Property [PageVisible] As Boolean
                Public Property [Text] As String
            End Class
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New AppearancePart
        Public Class AppearancePart
            Public ReadOnly Property [Header] As New Global.DevExpress.Utils.AppearanceObject
        End Class
    End Class
End Namespace
