' Stands in for DevExpress WinForms (DevExpress.Data), which is not to be had here: the data enums and
' event arguments that the editors and the grid share.
Namespace Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Count
    End Enum

    Public Enum UnboundColumnType
        Bound
        [Object]
    End Enum

    ''' <summary>The selection of rows changed.</summary>
    Public Class SelectionChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub SelectionChangedEventHandler(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)

End Namespace
