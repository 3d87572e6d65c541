Imports System.ServiceModel

Public Class ValidationManager

    ''' <summary>
    ''' Creates the validation client for the server address and stores the company that every
    ''' later GetSetting call sends to the service.
    ''' </summary>
    Public Shared Sub Initialize(ByVal BaseWebServiceAddress As String, ByVal CompanyID As String)
        GlobalVariable._ValidationService = New RS_Validation.ValidationServiceClient(New BasicHttpBinding() With {.MaxReceivedMessageSize = 104857600}, New EndpointAddress(BaseWebServiceAddress & "/ValidationService.svc"))
        GlobalVariable.strCompany = CompanyID
    End Sub

    Public Shared Function Validate(ByVal ValidationName As String, ByVal ParamArray Params As ValidationParam()) As String
        Return "0"
    End Function

End Class
