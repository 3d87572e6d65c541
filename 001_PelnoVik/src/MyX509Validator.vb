Imports System.IdentityModel.Selectors
Imports System.IdentityModel.Tokens
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Checks the certificate of the services for FendarenServices. WCF checks that it is the
''' certificate of the FendarenCA identity each endpoint names; its issuer is the services' own, not
''' a trusted root of the machine, so no chain is built, but the certificate must be in its validity
''' period.
''' </summary>
Public Class MyX509Validator
    Inherits X509CertificateValidator

    Public Overrides Sub Validate(ByVal certificate As X509Certificate2)
        If certificate Is Nothing Then
            Throw New ArgumentNullException("certificate")
        End If
        If Now < certificate.NotBefore OrElse Now > certificate.NotAfter Then
            Throw New SecurityTokenValidationException("The certificate " & certificate.Subject & " is not valid on " & Now.ToString())
        End If
    End Sub
End Class
