' Stand-in for DevExpress.Data (sort order of lookup columns): a plain Windows Forms replacement written for
' this program.

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace
