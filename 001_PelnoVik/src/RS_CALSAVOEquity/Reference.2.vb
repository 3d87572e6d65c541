' Declares three enumerations serialized as XML text and a second WCF client contract whose calls
' travel under their Action strings, like the other service reference. Most operations exchange
' one request object for one response object. IsSystemReady is the exception that takes nothing
' and returns a bare Boolean, and ReadAllInboundMessages takes nothing and returns nothing. All
' operations declare this namespace's own ServiceFault type as their typed fault.
Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' Buy is 0, so a trade direction field that is never assigned reads as Buy. On the wire the
    ''' member name is written as text, so renaming Buy or Sell changes what the other side
    ''' receives.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum BuySell
        
        Buy
        
        Sell
    End Enum
    
    ''' <summary>
    ''' These member names are the exact texts accepted when reading XML. A received value outside
    ''' Hard, Soft and Directed makes deserialization throw instead of yielding a default.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum CommissionSharingTypes
        
        Hard
        
        Soft
        
        Directed
    End Enum
    
    ''' <summary>
    ''' NewMessage is 0 and therefore the default value. A message object built without setting this
    ''' field goes out as NewMessage, not as Amended or Cancel.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum FunctionOfMessage
        
        NewMessage
        
        Amended
        
        Cancel
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of the client endpoint. Faults here use
    ''' RS_CALSAVOEquity.ServiceFault, which is a different CLR type from the RS_CALSAVODer one
    ''' despite the same XML namespace. A catch for one fault type does not catch the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' Like every operation in this interface, a declared failure arrives as FaultException(Of
        ''' ServiceFault) from this namespace. A Catch written for the other namespace's fault type
        ''' will not catch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadInboundStatusMessages(ByVal request As PelnoVik.RS_CALSAVOEquity.ReadInboundStatusMessagesRequest) As PelnoVik.RS_CALSAVOEquity.ReadInboundStatusMessagesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadResponseMessages(ByVal request As PelnoVik.RS_CALSAVOEquity.ReadResponseMessagesRequest) As PelnoVik.RS_CALSAVOEquity.ReadResponseMessagesResponse
        
        ''' <summary>
        ''' There is no request or response wrapper here, so the Boolean is the whole reply. The
        ''' call can still throw the typed fault or a communication error, which means a failed
        ''' probe shows up as an exception and not only as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsSystemReady() As Boolean
        
        ''' <summary>
        ''' Creating and cancelling messages are separate calls. The contract keeps no session or
        ''' state between them, so whatever links a cancellation to an earlier message has to travel
        ''' inside the request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateOutBandMessage(ByVal request As PelnoVik.RS_CALSAVOEquity.CreateOutBandMessageRequest) As PelnoVik.RS_CALSAVOEquity.CreateOutBandMessageResponse
        
        ''' <summary>
        ''' The read and the update are independent round trips. Any change to the trades between
        ''' the two calls is not detected by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEquityTrades(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEquityTradesRequest) As PelnoVik.RS_CALSAVOEquity.GetEquityTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEquityTrades(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateEquityTradesRequest) As PelnoVik.RS_CALSAVOEquity.UpdateEquityTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitCancellationMessage(ByVal request As PelnoVik.RS_CALSAVOEquity.SubmitCancellationMessageRequest) As PelnoVik.RS_CALSAVOEquity.SubmitCancellationMessageResponse
        
        ''' <summary>
        ''' The bond operations mirror the equity pair above, using their own request and response
        ''' types. Code that handles both has to call each pair separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondTrades(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBondTradesRequest) As PelnoVik.RS_CALSAVOEquity.GetBondTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTrades(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateBondTradesRequest) As PelnoVik.RS_CALSAVOEquity.UpdateBondTradesResponse
        
        ''' <summary>
        ''' Action strings are compared exactly. The spellings in these log operations must stay as
        ''' written, even where they differ from neighbouring names, or the service cannot dispatch
        ''' the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateOmegoLog(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateOmegoLogRequest) As PelnoVik.RS_CALSAVOEquity.UpdateOmegoLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmgeoLogs(ByVal request As PelnoVik.RS_CALSAVOEquity.GetOmgeoLogsRequest) As PelnoVik.RS_CALSAVOEquity.GetOmgeoLogsResponse
        
        ''' <summary>
        ''' Same pattern as the other operations in this interface: the only thing specific to it is
        ''' the Action pair and its request and response wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBlockReferences(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBlockReferencesRequest) As PelnoVik.RS_CALSAVOEquity.GetBlockReferencesResponse
        
        ''' <summary>
        ''' A Sub here is still request-reply, because IsOneWay is not set. The caller waits for an
        ''' empty reply, and a service fault is still thrown back to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ReadAllInboundMessages()
        
    End Interface
    
End Namespace
