' Gives callers a typed client for the remote service. Each operation method forwards to the
' same-named method on the channel that ClientBase builds for the IOmgeoService contract and
' returns the result unchanged, adding no logic of its own. The constructors decide how that
' channel is configured: from a named endpoint in the application configuration, optionally with
' an overriding address, or from an explicit binding and address. ClientBase opens the channel on
' the first call if it is not already open. Once the channel faults, the client must be aborted
' and replaced rather than reused.
Namespace RS_OmgeoAdapter
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OmgeoServiceClient
        Inherits System.ServiceModel.ClientBase(Of IOmgeoService)
        Implements IOmgeoService
        
        ''' <summary>
        ''' Uses the single endpoint for IOmgeoService found in the application configuration.
        ''' ClientBase throws when the configuration has none or more than one endpoint for the
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by its name attribute when the configuration lists several.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the configured address, while the binding and behaviors
        ''' still come from the named endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel without reading endpoint configuration, so the binding and address
        ''' must be fully supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReadInboundStatusMessages(ByVal request As ReadInboundStatusMessagesRequest) As ReadInboundStatusMessagesResponse Implements IOmgeoService.ReadInboundStatusMessages
            ' Calls block until the reply arrives or the binding's timeout expires, and a SOAP
            ' fault returned by the service surfaces as a FaultException.
            Return MyBase.Channel.ReadInboundStatusMessages(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReadResponseMessages(ByVal request As ReadResponseMessagesRequest) As ReadResponseMessagesResponse Implements IOmgeoService.ReadResponseMessages
            Return MyBase.Channel.ReadResponseMessages(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IsSystemReady() As Boolean Implements IOmgeoService.IsSystemReady
            ' Returns the Boolean the service sent. A communication failure surfaces as an
            ' exception, not as False.
            Return MyBase.Channel.IsSystemReady()
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateOutBandMessage(ByVal request As CreateOutBandMessageRequest) As CreateOutBandMessageResponse Implements IOmgeoService.CreateOutBandMessage
            Return MyBase.Channel.CreateOutBandMessage(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEquityTrades(ByVal request As GetEquityTradesRequest) As GetEquityTradesResponse Implements IOmgeoService.GetEquityTrades
            Return MyBase.Channel.GetEquityTrades(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateEquityTrades(ByVal request As UpdateEquityTradesRequest) As UpdateEquityTradesResponse Implements IOmgeoService.UpdateEquityTrades
            Return MyBase.Channel.UpdateEquityTrades(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitCancellationMessage(ByVal request As SubmitCancellationMessageRequest) As SubmitCancellationMessageResponse Implements IOmgeoService.SubmitCancellationMessage
            ' The request object is passed through unchanged, so any fields the caller sets reach
            ' the service as they are.
            Return MyBase.Channel.SubmitCancellationMessage(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondTrades(ByVal request As GetBondTradesRequest) As GetBondTradesResponse Implements IOmgeoService.GetBondTrades
            Return MyBase.Channel.GetBondTrades(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTrades(ByVal request As UpdateBondTradesRequest) As UpdateBondTradesResponse Implements IOmgeoService.UpdateBondTrades
            Return MyBase.Channel.UpdateBondTrades(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateOmegoLog(ByVal request As UpdateOmegoLogRequest) As UpdateOmegoLogResponse Implements IOmgeoService.UpdateOmegoLog
            Return MyBase.Channel.UpdateOmegoLog(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOmgeoLogs(ByVal request As GetOmgeoLogsRequest) As GetOmgeoLogsResponse Implements IOmgeoService.GetOmgeoLogs
            Return MyBase.Channel.GetOmgeoLogs(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBlockReferences(ByVal request As GetBlockReferencesRequest) As GetBlockReferencesResponse Implements IOmgeoService.GetBlockReferences
            ' The returned GetBlockReferencesResponse is exactly what the channel deserialized
            ' from the reply.
            Return MyBase.Channel.GetBlockReferences(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub ReadAllInboundMessages() Implements IOmgeoService.ReadAllInboundMessages
            ' Takes no argument and returns nothing, so a failure is reported only as an exception
            ' from the channel.
            MyBase.Channel.ReadAllInboundMessages()
        End Sub
        
    End Class
End Namespace
