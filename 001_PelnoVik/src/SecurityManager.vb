''' <summary>
''' The user signed in to this program. The start sets CurrentUser after the login; the screens read
''' its U_ID to record who did what.
''' </summary>
Public Class SecurityManager
    Public Shared CurrentUser As RS_Security.dsClSecurity._UserRow
End Class
