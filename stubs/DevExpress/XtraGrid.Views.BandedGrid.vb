' Stands in for DevExpress WinForms (DevExpress.XtraGrid.Views.BandedGrid), which is not to be had
' here: a grid view whose columns sit under captioned bands. The grid shows its columns as a grid view
' does; the bands' captions are kept as set.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace XtraGrid.Views.BandedGrid

    Public Class BandedGridView
        Inherits GridView
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    ''' <summary>A band: a caption over a run of columns.</summary>
    Public Class GridBand
        Inherits Component

        Public Property Caption As String = ""
    End Class

End Namespace
