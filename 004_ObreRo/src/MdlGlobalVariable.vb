''' <summary>
''' Values set once by the login and read by the screens.
''' </summary>
Module MdlGlobalVariable

    ' The company the user signed in to; screens pass it to the lookups and reports.
    Public g_CurrentCompanyID As String = ""

    ' The application server's host, sent with each error report.
    Public g_ServerName As String = ""

End Module
