Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

''' <summary>
''' The behaviour FendarenServices adds to the endpoint of each service client: every request
''' carries the user name of the endpoint's credentials (set by SetServicesUserPass) in a UserName
''' header, so that the services know the user also where no message security runs.
''' </summary>
Public Class HeaderBehaviorExtension
    Implements IEndpointBehavior, IClientMessageInspector

    Private _credentials As ClientCredentials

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
        Return Nothing
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
    End Sub
End Class
