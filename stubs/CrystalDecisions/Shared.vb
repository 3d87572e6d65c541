' Stands in for the Crystal Reports shared types (CrystalDecisions.Shared): the logon that the
' program applies to a report's tables, and the enums it names. They only hold what is set.
Namespace [Shared]

    Public Class ConnectionInfo
        Public Property ServerName As String
        Public Property DatabaseName As String
        Public Property UserID As String
        Public Property Password As String
        Public Property IntegratedSecurity As Boolean
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Enum ReportObjectKind
        SubreportObject
    End Enum

End Namespace
