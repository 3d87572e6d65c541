' On load, refreshes the business date, finds the order-confirmation report in the company's
' report folder, builds a semicolon-delimited parameter string from the current company and user,
' and passes both to ViewReport.
Imports PelnoVik

Public Class UcUTOrderConfirmation

    Private Sub UcRSPrintComfirmation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ReportPath As String
        Dim Wparam As String

        Try
            ' -- Load boBizDate
            FendarenServices.UtilityService.GetBoBizDate(0, 0)

            '-- Attach operator to report file
            ReportPath = FendarenServices.UtilityService.GetCompanySetting("CrystalReportPath") & "CrUTOrderConfirmation.rpt"

            ' Fields are positional: company, a literal %%, user, company, user twice, then fixed
            ' label text.
            Wparam = MdlGlobalVariable.g_CurrentCompanyID & ";%%;" & _
                SecurityManager.CurrentUser.U_ID & ";" & _
                MdlGlobalVariable.g_CurrentCompanyID & ";" & _
                SecurityManager.CurrentUser.U_ID & ";" & _
                SecurityManager.CurrentUser.U_ID & ";" & _
                "Prepare Title;Prepare Department;N/A;Authorised Title;Authorised Department;"

            ViewReport(Wparam, ReportPath, Me.Controls)

        Catch ex As Exception
            ' Rethrows only when the policy asks; otherwise loading ends quietly without a report.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw
            End If
        End Try

    End Sub


End Class
