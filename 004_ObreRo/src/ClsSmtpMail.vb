' Sends a high-priority email over SMTP, taking the sender, host and port from company settings
' and wrapping the text in an HTML template file read from disk. SendSmtpMail calls PopulateBody
' first and returns False if that yields nothing. A processing splash covers the blocking send; on
' failure the splash is closed and the PresentationPolicy exception policy takes over.
Imports System.IO
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class ClsSmtpMail

    Public Shared Function SendSmtpMail(ByVal v_sEmailAddresses As String, ByVal v_sSubject As String, ByVal v_sBody As String) As Boolean
        Dim oMailClient As Mail.SmtpClient = Nothing
        Dim oMailMessage As Mail.MailMessage = Nothing
        Try

            oMailClient = New Mail.SmtpClient()
            Dim v_strHost As String
            Dim v_Port As Integer
            Dim v_strUserName As String

            v_strUserName = PelnoVik.FendarenServices.UtilityService.GetCompanySetting("EmailUsername")
            ' A non-numeric port setting makes CInt raise, which sends control to the Catch.
            v_Port = CInt(PelnoVik.FendarenServices.UtilityService.GetCompanySetting("EmailPort"))
            v_strHost = PelnoVik.FendarenServices.UtilityService.GetCompanySetting("EmailHost")

            Dim v_sMsgBodyPlainTxt As String = PopulateBody(v_sBody, "DEFAULT")
            ' PopulateBody returns Nothing when its own policy swallows a failure, so the mail is
            ' not sent and the result is False.
            If v_sMsgBodyPlainTxt Is Nothing Then Return False
            Dim v_sMsgBodyHTML As String = "<br>" & v_sMsgBodyPlainTxt & "<br><br>"
            v_sMsgBodyPlainTxt = v_sMsgBodyPlainTxt & "<br><br>"

            oMailClient.Port = v_Port
            oMailClient.Host = v_strHost
            oMailClient.EnableSsl = False

            oMailMessage = New Mail.MailMessage() With {
                .From = New Mail.MailAddress(v_strUserName)
            }
            ' MailAddressCollection.Add accepts a comma-separated list, so several recipients can
            ' be passed in one string.
            oMailMessage.To.Add(v_sEmailAddresses)
            oMailMessage.Subject = v_sSubject
            oMailMessage.Body = v_sBody
            oMailMessage.BodyEncoding = System.Text.Encoding.UTF8
            oMailMessage.Priority = Mail.MailPriority.High
            oMailMessage.AlternateViews.Add(Mail.AlternateView.CreateAlternateViewFromString(v_sMsgBodyPlainTxt, Nothing, "text/plain"))
            oMailMessage.AlternateViews.Add(Mail.AlternateView.CreateAlternateViewFromString(v_sMsgBodyHTML, Nothing, "text/html"))

            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(My.Forms.FormOnePortFolioMain, GetType(FormProcessing), False, False, False)
            ' Send blocks this thread; the short pause lets the splash appear first.
            System.Threading.Thread.Sleep(300)
            oMailClient.Send(oMailMessage)
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            Return True

        Catch ex As Exception
            ' The splash is closed before the policy runs. When the policy asks for no rethrow,
            ' the function falls through and returns False.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        Finally
            If oMailMessage IsNot Nothing Then oMailMessage.Dispose()
            If oMailClient IsNot Nothing Then oMailClient.Dispose()
        End Try
    End Function

    Private Shared Function PopulateBody(ByVal v_sDescription As String, ByVal v_sTemplate As String) As String
        Dim reader As StreamReader = Nothing
        Try
            Dim v_sBody As String = String.Empty
            ' Only "DEFAULT" selects a file, found under Classes\Email in the current directory.
            ' With any other name reader stays Nothing, and the read below raises into the Catch.
            If v_sTemplate = "DEFAULT" Then
                reader = New StreamReader(Directory.GetCurrentDirectory() & "\Classes\Email\EmailTemplate-Default.html")
            End If

            v_sBody = reader.ReadToEnd()

            v_sBody = v_sBody.Replace("{urlLogo}", "http://portal.example/Images/logo-top.png")
            v_sBody = v_sBody.Replace("{Description}", v_sDescription)
            v_sBody = v_sBody.Replace("{year}", DateTime.Today.ToString("yyyy"))

            Return v_sBody
        Catch ex As Exception
            ' When the policy asks for no rethrow, the function ends without a value and returns
            ' Nothing, which SendSmtpMail checks.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        Finally
            If reader IsNot Nothing Then reader.Dispose()
        End Try
    End Function

End Class
