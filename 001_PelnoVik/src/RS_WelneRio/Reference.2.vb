' Declares the enums and the IOmgeoService contract that a WCF proxy uses to call an XML web
' service. Every operation is a synchronous request/reply call identified by a fixed Action and
' reports service errors as a typed ServiceFault. Every operation also registers Omgeo as a known
' type, so the XmlSerializer can accept an Omgeo instance where a message declares a more general
' type. The enums share one XML namespace and are written by member name. The contract holds no
' state and requires no particular order of calls.
Option Strict On
Option Explicit On


Namespace RS_WelneRio
    
    ''' <summary>
    ''' Buy is 0, so a BuySell that is never assigned holds Buy. The XML carries the name Buy or
    ''' Sell, never the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum BuySell
        
        Buy = 0
        
        Sell = 1
    End Enum
    
    ''' <summary>
    ''' Each enum here is a separate type from the same-named enum in RS_GarleNo and
    ''' RS_RadarReport. Under Option Strict On, moving a value between them needs an explicit
    ''' conversion, and an integer cast stays correct only while the numbers in each copy agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum CommissionSharingTypes
        
        ''' <summary>
        ''' Hard is 0 and is therefore the default of an unassigned CommissionSharingTypes; Directed
        ''' at 2 is the highest defined value.
        ''' </summary>
        Hard = 0
        
        Soft = 1
        
        Directed = 2
    End Enum
    
    ''' <summary>
    ''' NewMessage is 0, so a FunctionOfMessage left unset goes out as NewMessage unless Amended or
    ''' Cancel is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum FunctionOfMessage
        
        NewMessage = 0
        
        Amended = 1
        
        Cancel = 2
    End Enum
    
    ''' <summary>
    ''' ConfigurationName ties this contract to client endpoint entries whose contract attribute is
    ''' RS_WelneRio.IOmgeoService. An entry naming the RS_GarleNo contract is not picked up for this
    ''' interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_WelneRio.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' ServiceKnownType is applied operation by operation. Removing it from one operation
        ''' leaves the others unchanged, but that operation's serializer then no longer includes
        ''' Omgeo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function ReadInboundStatusMessages(ByVal request As RS_WelneRio.ReadInboundStatusMessagesRequest) As RS_WelneRio.ReadInboundStatusMessagesResponse
        
        ''' <summary>
        ''' The proxy sends the request with the Action header and accepts a reply only when it
        ''' carries the ReplyAction, which is the Action with Response appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function ReadResponseMessages(ByVal request As RS_WelneRio.ReadResponseMessagesRequest) As RS_WelneRio.ReadResponseMessagesResponse
        
        ''' <summary>
        ''' Even with no request or response wrapper, this operation still registers Omgeo and the
        ''' ServiceFault contract. A ServiceFault makes the call throw rather than return False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function IsSystemReady() As Boolean
        
        ''' <summary>
        ''' The fault Action is the operation name followed by ServiceFaultFault. The Name and
        ''' Namespace here must match the fault detail element the service sends, or WCF raises a
        ''' plain FaultException without a ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function CreateOutBandMessage(ByVal request As RS_WelneRio.CreateOutBandMessageRequest) As RS_WelneRio.CreateOutBandMessageResponse
        
        ''' <summary>
        ''' The Action is given explicitly, so the VB method name can change without affecting the
        ''' wire, while any edit to the Action text breaks dispatch on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function GetEquityTrades(ByVal request As RS_WelneRio.GetEquityTradesRequest) As RS_WelneRio.GetEquityTradesResponse
        
        ''' <summary>
        ''' Each Get and Update operation has its own request and response types, so values move
        ''' between them only through explicit copying.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function UpdateEquityTrades(ByVal request As RS_WelneRio.UpdateEquityTradesRequest) As RS_WelneRio.UpdateEquityTradesResponse
        
        ''' <summary>
        ''' Synchronous only; no Begin/End or Task-returning form of this operation is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function SubmitCancellationMessage(ByVal request As RS_WelneRio.SubmitCancellationMessageRequest) As RS_WelneRio.SubmitCancellationMessageResponse
        
        ''' <summary>
        ''' The bond pair mirrors the equity pair but uses separate wrapper types, so code serving
        ''' both trade kinds needs a distinct call for each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function GetBondTrades(ByVal request As RS_WelneRio.GetBondTradesRequest) As RS_WelneRio.GetBondTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function UpdateBondTrades(ByVal request As RS_WelneRio.UpdateBondTradesRequest) As RS_WelneRio.UpdateBondTradesResponse
        
        ''' <summary>
        ''' Both the method name and its Action spell Omego, while GetOmgeoLogs below does not. The
        ''' service matches the Action text, so that spelling must stay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function UpdateOmegoLog(ByVal request As RS_WelneRio.UpdateOmegoLogRequest) As RS_WelneRio.UpdateOmegoLogResponse
        
        ''' <summary>
        ''' SupportFaults on XmlSerializerFormat is set operation by operation. Dropping it here
        ''' would change how the ServiceFault detail of this call is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function GetOmgeoLogs(ByVal request As RS_WelneRio.GetOmgeoLogsRequest) As RS_WelneRio.GetOmgeoLogsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Function GetBlockReferences(ByVal request As RS_WelneRio.GetBlockReferencesRequest) As RS_WelneRio.GetBlockReferencesResponse
        
        ''' <summary>
        ''' A Sub without IsOneWay is still request/reply. WCF waits for a reply at the ReplyAction,
        ''' and a ServiceFault raised by the service still reaches the caller as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_WelneRio.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RS_WelneRio.Omgeo))>  _
        Sub ReadAllInboundMessages()
        
    End Interface
    
    ''' <summary>
    ''' Members are numbered 0 to 5 with no gaps, and Agency is the default. Casting any Integer
    ''' outside that range yields a value XmlSerializer cannot write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum PartyCapacity
        
        Agency = 0
        
        ''' <summary>
        ''' The member names Principle and CrossingAsPrinciple are the texts that appear in the XML,
        ''' so their spelling is part of the wire format.
        ''' </summary>
        Principle = 1
        
        AgencyCross = 2
        
        CrossingAsAgent = 3
        
        CrossingAsPrinciple = 4
        
        ''' <summary>
        ''' The brackets let the keyword serve as a member name; the XML text is Else.
        ''' </summary>
        [Else] = 5
    End Enum
    
    ''' <summary>
    ''' A is 0 and O is 1; each is written to XML as its single letter, and A is the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum SettlementInstructionsSourceTypes
        
        A = 0
        
        O = 1
    End Enum
    
    ''' <summary>
    ''' CancelAgreed is the zero member, so an unassigned status reads as CancelAgreed rather than
    ''' as absent.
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
    ''' Equity is 0, so any TradeType that is never set is treated as Equity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeType
        
        Equity = 0
        
        FixedIncome = 1
    End Enum
    
    ''' <summary>
    ''' Valid is 0, so an unassigned ValidInvalidResponse holds Valid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum ValidInvalidResponse
        
        Valid = 0
        
        Invalid = 1
    End Enum
    
    ''' <summary>
    ''' Yes is 0 and No is 1, so the default of a YesNoIndicator is Yes. A flag meant to start as No
    ''' has to be assigned explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum YesNoIndicator
        
        Yes = 0
        
        No = 1
    End Enum
End Namespace
