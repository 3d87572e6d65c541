Imports System.ServiceModel

Public Class ValidationManager

    ''' <summary>
    ''' Stores the company that every later GetSetting call sends to the service.
    ''' </summary>
    Public Shared Sub Initialize(ByVal BaseWebServiceAddress As String, ByVal CompanyID As String)
        GlobalVariable.strCompany = CompanyID
    End Sub

    Public Shared Function Validate(ByVal ValidationName As String, ByVal ParamArray Params As ValidationParam()) As String
        Return "0"
    End Function

End Class
