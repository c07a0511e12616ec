' DevExpress stand-in for DevExpress.Diagram.Core: the shape kinds, stencil list and option enums the diagram takes. Called members only.
Namespace DevExpress.Diagram.Core
    Public Enum BasicShapes
        [Donut]
        [Ellipse]
        [Frame]
        [Parallelogram]
        [Rectangle]
        [Trapezoid]
        [Triangle]
    End Enum
End Namespace

Namespace DevExpress.Diagram.Core
    Public Enum CanvasSizeMode
        [Default]
    End Enum
End Namespace

Namespace DevExpress.Diagram.Core
    Public Class StencilCollection
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.Diagram.Core
    Public Enum ToolboxVisibility
        [Closed]
    End Enum
End Namespace
