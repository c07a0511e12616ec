' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraDiagram
    Public Class DiagramControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Function [CalcHitItem](Optional a0 As Object = Nothing) As Global.DevExpress.XtraDiagram.DiagramShape
            Return Nothing
        End Function
        Public Sub [ClearSelection]()
        End Sub
        Public Sub [DeleteSelectedItems]()
        End Sub
        Public Shadows ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Implements Global.System.Collections.IEnumerable
            Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return New Object() {}.GetEnumerator()
            End Function
            Public Sub [Add](Optional a0 As Object = Nothing)
            End Sub
            Public Property [Count] As Integer
            Default Public ReadOnly Property Item(i As Object) As Global.DevExpress.XtraDiagram.DiagramShape
                Get
                    Return Nothing
                End Get
            End Property
        End Class
        Public Sub [LoadDocument](Optional a0 As Object = Nothing)
        End Sub
        Public ReadOnly Property [OptionsBehavior] As New OptionsBehaviorPart
        Public Class OptionsBehaviorPart
            Public Property [SelectedStencils] As Global.DevExpress.Diagram.Core.StencilCollection
        End Class
        Public ReadOnly Property [OptionsView] As New OptionsViewPart
        Public Class OptionsViewPart
            Public Property [CanvasSizeMode] As Global.DevExpress.Diagram.Core.CanvasSizeMode
            Public Property [GridSize] As Object
            Public Property [PageMargin] As Global.System.Windows.Forms.Padding
            Public Property [PageSize] As Global.System.Drawing.SizeF
            Public Property [PaperKind] As Global.System.Drawing.Printing.PaperKind
            Public Property [ScrollMargin] As Global.System.Windows.Forms.Padding
            Public Property [ShowGrid] As Boolean
            Public Property [ShowPageBreaks] As Boolean
            Public Property [ShowRulers] As Boolean
            Public Property [ToolboxVisibility] As Global.DevExpress.Diagram.Core.ToolboxVisibility
        End Class
        Public Property [PrimarySelection] As Global.DevExpress.XtraDiagram.DiagramShape
        Public Sub [SaveDocument](Optional a0 As Object = Nothing)
        End Sub
        Public Event [SelectionChanged](sender As Object, e As Global.DevExpress.XtraDiagram.DiagramSelectionChangedEventArgs)
        Public Sub [ShowPrintPreview]()
        End Sub
        Public Sub [ShowPrintPreviewDiagram]()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraDiagram
    Public Class DiagramItem
        Public Property [CanAttachConnectorBeginPoint] As Boolean
        Public Property [CanAttachConnectorEndPoint] As Boolean
        Public Property [CanCopy] As Boolean
        Public Property [CanDelete] As Boolean
        Public Property [CanEdit] As Boolean
        Public Property [CanMove] As Boolean
        Public Property [CanResize] As Boolean
        Public Property [CanRotate] As Boolean
        Public Property [CanSelect] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraDiagram
    Public Class DiagramItemCollection
    End Class
End Namespace

Namespace DevExpress.XtraDiagram
    Public Class DiagramSelectionChangedEventArgs
    End Class
End Namespace

Namespace DevExpress.XtraDiagram
    Public Class DiagramShape
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [Content] As String
        Public Property [Height] As Single
        Public Property [Position] As Global.DevExpress.Utils.PointFloat
        Public Property [Shape] As Global.DevExpress.Diagram.Core.BasicShapes
        Public Property [Tag] As Object
        Public Property [Width] As Integer
    End Class
End Namespace
