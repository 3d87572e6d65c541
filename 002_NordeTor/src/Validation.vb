Imports System.ServiceModel

Public Class Validation

    Private Params As ValidationParam()
    Public Sub SetParamArray(ByVal P As ValidationParam())
        Params = P
    End Sub

    ''' <summary>
    ''' Call SetParamArray first. The first matching name wins, and no match returns an empty
    ''' string.
    ''' </summary>
    Public Function GetParam(ByVal ParamName As String) As String
        For i As Integer = 0 To Params.Count - 1
            If Params(i).Name = ParamName Then
                Return Params(i).Value
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Asks the service for the company set in ValidationManager.Initialize.
    ''' </summary>
    Public Function GetSetting(ByVal SettingName As String) As String
        ' Under Mono the HTTP channel completes part of a call through the caller's synchronization
        ' context, which on the waiting UI thread would never run: the call goes without it.
        Dim Caller As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Try
            Return GlobalVariable._ValidationService.GetSetting(GlobalVariable.strCompany, SettingName)
        Finally
            Threading.SynchronizationContext.SetSynchronizationContext(Caller)
        End Try
    End Function

End Class
