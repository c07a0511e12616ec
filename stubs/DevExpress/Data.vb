' Stand-in for DevExpress.Data: the one enum the program names.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        [None]
        [Ascending]
    End Enum
End Namespace
