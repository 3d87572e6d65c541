' Stands in for DevExpress WinForms (DevExpress.XtraGrid.Views.BandedGrid), which is not to be had
' here: a grid view whose columns sit under captioned bands. The grid shows its columns as a grid view
' does; the bands, with their captions and columns, are kept as set.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace XtraGrid.Views.BandedGrid

    Public Class BandedGridView
        Inherits GridView

        ''' <summary>The bands over the columns, kept as set.</summary>
        Public ReadOnly Property Bands As New GridBandCollection
    End Class

    Public Class GridBandCollection
        Inherits Collection(Of GridBand)

        Public Sub AddRange(ByVal bands As GridBand())
            For Each band In bands
                Add(band)
            Next
        End Sub
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    ''' <summary>A band: a caption over a run of columns.</summary>
    Public Class GridBand
        Inherits Component

        Public Property Caption As String = ""

        ''' <summary>The columns under the band, kept as set.</summary>
        Public ReadOnly Property Columns As New Collection(Of BandedGridColumn)
    End Class

End Namespace
