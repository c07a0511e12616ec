' DevExpress stand-in for XtraTab (XtraTabControl, XtraTabPage, TabPageChangedEventArgs), built on
' the WinForms TabControl and TabPage: called members only. TabPages holds every page in order; a
' page whose PageVisible is False is taken out of the TabControl and put back in its place when it
' is shown again. Looks are plain properties.
Imports System.ComponentModel

Namespace DevExpress.XtraTab
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Property PrevPage As XtraTabPage
        Public Property Page As XtraTabPage
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _shown As XtraTabPage

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)

        ''' <summary>Every page, shown or hidden, in the order they were added.</summary>
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Public Shadows ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property AppearancePage As New AppearancePagePart
        Public Class AppearancePagePart
            Public ReadOnly Property Header As New Utils.AppearanceObject
            Public ReadOnly Property HeaderActive As New Utils.AppearanceObject
            Public ReadOnly Property HeaderDisabled As New Utils.AppearanceObject
            Public ReadOnly Property HeaderHotTracked As New Utils.AppearanceObject
        End Class
        Public Property HeaderAutoFill As Utils.DefaultBoolean
        Public Shadows Property MultiLine As Utils.DefaultBoolean
            Get
                Return If(MyBase.Multiline, Utils.DefaultBoolean.True, Utils.DefaultBoolean.False)
            End Get
            Set(value As Utils.DefaultBoolean)
                MyBase.Multiline = value = Utils.DefaultBoolean.True
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso value.PageVisible Then SelectedTab = value
            End Set
        End Property

        ''' <summary>The selected page's place in TabPages, hidden pages counted.</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedTabPage
            If page Is _shown Then Return
            Dim previous = _shown
            _shown = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs With {.PrevPage = previous, .Page = page})
        End Sub

        ''' <summary>Takes a page out of the TabControl, or puts it back before the next shown page.</summary>
        Friend Sub ShowPage(page As XtraTabPage)
            Dim shown = MyBase.TabPages
            If Not page.PageVisible Then
                shown.Remove(page)
            ElseIf Not shown.Contains(page) Then
                Dim at = TabPages.Take(TabPages.IndexOf(page)).Count(Function(p) shown.Contains(p))
                shown.Insert(at, page)
            End If
            OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPageCollection
        Inherits ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.ShowPage(item)
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private _pageVisible As Boolean = True
        Friend Owner As XtraTabControl

        Public Shadows ReadOnly Property Appearance As New AppearancePart
        Public Class AppearancePart
            Public ReadOnly Property Header As New Utils.AppearanceObject
        End Class

        ''' <summary>False takes the page's tab away; True brings it back in its place.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                If Owner IsNot Nothing Then Owner.ShowPage(Me)
            End Set
        End Property
    End Class
End Namespace
