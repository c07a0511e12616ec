' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        [Ascending]
        [None]
    End Enum
End Namespace
