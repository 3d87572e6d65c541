Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Net
Imports System.Net.Security
Imports System.IdentityModel.Selectors
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Security
Imports System.IdentityModel
Imports System.IdentityModel.Claims
Imports System.IdentityModel.Policy
Imports System.Security.Principal
Imports Microsoft.ServiceModel.Samples

''' <summary>
''' Creates and holds, as shared fields, one WCF client for each back-end service, so the rest of
''' the program calls every service through this class. InitWebServiceAddress must run first: it
''' reads the scheme of BaseWebServiceAddress, builds one custom binding (transaction flow and
''' secure-conversation message security except on Mono, GZip-compressed binary encoding, then the
''' HTTP or HTTPS transport) and points each main client at BaseWebServiceAddress plus its .svc
''' name. AddBehaviour replaces each of those clients' own credentials with the shared C, whose
''' service certificate check uses MyX509Validator. SetServicesUserPass must run after
''' InitWebServiceAddress to give those clients a user name and password. The security, CTM and
''' LOGIFY clients use basic HTTP bindings instead, and SetServicesUserPass does not touch them.
''' </summary>
Public Class FendarenServices
    Public Shared BaseWebServiceAddress As String
    ' The host of the CTM and LOGIFY services: the setting CTMLogifyWebServiceAddress, or the
    ' host the program always used when the configuration has none.
    Public Shared CTMLogifyWebServiceAddress As String = If(System.Configuration.ConfigurationManager.AppSettings("CTMLogifyWebServiceAddress"), "http://203.0.113.10")
    Public Shared AccountingService As RS_Accounting.AccountingServiceClient
    Public Shared CALSAVOAccoutingService As RS_CALSAVOAccounting.CALSAVOAccountingServiceClient
    Public Shared CALSAVOBondService As RS_CALSAVOBond.CALSAVOBondServiceClient
    Public Shared CALSAVOCashService As RS_CALSAVOCash.CALSAVOCashServiceClient
    Public Shared CALSAVOCommonService As RS_CALSAVOCommon.CALSAVOCommonServiceClient
    Public Shared CALSAVOComplianceService As RS_CALSAVOCompliance.CALSAVOComplianceServiceClient
    Public Shared QUAMEFENService As RS_QUAMEFEN.QUAMEFENServiceClient
    Public Shared CALSAVODerService As RS_CALSAVODer.CALSAVODerServiceClient
    Public Shared CALSAVOEquityService As RS_CALSAVOEquity.CALSAVOEquityServiceClient
    Public Shared CALSAVOGeneralService As RS_CALSAVOGeneral.CALSAVOGeneralServiceClient
    Public Shared CALSAVORateRefService As RS_CALSAVORateRef.CALSAVORateRefServiceClient
    Public Shared JALVIVIKService As RS_JALVIVIK.JALVIVIKServiceClient
    Public Shared CALSAVOSystemService As RS_CALSAVOSystem.CALSAVOSystemServiceClient
    Public Shared CALSAVOTranService As RS_CALSAVOTran.CALSAVOTranServiceClient
    Public Shared SecurityService As RS_Security.SecurityServiceClient
    Public Shared SettingService As RS_Setting.SettingServiceClient
    Public Shared CommonService As RS_Common.CommonServiceClient
    Public Shared AutoWizardService As RS_AutoWizard.AutoWizardServiceClient
    Public Shared UnitPricingService As RS_UnitPricing.UnitPricingServiceClient
    Public Shared UtilityService As RS_UtilityService.UtilityServiceClient
    Public Shared LimitEngineService As RS_LimitEngine.LimitEngineServiceClient
    Public Shared MelbeVelService As RS_MelbeVel.MelbeVelServiceClient
    Public Shared WelneRioService As RS_WelneRio.WelneRioServiceClient
    Public Shared RadarPortFolioService As RS_RadarPortFolio.RadarPortFolioServiceClient
    Public Shared TransactionService As RS_Transaction.TransactionServiceClient
    Public Shared ProcessingService As RS_Processing.ProcessingServiceClient
    Public Shared RadarReportService As RS_RadarReport.RadarReportServiceClient
    Public Shared CashService As RS_CashService.CashServiceClient
    Public Shared CapitalService As RS_CapitalService.CapitalServiceClient
    Public Shared AssetClassPricingService As RS_AssetClassPricingService.AssetClassPricingServiceClient
    Public Shared SysaVelService As RS_SysaVel.SysaVelServiceClient
    Public Shared ExcelService As RS_ExcelReport.ExcelReportServiceClient
    Public Shared DrabeTixService As RS_DrabeTix.DrabeTixServiceClient
    Public Shared GarleNoService As RS_GarleNo.GarleNoServiceClient
    Public Shared DraraNoService As RenvaNor.DraraNoServiceClient
    Public Shared RadarDerivativeService As RS_RadarDerivative.RadarDerivativeServiceClient
    Public Shared OmgeoService As RS_OmgeoAdapter.OmgeoServiceClient
    Public Shared MatchingEngineService As RS_MatchingEngine.MatchingEngineServiceClient
    Public Shared LodgementService As RS_Lodgement.LodgementServiceClient
    Public Shared CTM_WCFService As CTM_WCFService.EmailServiceClient
    Public Shared CTM_WCFImportTranService As CTM_WCFImportTran.ImportTranServiceClient
    Public Shared LOGIFYService As LOGIFY.LogifyClient

    ''' <summary>
    ''' One ClientCredentials instance shared by every custom-binding endpoint.
    ''' InitWebServiceAddress sets its certificate validation, AddBehaviour attaches it to each
    ''' endpoint, and SetServicesUserPass writes the user name and password through each client.
    ''' </summary>
    Private Shared C As New ClientCredentials
    Public Shared BaseQueryString As String = ""

    ''' <summary>
    ''' Set only by InitWebServiceAddress from the address scheme. It selects the HTTPS or HTTP
    ''' transport and the matching basic binding.
    ''' </summary>
    Private Shared _HttpsEnabled As Boolean = False

    ''' <summary>
    ''' Accepts a server certificate only when the TLS handshake reported no policy error at all. A
    ''' name mismatch, an untrusted chain or an unavailable certificate makes it return False, and
    ''' the connection then fails.
    ''' </summary>
    Private Shared Function ValidateRemoteCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Rebuilds every client from the current addresses, so calling it again replaces the shared
    ''' fields with new clients. The binding is built once and passed to all the main clients. Its
    ''' elements are added in the order CustomBinding needs: transaction flow, security, encoding,
    ''' and the transport last.
    ''' </summary>
    Public Shared Sub InitWebServiceAddress()
        Try

            If (BaseWebServiceAddress.StartsWith("https://", StringComparison.OrdinalIgnoreCase)) Then
                _HttpsEnabled = True
                ' ServicePointManager settings apply to the whole process, so this callback and
                ' the protocol list also affect every other HTTP connection the program opens.
                ServicePointManager.ServerCertificateValidationCallback = AddressOf FendarenServices.ValidateRemoteCertificate
                ' Allows TLS 1.0, 1.1 and 1.2 together, so the connection uses whichever of these
                ' the server negotiates.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12 Or SecurityProtocolType.Tls
            Else
                ' Only the flag is reset. A callback and protocol list set by an earlier HTTPS
                ' call stay in place.
                _HttpsEnabled = False
            End If

            ' Mono has no DTC for the transaction flow and cannot open the secure conversation, so
            ' there the binding is GZip(binary) over HTTP alone.
            Dim OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
            ' The same binding object is shared by all the clients created below. Changing it here
            ' changes every one of them.
            Dim customBinding As New CustomBinding
            Dim TransactionBindingElement As New TransactionFlowBindingElement
            ' Transaction flow goes first so that it sits above the security and encoding
            ' elements.
            If Not OnMono Then customBinding.Elements.Add(TransactionBindingElement)

            ' Bootstrap security: the user name and password travel under the protection of a key
            ' negotiated with the service certificate. The same version is set on both elements so
            ' they agree.
            Dim USBE As SymmetricSecurityBindingElement = SecurityBindingElement.CreateUserNameForSslBindingElement()
            USBE.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10
            ' Wraps the bootstrap element in secure conversation, so the user name is presented
            ' once to obtain a session token that later messages reuse. On Mono this element is
            ' left out, so no message security is applied there.
            Dim SBE As SymmetricSecurityBindingElement = SecurityBindingElement.CreateSecureConversationBindingElement(USBE)
            SBE.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10
            If Not OnMono Then customBinding.Elements.Add(SBE)
            ' Sends may last up to 60 minutes, while opening and closing a channel are limited to
            ' 10 minutes each.
            customBinding.CloseTimeout = TimeSpan.FromMinutes(10)
            customBinding.SendTimeout = TimeSpan.FromMinutes(60)
            customBinding.OpenTimeout = TimeSpan.FromMinutes(10)

            ''GZIP ENCODER
            Dim BinaryElement As New BinaryMessageEncodingBindingElement()
            ' Raises the reader limits to 50,000,000 for array length, string content and
            ' name-table characters, so large result sets can be deserialized without a quota
            ' exception.
            BinaryElement.ReaderQuotas.MaxArrayLength = 50000000
            BinaryElement.ReaderQuotas.MaxStringContentLength = 50000000
            BinaryElement.ReaderQuotas.MaxNameTableCharCount = 50000000
            ' The GZip element wraps the binary encoder: messages are encoded in binary, then
            ' compressed, and on receipt decompressed before the binary reader with the quotas
            ' above reads them.
            Dim GZipElement As New GZipMessageEncodingBindingElement(BinaryElement)
            customBinding.Elements.Add(GZipElement)

            ' The declared types are the base classes, so the HTTPS variants chosen below fit the
            ' same variables and the code after the If stays the same.
            Dim transport As HttpTransportBindingElement = Nothing
            Dim httpBinding As HttpBindingBase = Nothing

            If (_HttpsEnabled) Then
                httpBinding = New BasicHttpsBinding()
                ' HttpsTransportBindingElement derives from HttpTransportBindingElement, so the
                ' size settings below apply to it unchanged.
                transport = New HttpsTransportBindingElement()

            Else
                httpBinding = New BasicHttpBinding()
                transport = New HttpTransportBindingElement()
            End If

            ' 104857600 bytes is 100 × 1024 × 1024, that is 100 MiB, the largest reply accepted on
            ' the custom binding.
            transport.MaxReceivedMessageSize = 104857600
            ' In buffered transfer mode WCF requires the buffer size to equal the maximum message
            ' size, so both are set to the same value.
            transport.MaxBufferSize = 104857600
            ' The transport must be the last element of a CustomBinding, so it is added after the
            ' encoder.
            customBinding.Elements.Add(transport)

            ' Only the security client uses httpBinding, and only this size limit is changed on
            ' it.
            httpBinding.MaxReceivedMessageSize = 104857600
            ' These settings apply to C, and through it to every endpoint passed to AddBehaviour,
            ' so a service certificate is accepted or rejected by MyX509Validator.
            C.ServiceCertificate.Authentication.CertificateValidationMode = X509CertificateValidationMode.Custom
            C.ServiceCertificate.Authentication.CustomCertificateValidator = New MyX509Validator

            ' Each main client gets the shared binding, its own .svc path and the DNS identity
            ' "FendarenCA", which the service certificate must match for the message security to
            ' accept it. To add a service, declare a field, build it here the same way, call
            ' AddBehaviour on it and add its lines to SetServicesUserPass.
            AccountingService = New RS_Accounting.AccountingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/AccountingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            ' Must run right after construction and before the first call, so that the endpoint
            ' carries the shared credentials instead of the per-client default.
            AddBehaviour(AccountingService.Endpoint)

            CALSAVOAccoutingService = New RS_CALSAVOAccounting.CALSAVOAccountingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOAccountingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOAccoutingService.Endpoint)

            CALSAVOBondService = New RS_CALSAVOBond.CALSAVOBondServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOBondService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOBondService.Endpoint)

            CALSAVOCashService = New RS_CALSAVOCash.CALSAVOCashServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOCashService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOCashService.Endpoint)

            CALSAVOCommonService = New RS_CALSAVOCommon.CALSAVOCommonServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOCommonService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOCommonService.Endpoint)

            CALSAVOComplianceService = New RS_CALSAVOCompliance.CALSAVOComplianceServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOComplianceService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOComplianceService.Endpoint)

            QUAMEFENService = New RS_QUAMEFEN.QUAMEFENServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/QUAMEFENService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(QUAMEFENService.Endpoint)

            CALSAVODerService = New RS_CALSAVODer.CALSAVODerServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVODerService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVODerService.Endpoint)

            CALSAVOEquityService = New RS_CALSAVOEquity.CALSAVOEquityServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOEquityService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOEquityService.Endpoint)

            CALSAVOGeneralService = New RS_CALSAVOGeneral.CALSAVOGeneralServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOGeneralService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOGeneralService.Endpoint)

            CALSAVORateRefService = New RS_CALSAVORateRef.CALSAVORateRefServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVORateRefService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVORateRefService.Endpoint)

            JALVIVIKService = New RS_JALVIVIK.JALVIVIKServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/JALVIVIKService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(JALVIVIKService.Endpoint)

            CALSAVOSystemService = New RS_CALSAVOSystem.CALSAVOSystemServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOSystemService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOSystemService.Endpoint)

            CALSAVOTranService = New RS_CALSAVOTran.CALSAVOTranServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CALSAVOTranService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CALSAVOTranService.Endpoint)

            CommonService = New RS_Common.CommonServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CommonService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CommonService.Endpoint)

            SettingService = New RS_Setting.SettingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/SettingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(SettingService.Endpoint)

            AutoWizardService = New RS_AutoWizard.AutoWizardServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/AutoWizardService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(AutoWizardService.Endpoint)

            UnitPricingService = New RS_UnitPricing.UnitPricingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/UnitPricingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(UnitPricingService.Endpoint)

            UtilityService = New RS_UtilityService.UtilityServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/UtilityService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(UtilityService.Endpoint)

            LimitEngineService = New RS_LimitEngine.LimitEngineServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/LimitEngineService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(LimitEngineService.Endpoint)

            MelbeVelService = New RS_MelbeVel.MelbeVelServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/MelbeVelService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(MelbeVelService.Endpoint)

            WelneRioService = New RS_WelneRio.WelneRioServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/WelneRioService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(WelneRioService.Endpoint)

            RadarPortFolioService = New RS_RadarPortFolio.RadarPortFolioServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/RadarPortFolioService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(RadarPortFolioService.Endpoint)

            TransactionService = New RS_Transaction.TransactionServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/TransactionService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(TransactionService.Endpoint)

            ProcessingService = New RS_Processing.ProcessingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/ProcessingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(ProcessingService.Endpoint)

            RadarReportService = New RS_RadarReport.RadarReportServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/RadarReportService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(RadarReportService.Endpoint)

            CashService = New RS_CashService.CashServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CashService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CashService.Endpoint)

            AssetClassPricingService = New RS_AssetClassPricingService.AssetClassPricingServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/AssetClassPricingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(AssetClassPricingService.Endpoint)

            CapitalService = New RS_CapitalService.CapitalServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/CapitalService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CapitalService.Endpoint)

            SysaVelService = New RS_SysaVel.SysaVelServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/SysaVelService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(SysaVelService.Endpoint)

            ' The field name differs from the path: ExcelService talks to ExcelReportService.svc.
            ExcelService = New RS_ExcelReport.ExcelReportServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/ExcelReportService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(ExcelService.Endpoint)

            DrabeTixService = New RS_DrabeTix.DrabeTixServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/DrabeTixService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(DrabeTixService.Endpoint)

            GarleNoService = New RS_GarleNo.GarleNoServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/GarleNoService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(GarleNoService.Endpoint)

            ' This client type comes from the RenvaNor namespace rather than an RS_ one, but it is
            ' set up the same way as the others.
            DraraNoService = New RenvaNor.DraraNoServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/DraraNoService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(DraraNoService.Endpoint)

            RadarDerivativeService = New RS_RadarDerivative.RadarDerivativeServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/RadarDerivativeService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(RadarDerivativeService.Endpoint)

            OmgeoService = New RS_OmgeoAdapter.OmgeoServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/OmgeoService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(OmgeoService.Endpoint)

            MatchingEngineService = New RS_MatchingEngine.MatchingEngineServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/MatchingEngineService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(MatchingEngineService.Endpoint)

            ' The last client on the custom binding. From here on, clients skip AddBehaviour and
            ' the shared credentials.
            LodgementService = New RS_Lodgement.LodgementServiceClient(customBinding, New EndpointAddress(New Uri(BaseWebServiceAddress & "/LodgementService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(LodgementService.Endpoint)

            ''NOT USING CUSTOM BINDING
            SecurityService = New RS_Security.SecurityServiceClient(httpBinding, New EndpointAddress(BaseWebServiceAddress & "/SecurityService.svc"))
            ' The address is given as a plain string with no DNS identity, and only the header
            ' behavior is added. This client keeps its own default credentials, and
            ' SetServicesUserPass does not fill them.
            SecurityService.Endpoint.Behaviors.Add(New HeaderBehaviorExtension())

            ' A basic HTTP binding with the same 100 MiB reply limit, used for the CTM and LOGIFY
            ' clients whatever scheme BaseWebServiceAddress has.
            Dim plainBinding As New BasicHttpBinding() With {.MaxReceivedMessageSize = 104857600}

            ' These three clients use CTMLogifyWebServiceAddress, not BaseWebServiceAddress, with
            ' the paths /CTM_WCF/... and /LOGIFY/....
            CTM_WCFService = New CTM_WCFService.EmailServiceClient(plainBinding, New EndpointAddress(CTMLogifyWebServiceAddress & "/CTM_WCF/EmailService.svc"))
            CTM_WCFService.Endpoint.Behaviors.Add(New HeaderBehaviorExtension())

            LOGIFYService = New LOGIFY.LogifyClient(plainBinding, New EndpointAddress(CTMLogifyWebServiceAddress & "/LOGIFY/Logify.svc"))
            LOGIFYService.Endpoint.Behaviors.Add(New HeaderBehaviorExtension())

            CTM_WCFImportTranService = New CTM_WCFImportTran.ImportTranServiceClient(plainBinding, New EndpointAddress(CTMLogifyWebServiceAddress & "/CTM_WCF/ImportTranService.svc"))
            CTM_WCFImportTranService.Endpoint.Behaviors.Add(New HeaderBehaviorExtension())

        Catch ex As Exception

            ' Rethrows with the original stack trace. Clients assigned before the failure keep
            ' their new instances, and later fields keep whatever they held before.
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Prepares an endpoint for the shared credentials. The behavior collection holds at most one
    ''' item of each type, so the default ClientCredentials that the client adds must be removed
    ''' before C can be added.
    ''' </summary>
    Private Shared Sub AddBehaviour(ByRef EP As System.ServiceModel.Description.ServiceEndpoint)
        Try
            ' Removes the existing behavior by type. The nested handlers below run only if this
            ' throws, and every exception is swallowed.
            EP.Behaviors.Remove(Of ClientCredentials)()
        Catch ex As Exception
            Try
                ' Fallback removals by position, at index 0 and then index 2. Any failure here is
                ' ignored as well.
                EP.Behaviors.RemoveAt(0)
            Catch ex1 As Exception
                Try
                    EP.Behaviors.RemoveAt(2)
                Catch ex2 As Exception

                End Try
            End Try

        End Try

        ' Every endpoint gets the same C instance, so a credential written through any one of
        ' these clients is seen by all of them.
        EP.Behaviors.Add(C)
        ' A new HeaderBehaviorExtension instance is added to each endpoint, unlike C, which is
        ' shared.
        EP.Behaviors.Add(New HeaderBehaviorExtension())
    End Sub

    ''' <summary>
    ''' Must be called after InitWebServiceAddress, because the fields are Nothing until then and
    ''' the first line would throw NullReferenceException. Each client's ClientCredentials is the C
    ''' that AddBehaviour placed on its endpoint, so the same user name and password end up on one
    ''' shared object. Calling it again replaces them for all these clients.
    ''' </summary>
    Public Shared Sub SetServicesUserPass(ByVal User As String, ByVal Pass As String)
        ' User and Pass are stored as given; no check is made for empty or Nothing values.
        AccountingService.ClientCredentials.UserName.UserName = User
        AccountingService.ClientCredentials.UserName.Password = Pass
        CALSAVOAccoutingService.ClientCredentials.UserName.UserName = User
        CALSAVOAccoutingService.ClientCredentials.UserName.Password = Pass
        CALSAVOBondService.ClientCredentials.UserName.UserName = User
        CALSAVOBondService.ClientCredentials.UserName.Password = Pass
        CALSAVOCashService.ClientCredentials.UserName.UserName = User
        CALSAVOCashService.ClientCredentials.UserName.Password = Pass
        CALSAVOCommonService.ClientCredentials.UserName.UserName = User
        CALSAVOCommonService.ClientCredentials.UserName.Password = Pass
        CALSAVOComplianceService.ClientCredentials.UserName.UserName = User
        CALSAVOComplianceService.ClientCredentials.UserName.Password = Pass
        QUAMEFENService.ClientCredentials.UserName.UserName = User
        QUAMEFENService.ClientCredentials.UserName.Password = Pass
        CALSAVODerService.ClientCredentials.UserName.UserName = User
        CALSAVODerService.ClientCredentials.UserName.Password = Pass
        CALSAVOEquityService.ClientCredentials.UserName.UserName = User
        CALSAVOEquityService.ClientCredentials.UserName.Password = Pass
        CALSAVOGeneralService.ClientCredentials.UserName.UserName = User
        CALSAVOGeneralService.ClientCredentials.UserName.Password = Pass
        CALSAVORateRefService.ClientCredentials.UserName.UserName = User
        CALSAVORateRefService.ClientCredentials.UserName.Password = Pass
        JALVIVIKService.ClientCredentials.UserName.UserName = User
        JALVIVIKService.ClientCredentials.UserName.Password = Pass
        CALSAVOSystemService.ClientCredentials.UserName.UserName = User
        CALSAVOSystemService.ClientCredentials.UserName.Password = Pass
        CALSAVOTranService.ClientCredentials.UserName.UserName = User
        CALSAVOTranService.ClientCredentials.UserName.Password = Pass
        CommonService.ClientCredentials.UserName.UserName = User
        CommonService.ClientCredentials.UserName.Password = Pass
        SettingService.ClientCredentials.UserName.UserName = User
        SettingService.ClientCredentials.UserName.Password = Pass
        AutoWizardService.ClientCredentials.UserName.UserName = User
        AutoWizardService.ClientCredentials.UserName.Password = Pass
        UnitPricingService.ClientCredentials.UserName.UserName = User
        UnitPricingService.ClientCredentials.UserName.Password = Pass
        UtilityService.ClientCredentials.UserName.UserName = User
        UtilityService.ClientCredentials.UserName.Password = Pass
        LimitEngineService.ClientCredentials.UserName.UserName = User
        LimitEngineService.ClientCredentials.UserName.Password = Pass
        MelbeVelService.ClientCredentials.UserName.UserName = User
        MelbeVelService.ClientCredentials.UserName.Password = Pass
        WelneRioService.ClientCredentials.UserName.UserName = User
        WelneRioService.ClientCredentials.UserName.Password = Pass
        RadarPortFolioService.ClientCredentials.UserName.UserName = User
        RadarPortFolioService.ClientCredentials.UserName.Password = Pass
        TransactionService.ClientCredentials.UserName.UserName = User
        TransactionService.ClientCredentials.UserName.Password = Pass
        ProcessingService.ClientCredentials.UserName.UserName = User
        ProcessingService.ClientCredentials.UserName.Password = Pass
        RadarReportService.ClientCredentials.UserName.UserName = User
        RadarReportService.ClientCredentials.UserName.Password = Pass
        CashService.ClientCredentials.UserName.UserName = User
        CashService.ClientCredentials.UserName.Password = Pass
        AssetClassPricingService.ClientCredentials.UserName.UserName = User
        AssetClassPricingService.ClientCredentials.UserName.Password = Pass
        CashService.ClientCredentials.UserName.UserName = User
        CashService.ClientCredentials.UserName.Password = Pass
        CapitalService.ClientCredentials.UserName.UserName = User
        CapitalService.ClientCredentials.UserName.Password = Pass
        SysaVelService.ClientCredentials.UserName.UserName = User
        SysaVelService.ClientCredentials.UserName.Password = Pass
        ExcelService.ClientCredentials.UserName.UserName = User
        ExcelService.ClientCredentials.UserName.Password = Pass
        DrabeTixService.ClientCredentials.UserName.UserName = User
        DrabeTixService.ClientCredentials.UserName.Password = Pass
        GarleNoService.ClientCredentials.UserName.UserName = User
        GarleNoService.ClientCredentials.UserName.Password = Pass
        DraraNoService.ClientCredentials.UserName.UserName = User
        DraraNoService.ClientCredentials.UserName.Password = Pass
        RadarDerivativeService.ClientCredentials.UserName.UserName = User
        RadarDerivativeService.ClientCredentials.UserName.Password = Pass
        OmgeoService.ClientCredentials.UserName.UserName = User
        OmgeoService.ClientCredentials.UserName.Password = Pass
        MatchingEngineService.ClientCredentials.UserName.UserName = User
        MatchingEngineService.ClientCredentials.UserName.Password = Pass
        ' The last pair. SecurityService, CTM_WCFService, CTM_WCFImportTranService and
        ' LOGIFYService are not set here.
        LodgementService.ClientCredentials.UserName.UserName = User
        LodgementService.ClientCredentials.UserName.Password = Pass
    End Sub

End Class
