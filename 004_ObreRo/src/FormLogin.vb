Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' Signs the user in against SecurityService. The server is the address in the settings (the
''' company's address where MultiCompany is set). On Authorized the services take the user's name
''' and password and the dialog closes with OK, so that MainMdl opens the main window; any other
''' answer is shown on the form.
''' </summary>
Public Class FormLogin

    Private Sub FormLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        If My.Settings.MultiCompany Then
            lblWebService.Text = "Company:"
            cmbCompany.Properties.Items.AddRange(New Object() {My.Settings.CompanyList1, My.Settings.CompanyList2})
            cmbCompany.SelectedIndex = 0
            cmbCompany.Visible = True
            txtWebService.Visible = False
        Else
            txtWebService.Text = My.Settings.BaseWebServiceAddress
        End If
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Try
            Dim sAddress As String
            ' The company is the one picked, or with a single server the first of the list.
            If My.Settings.MultiCompany Then
                g_CurrentCompanyID = cmbCompany.Text
                sAddress = If(cmbCompany.SelectedIndex = 1, My.Settings.WebServiceAddressCompany2, My.Settings.WebServiceAddressCompany1)
            Else
                g_CurrentCompanyID = My.Settings.CompanyList1
                sAddress = txtWebService.Text.Trim
                My.Settings.BaseWebServiceAddress = sAddress
                My.Settings.Save()
            End If
            g_ServerName = New Uri(sAddress).Host

            FendarenServices.BaseWebServiceAddress = sAddress
            FendarenServices.InitWebServiceAddress()
            NordeTor.ValidationManager.Initialize(sAddress, g_CurrentCompanyID)

            Dim tblUser As New RS_Security.dsClSecurity._UserDataTable
            Dim Result As RS_Security.ClassSecurityAuthenticationResult = FendarenServices.SecurityService.Authentication(txtUserName.Text.Trim, txtPassword.Text, tblUser)

            If Result = RS_Security.ClassSecurityAuthenticationResult.Authorized Then
                SecurityManager.CurrentUser = tblUser(0)
                FendarenServices.SetServicesUserPass(txtUserName.Text.Trim, txtPassword.Text)
                DialogResult = DialogResult.OK
                Close()
            Else
                lblMessage.Text = "Login failed: " & Result.ToString
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
