' Defines the client-side WCF service contract for a remote trade-messaging service. Its
' operations read inbound status and response messages, check readiness, create outbound messages,
' fetch and update equity and bond trades, submit cancellations, write and read logs, fetch block
' references and read all inbound messages. Each operation appears as a blocking call and as a
' Begin/End pair in the asynchronous programming model. Both forms carry the same Action and
' ReplyAction, so they exchange the identical SOAP messages and a caller may use either one. A
' Begin call returns an IAsyncResult that goes to the matching End call, which yields the reply or
' raises the failure. The interface holds no state; a channel or proxy built from it does the
' work.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' ConfigurationName is the key WCF uses to find the client endpoint for this contract in the
    ''' configuration file. If it is renamed here, the endpoint entry's contract attribute must
    ''' change with it, or creating a proxy fails because no endpoint is found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' Every blocking operation carries the same four attributes. The Action and ReplyAction
        ''' strings are the wire identifiers the service dispatches on, so they must stay exactly as
        ''' the service publishes them. The fault contract lets a service-side ServiceFault arrive
        ''' as a typed FaultException(Of ServiceFault), matched by the name and namespace given.
        ''' XmlSerializerFormat switches the messages from DataContractSerializer to XmlSerializer,
        ''' and SupportFaults extends that serializer to fault details. ServiceKnownType registers
        ''' an extra type so the serializer accepts it where a declared type is expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function ReadInboundStatusMessages(ByVal request As ReadInboundStatusMessagesRequest) As ReadInboundStatusMessagesResponse
        
        ''' <summary>
        ''' AsyncPattern:=True makes WCF treat this Begin method and the End method below as one
        ''' asynchronous operation. Because it shares Action and ReplyAction with the blocking
        ''' method above, WCF describes both as the same operation rather than two different
        ''' messages. The callback runs when the reply or a failure arrives. The asyncState object
        ''' comes back unchanged through IAsyncResult.AsyncState, which lets one callback tell
        ''' concurrent calls apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse")>  _
        Function BeginReadInboundStatusMessages(ByVal request As ReadInboundStatusMessagesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no attributes because WCF pairs them with their Begin method by name.
        ''' Passing the IAsyncResult from BeginReadInboundStatusMessages blocks until the reply is
        ''' ready if it has not yet arrived. Any transport error or fault raised by the call
        ''' surfaces here, not in Begin.
        ''' </summary>
        Function EndReadInboundStatusMessages(ByVal result As System.IAsyncResult) As ReadInboundStatusMessagesResponse
        
        ''' <summary>
        ''' This operation has the same attribute layout as the one above, and only the request and
        ''' response wrapper types and the Action names differ. Wire names must keep step with the
        ''' service contract whenever either side changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function ReadResponseMessages(ByVal request As ReadResponseMessagesRequest) As ReadResponseMessagesResponse
        
        ''' <summary>
        ''' This is the asynchronous twin of ReadResponseMessages. Its result comes only from
        ''' EndReadResponseMessages, called with the IAsyncResult this method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse")>  _
        Function BeginReadResponseMessages(ByVal request As ReadResponseMessagesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReadResponseMessages(ByVal result As System.IAsyncResult) As ReadResponseMessagesResponse
        
        ''' <summary>
        ''' This operation takes no request wrapper, unlike its neighbours. The request body is
        ''' therefore empty and the reply carries only the Boolean result. A failure on the service
        ''' side arrives as a ServiceFault rather than as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function IsSystemReady() As Boolean
        
        ''' <summary>
        ''' With no request, the asynchronous form takes only the completion callback and the
        ''' caller's state object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse")>  _
        Function BeginIsSystemReady(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the same Boolean as IsSystemReady once the call started by
        ''' BeginIsSystemReady completes, and raises the call's failure if there was one.
        ''' </summary>
        Function EndIsSystemReady(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The wrapper types define the message body for creating an outbound message. Faults and
        ''' serialization follow the same attributes as every other blocking operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function CreateOutBandMessage(ByVal request As CreateOutBandMessageRequest) As CreateOutBandMessageResponse
        
        ''' <summary>
        ''' The Action strings here must equal those on CreateOutBandMessage; a mismatch would split
        ''' the pair into two unrelated operations in the contract description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse")>  _
        Function BeginCreateOutBandMessage(ByVal request As CreateOutBandMessageRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCreateOutBandMessage(ByVal result As System.IAsyncResult) As CreateOutBandMessageResponse
        
        ''' <summary>
        ''' This operation retrieves equity trades described by the request wrapper. Like the
        ''' others, it is a request-reply call that waits for GetEquityTradesResponse or a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function GetEquityTrades(ByVal request As GetEquityTradesRequest) As GetEquityTradesResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetEquityTrades. Its result is collected through
        ''' EndGetEquityTrades.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse")>  _
        Function BeginGetEquityTrades(ByVal request As GetEquityTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetEquityTrades(ByVal result As System.IAsyncResult) As GetEquityTradesResponse
        
        ''' <summary>
        ''' This operation sends equity trade updates in UpdateEquityTradesRequest and receives
        ''' UpdateEquityTradesResponse, with failures reported as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function UpdateEquityTrades(ByVal request As UpdateEquityTradesRequest) As UpdateEquityTradesResponse
        
        ''' <summary>
        ''' This is the asynchronous form of UpdateEquityTrades, paired with EndUpdateEquityTrades
        ''' below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse")>  _
        Function BeginUpdateEquityTrades(ByVal request As UpdateEquityTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateEquityTrades(ByVal result As System.IAsyncResult) As UpdateEquityTradesResponse
        
        ''' <summary>
        ''' This operation submits a cancellation message. It keeps the same fault, serializer and
        ''' known-type setup as the other blocking calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function SubmitCancellationMessage(ByVal request As SubmitCancellationMessageRequest) As SubmitCancellationMessageResponse
        
        ''' <summary>
        ''' This is the asynchronous form of SubmitCancellationMessage. Its reply or failure appears
        ''' only when EndSubmitCancellationMessage is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse")>  _
        Function BeginSubmitCancellationMessage(ByVal request As SubmitCancellationMessageRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSubmitCancellationMessage(ByVal result As System.IAsyncResult) As SubmitCancellationMessageResponse
        
        ''' <summary>
        ''' This is the bond counterpart of GetEquityTrades, with its own request and response
        ''' wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function GetBondTrades(ByVal request As GetBondTradesRequest) As GetBondTradesResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetBondTrades, paired with EndGetBondTrades.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse")>  _
        Function BeginGetBondTrades(ByVal request As GetBondTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetBondTrades(ByVal result As System.IAsyncResult) As GetBondTradesResponse
        
        ''' <summary>
        ''' This is the bond counterpart of UpdateEquityTrades, with the same fault and serializer
        ''' attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function UpdateBondTrades(ByVal request As UpdateBondTradesRequest) As UpdateBondTradesResponse
        
        ''' <summary>
        ''' This is the asynchronous form of UpdateBondTrades. Its result comes back through
        ''' EndUpdateBondTrades.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse")>  _
        Function BeginUpdateBondTrades(ByVal request As UpdateBondTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateBondTrades(ByVal result As System.IAsyncResult) As UpdateBondTradesResponse
        
        ''' <summary>
        ''' The method name and the Action text must both match what the service exposes. Renaming
        ''' the method alone leaves the wire unchanged, but editing the Action string breaks
        ''' dispatch on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function UpdateOmegoLog(ByVal request As UpdateOmegoLogRequest) As UpdateOmegoLogResponse
        
        ''' <summary>
        ''' This is the asynchronous form of UpdateOmegoLog. Its Action and ReplyAction repeat those
        ''' of the blocking method so both map to one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse")>  _
        Function BeginUpdateOmegoLog(ByVal request As UpdateOmegoLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateOmegoLog(ByVal result As System.IAsyncResult) As UpdateOmegoLogResponse
        
        ''' <summary>
        ''' This operation reads log entries chosen by GetOmgeoLogsRequest and returns them in
        ''' GetOmgeoLogsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function GetOmgeoLogs(ByVal request As GetOmgeoLogsRequest) As GetOmgeoLogsResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetOmgeoLogs, paired with EndGetOmgeoLogs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse")>  _
        Function BeginGetOmgeoLogs(ByVal request As GetOmgeoLogsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetOmgeoLogs(ByVal result As System.IAsyncResult) As GetOmgeoLogsResponse
        
        ''' <summary>
        ''' This operation fetches block references through request and response wrapper types, with
        ''' the same fault handling as the rest of the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Function GetBlockReferences(ByVal request As GetBlockReferencesRequest) As GetBlockReferencesResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetBlockReferences. Its reply is read through
        ''' EndGetBlockReferences.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse")>  _
        Function BeginGetBlockReferences(ByVal request As GetBlockReferencesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetBlockReferences(ByVal result As System.IAsyncResult) As GetBlockReferencesResponse
        
        ''' <summary>
        ''' This operation returns nothing, yet it is not marked one-way and declares a ReplyAction.
        ''' The caller therefore still waits for an empty reply, and a ServiceFault raised by the
        ''' service reaches the caller as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownType(GetType(Omgeo))>  _
        Sub ReadAllInboundMessages()
        
        ''' <summary>
        ''' This is the asynchronous form of ReadAllInboundMessages. Besides the callback and state
        ''' it takes no input, because the blocking form has no parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse")>  _
        Function BeginReadAllInboundMessages(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns no value, but it still has to be called with the IAsyncResult from
        ''' BeginReadAllInboundMessages. That call is the only place where a transport error or
        ''' ServiceFault from the operation is raised.
        ''' </summary>
        Sub EndReadAllInboundMessages(ByVal result As System.IAsyncResult)
    End Interface
    
End Namespace
