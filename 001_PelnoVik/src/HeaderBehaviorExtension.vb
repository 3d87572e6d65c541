Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Threading

''' <summary>
''' The behaviour FendarenServices adds to the endpoint of each service client: every request
''' carries the user name of the endpoint's credentials (set by SetServicesUserPass) in a UserName
''' header, so that the services know the user also where no message security runs.
''' Under Mono the HTTP channel completes part of a request through the caller's synchronization
''' context: a call made on the UI thread, which waits for the reply, would be posted to that thread
''' and never return. So the request goes without the caller's context, given back with the reply.
''' </summary>
Public Class HeaderBehaviorExtension
    Implements IEndpointBehavior, IClientMessageInspector

    Private _credentials As ClientCredentials
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        _credentials = endpoint.Behaviors.Find(Of ClientCredentials)()
        clientRuntime.MessageInspectors.Add(Me)
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

    Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        If _credentials IsNot Nothing AndAlso Not String.IsNullOrEmpty(_credentials.UserName.UserName) Then
            request.Headers.Add(MessageHeader.CreateHeader("UserName", "http://tempuri.org/", _credentials.UserName.UserName))
        End If
        If Not OnMono Then Return Nothing
        Dim Caller As SynchronizationContext = SynchronizationContext.Current
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Return Caller
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        If OnMono Then SynchronizationContext.SetSynchronizationContext(correlationState)
    End Sub
End Class
