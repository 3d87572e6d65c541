' Declares the client-side WCF service contracts for two remote services, one configured as
' "RS_CALSAVOCash.ISDFBondService" and one as "RS_CALSAVOCash.ISDFCashService". A ChannelFactory
' or ClientBase proxy builds its channel from these interfaces and the endpoint configuration.
' Each operation is a synchronous request-reply call that sends one request object and receives
' one response object, serialized with XmlSerializer. A server-side failure returns the
' ServiceFault type declared on every operation. The contracts keep no state and require no call
' order, so operations may be called in any order on an open channel.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOCash
    
    ''' <summary>
    ''' The endpoint is looked up in the client configuration by this ConfigurationName,
    ''' "RS_CALSAVOCash.ISDFBondService", not by the .NET type name. The contract attribute of the
    ''' endpoint element must carry the same text. Moving or renaming the interface leaves the
    ''' configuration working, but editing this string without the configuration breaks proxy
    ''' creation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCash.ISDFBondService")>  _
    Public Interface ISDFBondService
        
        ''' <summary>
        ''' The service routes an incoming message by its Action header, not by the VB method name.
        ''' This Action text must therefore equal the one the service exposes for this operation, or
        ''' the call fails with an action-not-supported fault. Because the operation is
        ''' request-reply, the caller waits for the response message even though it is adding data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/AddBNDSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/AddBNDSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/AddBNDSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDSecurity(ByVal request As AddBNDSecurityRequest) As AddBNDSecurityResponse
        
        ''' <summary>
        ''' The Action keeps the service's spelling "GetBndSecuritys" exactly as written. Correcting
        ''' the spelling here alone would send an Action the service does not recognize, while
        ''' renaming only the VB function leaves the wire contract unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritys", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritys(ByVal request As GetBndSecuritysRequest) As GetBndSecuritysResponse
        
        ''' <summary>
        ''' Declaring ServiceFault here lets WCF turn the service's fault detail into
        ''' FaultException(Of ServiceFault) with a typed Detail. Without this attribute, the same
        ''' fault would reach the caller only as a plain FaultException carrying no detail object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' SupportFaults:=True makes WCF read the fault detail with XmlSerializer as well as the
        ''' message bodies. ServiceFault must therefore meet XmlSerializer rules, such as being
        ''' public and having a parameterless constructor, or reading a fault for this call fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeView", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritysByStockCodeView(ByVal request As GetBndSecuritysByStockCodeViewRequest) As GetBndSecuritysByStockCodeViewResponse
        
        ''' <summary>
        ''' The fault Action is the operation Action followed by "ServiceFault" and then "Fault".
        ''' For GetBndSecurityWithBndType this gives the operation Action plus
        ''' "GetBndSecurityWithBndTypeServiceFaultFault" after the contract segment. The same
        ''' pattern repeats on every operation in both interfaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityWithBndType(ByVal request As GetBndSecurityWithBndTypeRequest) As GetBndSecurityWithBndTypeResponse
        
        ''' <summary>
        ''' The calling thread blocks until the reply or a fault arrives. If neither comes within
        ''' the binding's send timeout, the call raises TimeoutException. No asynchronous Begin/End
        ''' or Task pair is declared, so a UI caller must move the call off its own thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndType(ByVal request As GetBndTypeRequest) As GetBndTypeResponse
        
        ''' <summary>
        ''' Every input travels inside the single GetBndTermRequest object. Adding a second VB
        ''' parameter would change the message shape the contract describes instead of adding a
        ''' field to the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndTerm", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTermResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTermServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTerm(ByVal request As GetBndTermRequest) As GetBndTermResponse
        
        ''' <summary>
        ''' Each operation uses its own request and response types. Passing another operation's
        ''' request type here would change the body element that XmlSerializer writes, so the
        ''' service would not bind the message to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValue", ReplyAction:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedIndexValue(ByVal request As GetSelectedIndexValueRequest) As GetSelectedIndexValueResponse
        
        ''' <summary>
        ''' This operation is not marked IsOneWay, so the update is still request-reply. The caller
        ''' learns of a failed update through FaultException(Of ServiceFault) on this same call
        ''' instead of losing the error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDInflationIndexPdf(ByVal request As UpdateaaBNDInflationIndexPdfRequest) As UpdateaaBNDInflationIndexPdfResponse
        
        ''' <summary>
        ''' The delete completes or faults before the call returns, because WCF waits for the reply
        ''' message. A caller can therefore rely on the outcome directly after the call, with no
        ''' polling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndex", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteInflationIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteInflationIndex(ByVal request As DeleteInflationIndexRequest) As DeleteInflationIndexResponse
        
        ''' <summary>
        ''' ReplyAction names the Action of the response message that the service stamps on its
        ''' reply. It follows the pattern of the request Action with "Response" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndRating", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndRatingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndRatingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndRating(ByVal request As GetBndRatingRequest) As GetBndRatingResponse
        
        ''' <summary>
        ''' The fault Name and Namespace must match the element name and namespace of the detail the
        ''' service writes. If they differ, the client cannot map the detail to ServiceFault and
        ''' raises an untyped FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRankAgency(ByVal request As GetBNDRatingByRankAgencyRequest) As GetBNDRatingByRankAgencyResponse
        
        ''' <summary>
        ''' Typed faults are matched by the qualified name of the detail element, not by the fault
        ''' Action. Both Name "ServiceFault" and the datacontract-style Namespace here therefore
        ''' have to stay identical to the service's declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBndRatingPdf(ByVal request As UpdateaaBndRatingPdfRequest) As UpdateaaBndRatingPdfResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException, which derives from
        ''' CommunicationException. A Try block around this call must catch the typed fault first,
        ''' or a broader Catch clause placed before it will take the exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRank", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBNDRatingByAgencyRank(ByVal request As DeleteBNDRatingByAgencyRankRequest) As DeleteBNDRatingByAgencyRankResponse
        
        ''' <summary>
        ''' All Action strings share the default tempuri namespace followed by the contract name.
        ''' The service contract must use that same namespace, because changing the namespace on
        ''' either side changes every Action at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRank", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRank(ByVal request As GetBNDRatingByRankRequest) As GetBNDRatingByRankResponse
        
        ''' <summary>
        ''' XmlSerializer ignores response elements it has no member for. A field the service adds
        ''' is silently dropped on the client, while a field the service renames or removes comes
        ''' back as the member's default value, such as Nothing or zero.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRate", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCashflowRate(ByVal request As GetBNDCashflowRateRequest) As GetBNDCashflowRateResponse
        
        ''' <summary>
        ''' The request object is serialized when the call starts. Changes made to it afterwards do
        ''' not reach the service, and the response is a separate object built from the reply
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDT", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBNDCashflowRateDT(ByVal request As UpdateBNDCashflowRateDTRequest) As UpdateBNDCashflowRateDTResponse
        
        ''' <summary>
        ''' The operation and Action names combine "StockCode" and "Agency" with the letter N
        ''' between them. The Action must keep that exact casing and wording, because Action
        ''' matching compares the full text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestDateRatingByStockCodeNAgency(ByVal request As GetLatestDateRatingByStockCodeNAgencyRequest) As GetLatestDateRatingByStockCodeNAgencyResponse
        
        ''' <summary>
        ''' As with the other read operations, the call returns only after the full response has
        ''' been deserialized. A large result is held in memory in one piece, within the binding's
        ''' maximum received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStock", ReplyAction:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityRatingByAgencyByStock(ByVal request As GetSecurityRatingByAgencyByStockRequest) As GetSecurityRatingByAgencyByStockResponse
        
        ''' <summary>
        ''' An Update operation on a separate contract with a similar name exists below. The
        ''' contract segment "ISDFBondService" in this Action keeps the two routed to their own
        ''' service endpoints.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDSecurityRatingPDF(ByVal request As UpdateaaBNDSecurityRatingPDFRequest) As UpdateaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' The contract provides no batching or progress signal for this operation, so the caller
        ''' waits for a single response covering the whole request. The binding timeout has to allow
        ''' for the time the service takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertAgencyForAllSecurity(ByVal request As InsertAgencyForAllSecurityRequest) As InsertAgencyForAllSecurityResponse
        
        ''' <summary>
        ''' The Insert and Update operations with matching names are separate calls with separate
        ''' Actions. The caller chooses which to send, because the contract offers no combined
        ''' insert-or-update operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertaaBNDSecurityRatingPDF(ByVal request As InsertaaBNDSecurityRatingPDFRequest) As InsertaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' A delete that the service rejects surfaces as FaultException(Of ServiceFault). A
        ''' transport failure instead raises CommunicationException or TimeoutException and may
        ''' leave the channel faulted, which must then be aborted rather than closed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgency", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSecurityRatingByAgency(ByVal request As DeleteSecurityRatingByAgencyRequest) As DeleteSecurityRatingByAgencyResponse
        
        ''' <summary>
        ''' Even an operation that needs no filter still takes a GetAllAgencyRequest object. Callers
        ''' pass an instance of it instead of calling with no arguments, because the contract
        ''' signature has no overload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetAllAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetAllAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetAllAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllAgency(ByVal request As GetAllAgencyRequest) As GetAllAgencyResponse
    End Interface
    
    ''' <summary>
    ''' The cash contract has its own ConfigurationName, "RS_CALSAVOCash.ISDFCashService", so it needs a
    ''' separate endpoint entry from the bond contract. Both contracts declare the same ServiceFault
    ''' type under the same fault namespace. One handler for FaultException(Of ServiceFault)
    ''' therefore covers calls to either service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCash.ISDFCashService")>  _
    Public Interface ISDFCashService
        
        ''' <summary>
        ''' The Update and Insert operations for the same record kind sit beside each other with
        ''' distinct Actions. Sending the wrong one reaches a different service method, with no
        ''' client-side check to catch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshCounterParty(ByVal request As UpdateCshCounterPartyRequest) As UpdateCshCounterPartyResponse
        
        ''' <summary>
        ''' This operation returns InsertCshCounterPartyResponse, so an insert is still
        ''' request-reply. The caller waits for the reply and sees a ServiceFault raised by the
        ''' service on the same call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/InsertCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCshCounterParty(ByVal request As InsertCshCounterPartyRequest) As InsertCshCounterPartyResponse
        
        ''' <summary>
        ''' This single-item read is a separate operation from GetCshCounterPartyAll below. It has
        ''' its own request type, so the two cannot be merged by passing an empty filter on the
        ''' client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterParty(ByVal request As GetCshCounterPartyRequest) As GetCshCounterPartyResponse
        
        ''' <summary>
        ''' The whole result arrives in one reply message. If the result grows past the binding's
        ''' maximum received message size, the call fails with a communication error rather than
        ''' returning a partial list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAll", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterPartyAll(ByVal request As GetCshCounterPartyAllRequest) As GetCshCounterPartyAllResponse
        
        ''' <summary>
        ''' Like every operation on ISDFCashService, this call goes through the endpoint configured
        ''' as "RS_CALSAVOCash.ISDFCashService". A bond endpoint cannot serve it, even when both
        ''' point at the same host.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUp", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPLookUp(ByVal request As GetCshCPLookUpRequest) As GetCshCPLookUpResponse
        
        ''' <summary>
        ''' GetCshCPList and GetCshCPLookUp are distinct operations with distinct request and
        ''' response types. The service routes each one by its own Action, so the method names
        ''' cannot be used interchangeably.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPList", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPList(ByVal request As GetCshCPListRequest) As GetCshCPListResponse
        
        ''' <summary>
        ''' XmlSerializer is used for both directions of this call. The request and response types
        ''' must expose public read/write members for every field that has to cross the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStock", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityDataByStock(ByVal request As GetCshSecurityDataByStockRequest) As GetCshSecurityDataByStockResponse
        
        ''' <summary>
        ''' The Action spells the operation name as "UpdateCSHSecurity", with an upper-case "CSH".
        ''' This differs in case from the other Csh operations and must stay exactly as the service
        ''' declares it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurity", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCSHSecurity(ByVal request As UpdateCSHSecurityRequest) As UpdateCSHSecurityResponse
        
        ''' <summary>
        ''' The Action keeps the service's spelling "GetCshSecuritys", which mirrors the bond
        ''' contract's GetBndSecuritys. The two are routed apart only by the contract segment of
        ''' their Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecuritys", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecuritys(ByVal request As GetCshSecuritysRequest) As GetCshSecuritysResponse
        
        ''' <summary>
        ''' This operation mirrors GetBndSecurityByStockCode on the bond contract but has its own
        ''' request and response types. Results from one cannot be passed where the other's types
        ''' are expected, and Option Strict will not allow an implicit conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As GetCshSecurityByStockCodeRequest) As GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' GetCashType, getCshTypeByPrefix and getAllCshType are three separate operations. Each
        ''' has its own Action and message types, so a caller must pick the one whose request shape
        ''' matches its filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashType(ByVal request As GetCashTypeRequest) As GetCashTypeResponse
        
        ''' <summary>
        ''' The operation name starts with a lower-case "g", and the Action keeps that casing.
        ''' Action matching is case-sensitive, so writing "GetCshTypeByPrefix" here would no longer
        ''' reach the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefix", ReplyAction:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getCshTypeByPrefix(ByVal request As getCshTypeByPrefixRequest) As getCshTypeByPrefixResponse
        
        ''' <summary>
        ''' Although it takes no filter in its name, the call still requires a getAllCshTypeRequest
        ''' instance as its single argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getAllCshType", ReplyAction:="http://tempuri.org/ISDFCashService/getAllCshTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getAllCshTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAllCshType(ByVal request As getAllCshTypeRequest) As getAllCshTypeResponse
        
        ''' <summary>
        ''' Each call on this contract opens no session of its own through the contract. Any
        ''' per-caller context must travel in the request object, because the contract does not mark
        ''' operations as session-initiating.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPType(ByVal request As GetCshCPTypeRequest) As GetCshCPTypeResponse
        
        ''' <summary>
        ''' This read and UpdateFoCshCPGroupPdfByCPGroup below share the same naming stem but are
        ''' independent calls. The contract imposes no read-before-update order, so any such
        ''' sequence is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshCPGroupPdfByCPGroup(ByVal request As GetFoCshCPGroupPdfByCPGroupRequest) As GetFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' The update returns a response and any failure arrives as FaultException(Of
        ''' ServiceFault). A caller therefore sees a rejected update before moving on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshCPGroupPdfByCPGroup(ByVal request As UpdateFoCshCPGroupPdfByCPGroupRequest) As UpdateFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' This is the by-ID form of GetCashValidCounterGroup below, with its own request type
        ''' carrying the identifier. The two are routed by different Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByID", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroupByID(ByVal request As GetCashValidCounterGroupByIDRequest) As GetCashValidCounterGroupByIDResponse
        
        ''' <summary>
        ''' The same ServiceFault type and fault namespace are declared here as on the bond
        ''' contract. A single handler for FaultException(Of ServiceFault) can therefore serve this
        ''' call too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroup(ByVal request As GetCashValidCounterGroupRequest) As GetCashValidCounterGroupResponse
        
        ''' <summary>
        ''' Updates on this contract follow the same request-reply pattern as the reads. The caller
        ''' blocks until the service confirms or faults, within the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashValidCounterGroup(ByVal request As UpdateCashValidCounterGroupRequest) As UpdateCashValidCounterGroupResponse
    End Interface
    
End Namespace
