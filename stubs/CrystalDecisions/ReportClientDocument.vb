' Stands in for the Crystal Reports client document (ReportDocument.ReportClientDocument), of which
' the program only opens a row cursor to see whether the report has any rows.
Imports CrystalDecisions.CrystalReports.Engine

Namespace ReportAppServer

    Public Class ReportClientDocument
        Friend Sub New(ByVal report As ReportDocument)
            RowsetController = New RowsetController(report)
        End Sub

        Public ReadOnly Property RowsetController As RowsetController
    End Class

    Public Class RowsetController
        Private ReadOnly Report As ReportDocument

        Friend Sub New(ByVal report As ReportDocument)
            Me.Report = report
        End Sub

        ''' <summary>A cursor over the report's rows, at its end when the report has none.</summary>
        Public Function CreateCursor(ByVal groupPath As Object, ByVal metadata As Object, ByVal batchSize As Integer) As RowsetCursor
            Return New RowsetCursor(Report.RowCount = 0)
        End Function
    End Class

    Public Class RowsetCursor
        Friend Sub New(ByVal isEOF As Boolean)
            Me.IsEOF = isEOF
        End Sub

        Public ReadOnly Property IsEOF As Boolean
    End Class

End Namespace
