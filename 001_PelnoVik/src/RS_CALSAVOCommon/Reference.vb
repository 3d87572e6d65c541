' Declares two client-side WCF service contracts, one for bond reference operations and one for
' cash operations. Each operation takes a single request object and returns a single response
' object. A channel built over either interface sends each call as a SOAP request carrying the
' operation's Action header. It then waits for a reply tagged with the ReplyAction, and turns a
' ServiceFault detail into a typed fault exception. Every operation uses the XmlSerializer for its
' messages and its declared fault. Nothing here keeps state between calls or requires any
' particular order of calls.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Runtime.Serialization
Namespace RS_CALSAVOCommon
    
    ''' <summary>
    ''' Contract for the bond reference-data operations. An endpoint's contract attribute in the
    ''' config file must name the ConfigurationName "RS_CALSAVOCommon.ISDFBondService", not the full
    ''' .NET name under PelnoVik. Changing either side alone leaves the client unable to find its
    ''' endpoint. The GeneratedCode attribute marks this as tool-written, so hand edits are
    ''' overwritten when the service reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCommon.ISDFBondService")>  _
    Public Interface ISDFBondService
        
        ''' <summary>
        ''' Every operation below follows this pattern. Action is the exact string the service
        ''' dispatches on. ReplyAction is that string with Response appended, and the fault action
        ''' appends ServiceFaultFault instead. If any of these is edited on one side only, the
        ''' service rejects the request as an unsupported action, or the client cannot match the
        ''' reply or the fault. The fault detail must arrive as an element named ServiceFault in the
        ''' namespace given here; otherwise the client sees a plain untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/AddBNDSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/AddBNDSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/AddBNDSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDSecurity(ByVal request As AddBNDSecurityRequest) As AddBNDSecurityResponse
        
        ''' <summary>
        ''' The action keeps the spelling GetBndSecuritys, with lowercase nd. Action matching is an
        ''' exact, case-sensitive string comparison, so bringing the casing into line with
        ''' AddBNDSecurity would stop the service from dispatching this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritys", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritys(ByVal request As GetBndSecuritysRequest) As GetBndSecuritysResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is applied per operation, not on the interface. An operation added
        ''' to this contract without its own XmlSerializerFormat attribute would fall back to the
        ''' DataContractSerializer, and its messages and faults would be shaped differently from
        ''' these.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes the XmlSerializer, not the DataContractSerializer, read the
        ''' ServiceFault detail. The ServiceFault type must therefore expose members the
        ''' XmlSerializer can map to the elements the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeView", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritysByStockCodeView(ByVal request As GetBndSecuritysByStockCodeViewRequest) As GetBndSecuritysByStockCodeViewResponse
        
        ''' <summary>
        ''' No IsOneWay is set, so this is a request-reply operation. The caller blocks until the
        ''' response arrives, a fault is returned, or the binding's send timeout expires, which
        ''' raises a TimeoutException rather than a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityWithBndType(ByVal request As GetBndSecurityWithBndTypeRequest) As GetBndSecurityWithBndTypeResponse
        
        ''' <summary>
        ''' WCF requires distinct operation names within one contract. An overload of any method in
        ''' this interface would need its own Name in OperationContractAttribute, or building a
        ''' channel over the contract fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndType(ByVal request As GetBndTypeRequest) As GetBndTypeResponse
        
        ''' <summary>
        ''' Any result comes back inside GetBndTermResponse, not as a bare return value. Adding data
        ''' to the exchange therefore means changing the request or response type as well as the
        ''' service side, not only this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndTerm", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTermResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTermServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTerm(ByVal request As GetBndTermRequest) As GetBndTermResponse
        
        ''' <summary>
        ''' The action names this operation GetSelectedIndexValue inside the bond contract's action
        ''' prefix. A cash-contract operation with the same method name would still send a different
        ''' action, so the two would never collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValue", ReplyAction:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedIndexValue(ByVal request As GetSelectedIndexValueRequest) As GetSelectedIndexValueResponse
        
        ''' <summary>
        ''' The action must keep the name UpdateaaBNDInflationIndexPdf exactly as it stands,
        ''' including the aa segment and the Pdf casing, because the service matches the whole
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDInflationIndexPdf(ByVal request As UpdateaaBNDInflationIndexPdfRequest) As UpdateaaBNDInflationIndexPdfResponse
        
        ''' <summary>
        ''' Even this delete waits for a reply message. Completion is signalled only by the response
        ''' arriving; a failure reported as ServiceFault surfaces as FaultException(Of ServiceFault)
        ''' and no response object is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndex", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteInflationIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteInflationIndex(ByVal request As DeleteInflationIndexRequest) As DeleteInflationIndexResponse
        
        ''' <summary>
        ''' Faults the service raises of any type other than ServiceFault are not declared for this
        ''' operation. They arrive as an untyped FaultException, while transport failures arrive as
        ''' a CommunicationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndRating", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndRatingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndRatingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndRating(ByVal request As GetBndRatingRequest) As GetBndRatingResponse
        
        ''' <summary>
        ''' The words in this action run Rank then Agency, which is the reverse of
        ''' DeleteBNDRatingByAgencyRank. Each string must be used as it stands; aligning their word
        ''' order would break one of the two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRankAgency(ByVal request As GetBNDRatingByRankAgencyRequest) As GetBNDRatingByRankAgencyResponse
        
        ''' <summary>
        ''' This action spells Bnd and Pdf in mixed case, unlike UpdateaaBNDSecurityRatingPDF. Each
        ''' operation's casing is independent and must match the service exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBndRatingPdf(ByVal request As UpdateaaBndRatingPdfRequest) As UpdateaaBndRatingPdfResponse
        
        ''' <summary>
        ''' The reply action is the request action plus Response. A client checks the incoming reply
        ''' against this value, so a service that answered with a differently named action would
        ''' make this call fail even after the delete had run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRank", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBNDRatingByAgencyRank(ByVal request As DeleteBNDRatingByAgencyRankRequest) As DeleteBNDRatingByAgencyRankResponse
        
        ''' <summary>
        ''' This operation shares its ServiceFault type and namespace with every other operation in
        ''' both contracts. Changing the fault's Name or Namespace here alone would leave this one
        ''' operation unable to read typed faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRank", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRank(ByVal request As GetBNDRatingByRankRequest) As GetBNDRatingByRankResponse
        
        ''' <summary>
        ''' This is a synchronous signature. The calling thread is held for the full round trip, so
        ''' a caller on a UI thread stalls until the reply or the timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRate", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCashflowRate(ByVal request As GetBNDCashflowRateRequest) As GetBNDCashflowRateResponse
        
        ''' <summary>
        ''' The DT suffix is part of the dispatched name. Renaming it in the action, or in the
        ''' request and response type names, without the service changing too would break the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDT", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBNDCashflowRateDT(ByVal request As UpdateBNDCashflowRateDTRequest) As UpdateBNDCashflowRateDTResponse
        
        ''' <summary>
        ''' The action carries the name GetLatestDateRatingByStockCodeNAgency, with its single N
        ''' joining the two criteria. It must be kept verbatim in Action, ReplyAction and the fault
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestDateRatingByStockCodeNAgency(ByVal request As GetLatestDateRatingByStockCodeNAgencyRequest) As GetLatestDateRatingByStockCodeNAgencyResponse
        
        ''' <summary>
        ''' The request object is sent as the whole SOAP body, serialized by the XmlSerializer. Its
        ''' element names and order, not its VB property names alone, decide whether the service can
        ''' read it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStock", ReplyAction:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityRatingByAgencyByStock(ByVal request As GetSecurityRatingByAgencyByStockRequest) As GetSecurityRatingByAgencyByStockResponse
        
        ''' <summary>
        ''' This action uses uppercase PDF, while InsertaaBNDSecurityRatingPDF below uses the same
        ''' casing. The two differ only in the verb, so a copy-paste edit must change the verb in
        ''' all three action strings together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDSecurityRatingPDF(ByVal request As UpdateaaBNDSecurityRatingPDFRequest) As UpdateaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' The fault action appends ServiceFaultFault to the request action. That doubled word is
        ''' what the service stamps on the fault message, so it must not be shortened.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertAgencyForAllSecurity(ByVal request As InsertAgencyForAllSecurityRequest) As InsertAgencyForAllSecurityResponse
        
        ''' <summary>
        ''' This operation pairs with the update operation above on the same name stem. Each still
        ''' has its own action strings and its own request and response types, so the two cannot be
        ''' swapped by passing one request type to the other method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertaaBNDSecurityRatingPDF(ByVal request As InsertaaBNDSecurityRatingPDFRequest) As InsertaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' Being request-reply, this delete returns only when the service replies. A retry after a
        ''' timeout may run the delete a second time, because the first request may already have
        ''' been processed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgency", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSecurityRatingByAgency(ByVal request As DeleteSecurityRatingByAgencyRequest) As DeleteSecurityRatingByAgencyResponse
        
        ''' <summary>
        ''' This is the last bond operation. A new operation appended here needs all three
        ''' attributes, with action strings built on the same bond-contract prefix, to behave like
        ''' its neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetAllAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetAllAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetAllAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllAgency(ByVal request As GetAllAgencyRequest) As GetAllAgencyResponse
        
    End Interface
    
    ''' <summary>
    ''' The cash contract is separate, with its own ConfigurationName. It therefore needs its own
    ''' endpoint entry whose contract is "RS_CALSAVOCommon.ISDFCashService". It shares the ServiceFault
    ''' type with the bond contract, so one typed catch handles faults from either interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCommon.ISDFCashService")>  _
    Public Interface ISDFCashService
        
        ''' <summary>
        ''' The cash contract repeats the bond pattern exactly, but its action strings are prefixed
        ''' with ISDFCashService. A request sent on a bond endpoint with one of these actions would
        ''' be rejected as unsupported.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshCounterParty(ByVal request As UpdateCshCounterPartyRequest) As UpdateCshCounterPartyResponse
        
        ''' <summary>
        ''' This insert is a request-reply call, like every other operation here. Success is known
        ''' only from a response arriving without a fault, since the signature gives no other
        ''' channel for errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/InsertCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCshCounterParty(ByVal request As InsertCshCounterPartyRequest) As InsertCshCounterPartyResponse
        
        ''' <summary>
        ''' The request and response types for each cash operation are distinct from the bond ones.
        ''' Each therefore needs its own serialization mapping, even where the shapes look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterParty(ByVal request As GetCshCounterPartyRequest) As GetCshCounterPartyResponse
        
        ''' <summary>
        ''' The All suffix distinguishes this action from GetCshCounterParty above. The two must
        ''' stay separate strings, or the service could not tell which operation is being called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAll", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterPartyAll(ByVal request As GetCshCounterPartyAllRequest) As GetCshCounterPartyAllResponse
        
        ''' <summary>
        ''' The action spells LookUp with a capital U. Like every action here, it is compared
        ''' case-sensitively, so the casing cannot be normalised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUp", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPLookUp(ByVal request As GetCshCPLookUpRequest) As GetCshCPLookUpResponse
        
        ''' <summary>
        ''' The Csh and CP abbreviations are part of the wire name and must not be expanded in the
        ''' action strings, whatever the VB method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPList", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPList(ByVal request As GetCshCPListRequest) As GetCshCPListResponse
        
        ''' <summary>
        ''' This operation uses the same XmlSerializer fault handling as the rest. A ServiceFault
        ''' raised by the service reaches the caller as FaultException(Of ServiceFault), with the
        ''' detail already deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStock", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityDataByStock(ByVal request As GetCshSecurityDataByStockRequest) As GetCshSecurityDataByStockResponse
        
        ''' <summary>
        ''' The action uses uppercase CSH, whereas most neighbouring cash operations use Csh. The
        ''' casing is part of the dispatched name and must be kept as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurity", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCSHSecurity(ByVal request As UpdateCSHSecurityRequest) As UpdateCSHSecurityResponse
        
        ''' <summary>
        ''' The action keeps the spelling GetCshSecuritys, mirroring GetBndSecuritys in the bond
        ''' contract. The two differ only in their contract prefix and the Csh segment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecuritys", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecuritys(ByVal request As GetCshSecuritysRequest) As GetCshSecuritysResponse
        
        ''' <summary>
        ''' This operation has a bond counterpart named GetBndSecurityByStockCode. Their different
        ''' contract prefixes and request types keep the two calls apart on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As GetCshSecurityByStockCodeRequest) As GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' GetCashType starts with an uppercase G, while getCshTypeByPrefix and getAllCshType below
        ''' start lowercase. The service matches each exact string, so the three cannot be renamed
        ''' to a common style.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashType(ByVal request As GetCashTypeRequest) As GetCashTypeResponse
        
        ''' <summary>
        ''' The lowercase g in getCshTypeByPrefix also appears in the request and response type
        ''' names. Renaming the types without the action, or the reverse, leaves them inconsistent
        ''' with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefix", ReplyAction:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getCshTypeByPrefix(ByVal request As getCshTypeByPrefixRequest) As getCshTypeByPrefixResponse
        
        ''' <summary>
        ''' Like getCshTypeByPrefix, this action starts with lowercase get. Its reply and fault
        ''' actions are built from that same lowercase form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getAllCshType", ReplyAction:="http://tempuri.org/ISDFCashService/getAllCshTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getAllCshTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAllCshType(ByVal request As getAllCshTypeRequest) As getAllCshTypeResponse
        
        ''' <summary>
        ''' The action names GetCshCPType. Any result is carried inside GetCshCPTypeResponse and
        ''' must be read from it after the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPType(ByVal request As GetCshCPTypeRequest) As GetCshCPTypeResponse
        
        ''' <summary>
        ''' The Fo prefix and the trailing ByCPGroup are part of the wire name. The matching update
        ''' operation below repeats them, so the two must be edited together if the service renames
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshCPGroupPdfByCPGroup(ByVal request As GetFoCshCPGroupPdfByCPGroupRequest) As GetFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' This update pairs with the get operation above on the same name stem. Each still carries
        ''' its own action strings and its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshCPGroupPdfByCPGroup(ByVal request As UpdateFoCshCPGroupPdfByCPGroupRequest) As UpdateFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' The ByID suffix distinguishes this action from GetCashValidCounterGroup below. Both must
        ''' keep their exact strings for the service to route each call correctly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByID", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroupByID(ByVal request As GetCashValidCounterGroupByIDRequest) As GetCashValidCounterGroupByIDResponse
        
        ''' <summary>
        ''' This operation returns through a response wrapper, as all the others do. A fault instead
        ''' raises an exception, so no response object is produced when the service reports a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroup(ByVal request As GetCashValidCounterGroupRequest) As GetCashValidCounterGroupResponse
        
        ''' <summary>
        ''' This is the last cash operation. It blocks until the reply arrives, like the rest, and a
        ''' new operation appended after it needs all three attributes and the ISDFCashService
        ''' action prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashValidCounterGroup(ByVal request As UpdateCashValidCounterGroupRequest) As UpdateCashValidCounterGroupResponse
        
    End Interface
    
End Namespace
