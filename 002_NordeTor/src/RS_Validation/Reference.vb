' Defines the WCF contract for a validation service and a client proxy that forwards each call
' over a channel. IValidationService declares two request-reply operations whose SOAP actions the
' server must match. ValidationServiceClient inherits ClientBase, which builds the channel either
' from a binding and address or from a named configuration endpoint. Each client method passes its
' arguments unchanged to Channel and returns the service's string reply.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace RS_Validation
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Validation.IValidationService")>  _
    Public Interface IValidationService
        
        ''' <summary>
        ''' The Action and ReplyAction URIs are matched against the server's operations, so changing
        ''' them breaks calls even if the method name stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IValidationService/GetSetting", ReplyAction:="http://tempuri.org/IValidationService/GetSettingResponse")>  _
        Function GetSetting(ByVal CompanyID As String, ByVal Name As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IValidationService/GetValidationAction", ReplyAction:="http://tempuri.org/IValidationService/GetValidationActionResponse")>  _
        Function GetValidationAction(ByVal Name As String) As String
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ValidationServiceClient
        Inherits System.ServiceModel.ClientBase(Of NordeTor.RS_Validation.IValidationService)
        Implements NordeTor.RS_Validation.IValidationService
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address overrides the address of the named configuration endpoint, which
        ''' keeps its binding.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Calls through ClientBase.Channel, so a faulted or unreachable service surfaces here as a
        ''' communication exception.
        ''' </summary>
        Public Function GetSetting(ByVal CompanyID As String, ByVal Name As String) As String Implements NordeTor.RS_Validation.IValidationService.GetSetting
            Return MyBase.Channel.GetSetting(CompanyID, Name)
        End Function
        
        Public Function GetValidationAction(ByVal Name As String) As String Implements NordeTor.RS_Validation.IValidationService.GetValidationAction
            Return MyBase.Channel.GetValidationAction(Name)
        End Function
    End Class
End Namespace
