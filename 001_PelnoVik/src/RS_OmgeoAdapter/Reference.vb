' Groups the client contract for the remote service with the enumerations its messages carry, so
' the interface and its value types resolve together under one namespace.
Namespace RS_OmgeoAdapter
    
    ''' <summary>
    ''' XmlSerializer writes an enum by its member name, not its number, under the XML namespace set
    ''' here, so a trade's side goes on the wire as the text Buy or Sell; renaming a member or
    ''' changing the namespace breaks agreement with the service, while the numeric values matter
    ''' only to code that casts or stores them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum BuySell
        
        ''' <summary>
        ''' Zero is the default for any unassigned BuySell field, so a trade whose side is never set
        ''' serializes as Buy rather than failing.
        ''' </summary>
        Buy = 0
        
        Sell = 1
    End Enum
    
    ''' <summary>
    ''' Same name-based rule as BuySell: these three names are the only texts this client can send
    ''' or accept for the field, and a text from the service that matches none of them makes
    ''' XmlSerializer throw while reading the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum CommissionSharingTypes
        
        Hard = 0
        
        Soft = 1
        
        Directed = 2
    End Enum
    
    ''' <summary>
    ''' NewMessage is zero and so is what an unassigned field holds; an amendment or cancellation
    ''' only goes out as such when Amended or Cancel is set explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum FunctionOfMessage
        
        NewMessage = 0
        
        Amended = 1
        
        Cancel = 2
    End Enum
    
    ''' <summary>
    ''' ConfigurationName is the key WCF uses to find the client endpoint in the application
    ''' configuration, so the endpoint's contract setting must carry exactly this string or building
    ''' a client for the interface fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_OmgeoAdapter.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' The service dispatches on the request's Action header and the client checks the reply
        ''' against ReplyAction, so both strings must match the service exactly. The fault contract
        ''' lets a ServiceFault raised by the service reach the caller as FaultException(Of
        ''' ServiceFault), and XmlSerializerFormat with SupportFaults serializes both the messages
        ''' and that fault detail with XmlSerializer instead of the data contract serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ReadInboundStatusMessages(ByVal request As ReadInboundStatusMessagesRequest) As ReadInboundStatusMessagesResponse
        
        ''' <summary>
        ''' Same request-object-in, response-object-out shape as the call above; callers see the
        ''' typed fault separately from transport errors, which arrive as other exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ReadResponseMessages(ByVal request As ReadResponseMessagesRequest) As ReadResponseMessagesResponse
        
        ''' <summary>
        ''' Takes no parameters and returns a bare Boolean, so it can be called without building any
        ''' request object, yet it still carries the same fault contract as the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function IsSystemReady() As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function CreateOutBandMessage(ByVal request As CreateOutBandMessageRequest) As CreateOutBandMessageResponse
        
        ''' <summary>
        ''' Equity and bond trades each have their own Get and Update operations with distinct
        ''' request and response types, so a change to one asset class's message shape leaves the
        ''' other's contract untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEquityTrades(ByVal request As GetEquityTradesRequest) As GetEquityTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateEquityTrades(ByVal request As UpdateEquityTradesRequest) As UpdateEquityTradesResponse
        
        ''' <summary>
        ''' A cancellation goes through its own operation and Action string, so it is dispatched
        ''' separately from the update calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function SubmitCancellationMessage(ByVal request As SubmitCancellationMessageRequest) As SubmitCancellationMessageResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetBondTrades(ByVal request As GetBondTradesRequest) As GetBondTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateBondTrades(ByVal request As UpdateBondTradesRequest) As UpdateBondTradesResponse
        
        ''' <summary>
        ''' Log writes and log reads are separate operations with their own Action strings, and each
        ''' string must stay byte-exact with the service even where it differs from the other's
        ''' spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateOmegoLog(ByVal request As UpdateOmegoLogRequest) As UpdateOmegoLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetOmgeoLogs(ByVal request As GetOmgeoLogsRequest) As GetOmgeoLogsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetBlockReferences(ByVal request As GetBlockReferencesRequest) As GetBlockReferencesResponse
        
        ''' <summary>
        ''' Declared as a Sub but not marked one-way and given a ReplyAction, so the call still
        ''' waits for an empty reply and a ServiceFault still surfaces to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub ReadAllInboundMessages()
    End Interface
    
    ''' <summary>
    ''' Serialized by member name under the same XML namespace as the other enums; the six names
    ''' below are the complete set of capacities this client can exchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum PartyCapacity
        
        Agency = 0
        
        Principle = 1
        
        AgencyCross = 2
        
        CrossingAsAgent = 3
        
        CrossingAsPrinciple = 4
        
        ''' <summary>
        ''' Bracketed only because Else is a Visual Basic keyword; XmlSerializer still writes and
        ''' reads the plain name Else, and code refers to it as PartyCapacity.Else.
        ''' </summary>
        [Else] = 5
    End Enum
    
    ''' <summary>
    ''' The member names are the entire wire text for this field, so these single-letter names must
    ''' stay exactly as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum SettlementInstructionsSourceTypes
        
        A = 0
        
        O = 1
    End Enum
    
    ''' <summary>
    ''' Values travel by name, so a status the service sends that has no member here fails
    ''' deserialization of the whole response, and a member added here never appears in replies
    ''' until the service starts sending it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeDetailStatusIndicator
        
        CancelAgreed = 0
        
        Canceled = 1
        
        Disqualified = 2
        
        Matched = 3
    End Enum
    
    ''' <summary>
    ''' Equity is zero, so a trade object whose type is never assigned is treated as an equity trade
    ''' when serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeType
        
        Equity = 0
        
        FixedIncome = 1
    End Enum
    
    ''' <summary>
    ''' Yes is 0 and No is 1, so an unassigned indicator serializes as Yes; converting the numeric
    ''' value to Boolean reads it backwards, since Yes gives False and No gives True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum YesNoIndicator
        
        Yes = 0
        
        No = 1
    End Enum
    
End Namespace
