''' <summary>
''' Asks for the description of the holiday a day cell is given, or shows the one it has. Only OK
''' hands the typed text back; Cancel leaves Description as it was, so a new holiday gets none.
''' </summary>
Public Class FormHolidayInfo
    Dim m_Description As String = ""

    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
            TxtDescription.Text = value
        End Set
    End Property

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Try
            m_Description = Trim(TxtDescription.Text)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
