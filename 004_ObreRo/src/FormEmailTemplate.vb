''' <summary>
''' Shows the body of the e-mail that the report e-mail form sends, its line breaks as the
''' recipient sees them.
''' </summary>
Public Class FormEmailTemplate

    Public Sub New(ByVal sBody As String)
        InitializeComponent()
        MmBody.Text = sBody.Replace("<br />", vbCrLf)
    End Sub

End Class
