' Declares the client side of an XML web service: the IOmgeoService contract that a WCF proxy or
' channel is built on, and a set of enums that share one XML namespace. Each call sends one
' request and blocks until a reply arrives. The request carries a fixed SOAP Action, and the reply
' must carry the matching ReplyAction. A service-side error arrives as a typed fault, not as a
' return value. The enums hold no state, the interface keeps none between calls, and nothing here
' imposes an order of calls.
Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' This file is also tool output that an update of the service reference rewrites. These enums
    ''' travel by member name, and each is a separate type from its copies in RS_WelneRio and
    ''' RS_RadarReport, so converting between them is explicit under Option Strict On.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum BuySell
        
        ''' <summary>
        ''' Buy is the zero member, so a BuySell variable or field that is never assigned holds Buy.
        ''' Nothing in the type tells an unset side apart from a real buy.
        ''' </summary>
        Buy = 0
        
        ''' <summary>
        ''' The number 1 matters only for casts to and from Integer; on the wire the serializer
        ''' writes the text Sell.
        ''' </summary>
        Sell = 1
    End Enum
    
    ''' <summary>
    ''' Members run from 0 to 2 with no gaps. CType from any other Integer still compiles under
    ''' Option Strict, but XmlSerializer throws when it meets a value that has no member name to
    ''' write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum CommissionSharingTypes
        
        Hard = 0
        
        Soft = 1
        
        Directed = 2
    End Enum
    
    ''' <summary>
    ''' NewMessage is 0, so it is the value of any FunctionOfMessage left unassigned. Amended and
    ''' Cancel have to be set explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum FunctionOfMessage
        
        NewMessage = 0
        
        Amended = 1
        
        ''' <summary>
        ''' Cancel is 2 here and in both sibling copies. That agreement is what keeps an integer
        ''' cast between the copies from changing the meaning.
        ''' </summary>
        Cancel = 2
    End Enum
    
    ''' <summary>
    ''' This contract has its own ConfigurationName and therefore needs its own client endpoint
    ''' entry whose contract attribute is RS_GarleNo.IOmgeoService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' The Action strings are identical to those in RS_WelneRio. Unlike that contract, these
        ''' operations register no ServiceKnownType for Omgeo, so the two interfaces cannot be
        ''' swapped by renaming the namespace. As there, ServiceFault arrives as FaultException(Of
        ''' ServiceFault), read by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadInboundStatusMessages(ByVal request As RS_GarleNo.ReadInboundStatusMessagesRequest) As RS_GarleNo.ReadInboundStatusMessagesResponse
        
        ''' <summary>
        ''' Every operation has the same request/reply shape. The proxy sends the request with this
        ''' Action header and accepts only a reply carrying ReplyAction, which is the Action with
        ''' Response appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadResponseMessages(ByVal request As RS_GarleNo.ReadResponseMessagesRequest) As RS_GarleNo.ReadResponseMessagesResponse
        
        ''' <summary>
        ''' Takes no request wrapper and returns a bare Boolean. When the service raises
        ''' ServiceFault, the call throws instead of returning False, so a readiness check has two
        ''' failure outcomes to handle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsSystemReady() As Boolean
        
        ''' <summary>
        ''' Each fault Action is the operation name followed by ServiceFaultFault. The Name and
        ''' Namespace given here must match the fault detail element the service sends. If they
        ''' differ, WCF cannot bind the detail to ServiceFault and raises an untyped FaultException
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateOutBandMessage(ByVal request As RS_GarleNo.CreateOutBandMessageRequest) As RS_GarleNo.CreateOutBandMessageResponse
        
        ''' <summary>
        ''' Because Action is set explicitly, renaming this method in VB leaves the wire contract
        ''' unchanged. Editing the Action text, by contrast, stops the service from dispatching the
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEquityTrades(ByVal request As RS_GarleNo.GetEquityTradesRequest) As RS_GarleNo.GetEquityTradesResponse
        
        ''' <summary>
        ''' The Get and Update operations come in pairs, and each has its own request and response
        ''' types. A response from one cannot be passed as the request to another without a
        ''' conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEquityTrades(ByVal request As RS_GarleNo.UpdateEquityTradesRequest) As RS_GarleNo.UpdateEquityTradesResponse
        
        ''' <summary>
        ''' Like every call here, this is synchronous only; the contract declares no Begin/End or
        ''' Task-returning variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitCancellationMessage(ByVal request As RS_GarleNo.SubmitCancellationMessageRequest) As RS_GarleNo.SubmitCancellationMessageResponse
        
        ''' <summary>
        ''' GetBondTrades and UpdateBondTrades use their own wrapper types, separate from the equity
        ''' pair. Code that handles both trade kinds therefore needs a separate call path for each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondTrades(ByVal request As RS_GarleNo.GetBondTradesRequest) As RS_GarleNo.GetBondTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTrades(ByVal request As RS_GarleNo.UpdateBondTradesRequest) As RS_GarleNo.UpdateBondTradesResponse
        
        ''' <summary>
        ''' The method and its Action both spell Omego, unlike GetOmgeoLogs below. The service
        ''' matches the Action text, not the method name, so that spelling has to stay as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateOmegoLog(ByVal request As RS_GarleNo.UpdateOmegoLogRequest) As RS_GarleNo.UpdateOmegoLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmgeoLogs(ByVal request As RS_GarleNo.GetOmgeoLogsRequest) As RS_GarleNo.GetOmgeoLogsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBlockReferences(ByVal request As RS_GarleNo.GetBlockReferencesRequest) As RS_GarleNo.GetBlockReferencesResponse
        
        ''' <summary>
        ''' Declared as a Sub, but not marked IsOneWay. WCF therefore still waits for a reply
        ''' message at the ReplyAction and can surface a ServiceFault; the reply just carries no
        ''' return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ReadAllInboundMessages()
        
    End Interface
    
    ''' <summary>
    ''' Six members numbered 0 to 5, with Agency as the default of any field left unassigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum PartyCapacity
        
        Agency = 0
        
        ''' <summary>
        ''' Principle and CrossingAsPrinciple are spelled this way in the member names. Those names
        ''' are the texts the serializer writes, so changing the spelling changes the XML.
        ''' </summary>
        Principle = 1
        
        AgencyCross = 2
        
        CrossingAsAgent = 3
        
        CrossingAsPrinciple = 4
        
        ''' <summary>
        ''' The brackets escape the VB keyword. The member's name is Else, and that is the text
        ''' written to and read from XML.
        ''' </summary>
        [Else] = 5
    End Enum
    
    ''' <summary>
    ''' Two members, A at 0 and O at 1. Each serializes as its single letter, and A is the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum SettlementInstructionsSourceTypes
        
        A = 0
        
        O = 1
    End Enum
    
    ''' <summary>
    ''' CancelAgreed is 0, so an unassigned TradeDetailStatusIndicator reads as CancelAgreed, not as
    ''' a missing status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeDetailStatusIndicator
        
        CancelAgreed = 0
        
        Canceled = 1
        
        Disqualified = 2
        
        Matched = 3
    End Enum
    
    ''' <summary>
    ''' Equity is 0 and is therefore the default of any TradeType left unassigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeType
        
        Equity = 0
        
        FixedIncome = 1
    End Enum
    
    ''' <summary>
    ''' Valid is 0, so an unassigned ValidInvalidResponse reads as Valid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum ValidInvalidResponse
        
        Valid = 0
        
        Invalid = 1
    End Enum
    
    ''' <summary>
    ''' Yes is 0 and No is 1, so this enum defaults to Yes. Code that needs an unset flag to mean No
    ''' has to assign No explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum YesNoIndicator
        
        Yes = 0
        
        No = 1
    End Enum
End Namespace
