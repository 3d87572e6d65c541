' Defines the client side of a SOAP service contract: three enums that appear in its XML messages
' and an interface whose methods stand for the remote operations. A WCF proxy or channel built on
' the interface turns a method call into a SOAP message that carries the operation's Action
' header. The request is serialized with XmlSerializer, and the call then waits for the reply
' message named by ReplyAction. The enums travel inside those messages as text, so they must match
' the server's schema name for name. No state is shared between calls.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVODer
    
    ''' <summary>
    ''' XmlSerializer writes an enum member by its name, so Buy goes over the wire as the text Buy
    ''' and Sell as Sell, and renaming a member changes the XML and breaks matching with the server.
    ''' The underlying values are implicit, Buy = 0 and Sell = 1. They matter to binary
    ''' serialization enabled by SerializableAttribute and to any code that casts to Integer, where
    ''' inserting a member ahead of Sell would shift Sell to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum BuySell
        
        Buy
        
        Sell
    End Enum
    
    ''' <summary>
    ''' Values follow declaration order, Hard = 0, Soft = 1, Directed = 2, while the XML form is the
    ''' member name; it shares the XML type namespace declared on the other enums in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum CommissionSharingTypes
        
        Hard
        
        Soft
        
        Directed
    End Enum
    
    ''' <summary>
    ''' A value in incoming XML that is not NewMessage, Amended or Cancel makes XmlSerializer throw
    ''' while reading the reply, so a new server-side value needs a matching member here before
    ''' responses containing it can be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum FunctionOfMessage
        
        NewMessage
        
        Amended
        
        Cancel
    End Enum
    
    ''' <summary>
    ''' ConfigurationName is the key WCF uses to find this contract in the client configuration: an
    ''' endpoint's contract attribute must read RS_CALSAVODer.IOmgeoService exactly, so renaming or
    ''' moving the interface without updating that string or the config leaves the endpoint
    ''' unresolved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVODer.IOmgeoService")>  _
    Public Interface IOmgeoService
        
        ''' <summary>
        ''' Action and ReplyAction are the SOAP action URIs the service dispatches on and answers
        ''' with; if either differs from the server's, the call is not dispatched or the reply is
        ''' rejected. FaultContractAttribute lets a server-side ServiceFault arrive as
        ''' FaultException(Of ServiceFault) with its detail readable, and SupportFaults:=true makes
        ''' that detail go through XmlSerializer like the messages do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadInboundStatusMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadInboundStatusMessages(ByVal request As ReadInboundStatusMessagesRequest) As ReadInboundStatusMessagesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadResponseMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadResponseMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadResponseMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReadResponseMessages(ByVal request As ReadResponseMessagesRequest) As ReadResponseMessagesResponse
        
        ''' <summary>
        ''' Unlike the operations around it, this one takes no request object and returns a plain
        ''' Boolean read straight from the reply body; a ServiceFault or transport error arrives as
        ''' an exception rather than as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/IsSystemReady", ReplyAction:="http://tempuri.org/IOmgeoService/IsSystemReadyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/IsSystemReadyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsSystemReady() As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessage", ReplyAction:="http://tempuri.org/IOmgeoService/CreateOutBandMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/CreateOutBandMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateOutBandMessage(ByVal request As CreateOutBandMessageRequest) As CreateOutBandMessageResponse
        
        ''' <summary>
        ''' Equity and bond trades use separate Get and Update pairs, each with its own request and
        ''' response types, so a change to one pair's messages leaves the other pair untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEquityTrades(ByVal request As GetEquityTradesRequest) As GetEquityTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateEquityTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateEquityTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateEquityTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEquityTrades(ByVal request As UpdateEquityTradesRequest) As UpdateEquityTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessage", ReplyAction:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/SubmitCancellationMessageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitCancellationMessage(ByVal request As SubmitCancellationMessageRequest) As SubmitCancellationMessageResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/GetBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondTrades(ByVal request As GetBondTradesRequest) As GetBondTradesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateBondTrades", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateBondTradesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateBondTradesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTrades(ByVal request As UpdateBondTradesRequest) As UpdateBondTradesResponse
        
        ''' <summary>
        ''' UpdateOmegoLog and GetOmgeoLogs are spelled differently, and each spelling is part of
        ''' its Action string, so matching the server means keeping each name as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLog", ReplyAction:="http://tempuri.org/IOmgeoService/UpdateOmegoLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/UpdateOmegoLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateOmegoLog(ByVal request As UpdateOmegoLogRequest) As UpdateOmegoLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogs", ReplyAction:="http://tempuri.org/IOmgeoService/GetOmgeoLogsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetOmgeoLogsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmgeoLogs(ByVal request As GetOmgeoLogsRequest) As GetOmgeoLogsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/GetBlockReferences", ReplyAction:="http://tempuri.org/IOmgeoService/GetBlockReferencesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/GetBlockReferencesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBlockReferences(ByVal request As GetBlockReferencesRequest) As GetBlockReferencesResponse
        
        ''' <summary>
        ''' Declared as a Sub, yet not one-way: OperationContractAttribute leaves IsOneWay False and
        ''' a ReplyAction is given, so the caller still blocks until the empty reply or a
        ''' ServiceFault comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessages", ReplyAction:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IOmgeoService/ReadAllInboundMessagesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ReadAllInboundMessages()
        
    End Interface
End Namespace
