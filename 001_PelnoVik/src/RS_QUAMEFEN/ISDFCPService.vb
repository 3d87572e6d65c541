Option Strict On
Option Explicit On

Imports System
Imports System.IdentityModel.Selectors
Imports System.Runtime.Serialization

Namespace RS_QUAMEFEN
    
    ''' <summary>
    ''' Declares the client-side WCF contract this program uses to call a remote service. Its
    ''' members are synchronous request-reply operations, and all but one send a request object and
    ''' block until the matching response object or a fault comes back. The service picks the
    ''' operation from the Action text on each member, so those strings, not the method names, bind
    ''' the two sides together. Every member declares ServiceFault as its fault and uses
    ''' XmlSerializer formatting, so messages and errors take the same shape throughout. The
    ''' operations share no state through this contract, and only the caller keeps any order between
    ''' reads and writes. An endpoint in configuration binds to this interface through the
    ''' ConfigurationName string, which its contract setting must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_QUAMEFEN.ISDFCPService")>  _
    Public Interface ISDFCPService
        
        ''' <summary>
        ''' Every operation in this interface follows the same pattern. The service compares the
        ''' incoming Action text literally against its own contract, and any difference, even in
        ''' letter case, makes it reject the message with a contract-filter mismatch instead of
        ''' running the operation. ReplyAction is the Action with "Response" appended. The fault
        ''' Action is the operation name, then the fault Name, then "Fault": "GetAgentAccountHist" +
        ''' "ServiceFault" + "Fault" gives GetAgentAccountHistServiceFaultFault. Name and Namespace
        ''' must equal the detail element the service writes. If they differ, the caller gets a
        ''' plain FaultException and the ServiceFault detail is not read. A declared fault arrives
        ''' as FaultException(Of ServiceFault) and leaves the proxy usable. Timeouts and transport
        ''' errors arrive as TimeoutException or CommunicationException and can leave the channel
        ''' Faulted, and then it has to be aborted and recreated before the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAccountHist", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAccountHistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAccountHistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountHist(ByVal request As GetAgentAccountHistRequest) As GetAgentAccountHistResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means the request and response types are written with XmlSerializer.
        ''' Their public fields and read-write properties, and any Xml attributes on them, fix the
        ''' element names on the wire, so renaming a member changes the XML the service receives
        ''' unless an Xml attribute pins the name. SupportFaults:=true extends this to the
        ''' ServiceFault detail. Without it the detail would be read with DataContractSerializer and
        ''' the typed fault could fail to come through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentOverrideHist", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentOverrideHistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentOverrideHistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentOverrideHist(ByVal request As GetAgentOverrideHistRequest) As GetAgentOverrideHistResponse
        
        ''' <summary>
        ''' The service matches the Action text here literally. Keep the method name and all three
        ''' strings spelled exactly as they stand. The client gives no warning when a string stops
        ''' matching, and the mismatch only shows at call time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentTrailereHst", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentTrailereHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentTrailereHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTrailereHst(ByVal request As GetAgentTrailereHstRequest) As GetAgentTrailereHstResponse
        
        ''' <summary>
        ''' Each result comes back in a single response message. A reply larger than the client
        ''' binding's maxReceivedMessageSize (65536 bytes by default on the standard bindings) is
        ''' refused on receipt and surfaces as a CommunicationException, not as a ServiceFault. Wide
        ''' date ranges on this and the history reads are the usual way to reach that limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentTransaction", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTransaction(ByVal request As GetAgentTransactionRequest) As GetAgentTransactionResponse
        
        ''' <summary>
        ''' The service picks this operation by its Action text, not by the method name, because
        ''' every Action here is set explicitly. Renaming GetAgentWrapFee on this side leaves the
        ''' Action as it is. The request and response types stay tied to this member, and the
        ''' compiler rejects a request object built for any other operation, since no two members
        ''' share a request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentWrapFee", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentWrapFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentWrapFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentWrapFee(ByVal request As GetAgentWrapFeeRequest) As GetAgentWrapFeeResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException, which derives from
        ''' CommunicationException. A caller of this or any other member must therefore catch the
        ''' typed fault first and CommunicationException after it. In the reverse order the general
        ''' handler takes every fault, and the ServiceFault in the Detail property is never
        ''' examined.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentManagementFee", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentManagementFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentManagementFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentManagementFee(ByVal request As GetAgentManagementFeeRequest) As GetAgentManagementFeeResponse
        
        ''' <summary>
        ''' TimeoutException does not derive from CommunicationException, so a handler written only
        ''' for CommunicationException lets a timeout of GetLodgement escape. Either kind can leave
        ''' the channel Faulted. Calling Close on a faulted channel throws
        ''' CommunicationObjectFaultedException, so Abort is the call that releases such a proxy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetLodgement", ReplyAction:="http://tempuri.org/ISDFCPService/GetLodgementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetLodgementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLodgement(ByVal request As GetLodgementRequest) As GetLodgementResponse
        
        ''' <summary>
        ''' GetAgentTransactionDetails and its Trailer variant below return different response
        ''' types, so code that reads this result cannot be pointed at the other operation by
        ''' changing the call alone. Switching between them changes the method, the request type
        ''' built beforehand and every use of the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetails", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTransactionDetails(ByVal request As GetAgentTransactionDetailsRequest) As GetAgentTransactionDetailsResponse
        
        ''' <summary>
        ''' This operation and GetAgentTransactionDetails above are separate operations, each with
        ''' its own Action. The caller picks one by choosing which method to call; no field in a
        ''' shared request makes that choice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetailsTrailer", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetailsTrailerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentTransactionDetailsTrailerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTransactionDetailsTrailer(ByVal request As GetAgentTransactionDetailsTrailerRequest) As GetAgentTransactionDetailsTrailerResponse
        
        ''' <summary>
        ''' The call is synchronous: the calling thread is held until the reply, a fault or the end
        ''' of the binding's SendTimeout. Made from a user-interface thread, a slow
        ''' GetAgentCommission freezes the interface for that whole wait, before any exception
        ''' reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentCommission", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentCommissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentCommissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentCommission(ByVal request As GetAgentCommissionRequest) As GetAgentCommissionResponse
        
        ''' <summary>
        ''' The result is a copy of the data at the moment the service answered.
        ''' UpdateAgentComCategory below carries only what the caller puts into its own request. A
        ''' category that someone else changes between this read and that write is therefore
        ''' overwritten, unless the caller or the service checks for the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentComCategoryDetails", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentComCategoryDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentComCategoryDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentComCategoryDetails(ByVal request As GetAgentComCategoryDetailsRequest) As GetAgentComCategoryDetailsResponse
        
        ''' <summary>
        ''' Writes like this one are request-reply, and nothing in the contract marks them as safe
        ''' to repeat. If the client times out, it cannot tell whether the service applied the
        ''' change, so resending blindly may apply it twice. Read the record back before retrying.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentComCategory", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentComCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentComCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentComCategory(ByVal request As UpdateAgentComCategoryRequest) As UpdateAgentComCategoryResponse
        
        ''' <summary>
        ''' XmlSerializerFormat uses document style and literal use by default, and this attribute
        ''' overrides neither. The body of GetChargeCodeDetails is therefore plain XML shaped by
        ''' GetChargeCodeDetailsRequest, with no SOAP-encoding type annotations. Changing Style or
        ''' Use here would change the body the service has to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetChargeCodeDetails", ReplyAction:="http://tempuri.org/ISDFCPService/GetChargeCodeDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetChargeCodeDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeCodeDetails(ByVal request As GetChargeCodeDetailsRequest) As GetChargeCodeDetailsResponse
        
        ''' <summary>
        ''' Calsavo is part of the operation name and of all three Action strings. Several other
        ''' updates carry the same suffix, such as UpdateAgentAttributeCalsavo and
        ''' UpdateProcessSequenceCalsavo, but each has its own Action and request type. The shared
        ''' suffix groups nothing on the wire and cannot route one call to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentChargeCodeCalsavo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentChargeCodeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentChargeCodeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentChargeCodeCalsavo(ByVal request As UpdateAgentChargeCodeCalsavoRequest) As UpdateAgentChargeCodeCalsavoResponse
        
        ''' <summary>
        ''' GetCommChartByAgentComCatNProduct and GetCommChartByPrimaryKey below both read
        ''' commission charts, through different Actions and request types. The service decides
        ''' which rows each returns for a given key, because the contract only fixes the message
        ''' shapes. Swapping one call for the other can therefore change the result without raising
        ''' any error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCommChartByAgentComCatNProduct", ReplyAction:="http://tempuri.org/ISDFCPService/GetCommChartByAgentComCatNProductResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCommChartByAgentComCatNProductServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartByAgentComCatNProduct(ByVal request As GetCommChartByAgentComCatNProductRequest) As GetCommChartByAgentComCatNProductResponse
        
        ''' <summary>
        ''' A read of the chart followed by this update is two independent requests. No session,
        ''' lock or transaction spans them, so another caller may change the same chart in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentCommChart", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentCommChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentCommChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCommChart(ByVal request As UpdateAgentCommChartRequest) As UpdateAgentCommChartResponse
        
        ''' <summary>
        ''' The contract does not say what happens when no chart matches the key: the service may
        ''' answer with an empty response or with a ServiceFault. Code reading the response should
        ''' handle both cases, and should not take the absence of a fault as proof that a chart was
        ''' found.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCommChartByPrimaryKey", ReplyAction:="http://tempuri.org/ISDFCPService/GetCommChartByPrimaryKeyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCommChartByPrimaryKeyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartByPrimaryKey(ByVal request As GetCommChartByPrimaryKeyRequest) As GetCommChartByPrimaryKeyResponse
        
        ''' <summary>
        ''' The charge is worked out by the service and returned in the response. Nothing on this
        ''' side recomputes or checks it, so any change to the calculation has to be made in the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/CalcCapitalInjSalesCharge", ReplyAction:="http://tempuri.org/ISDFCPService/CalcCapitalInjSalesChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/CalcCapitalInjSalesChargeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CalcCapitalInjSalesCharge(ByVal request As CalcCapitalInjSalesChargeRequest) As CalcCapitalInjSalesChargeResponse
        
        ''' <summary>
        ''' The client does not apply the descending order in the name; rows are read in whatever
        ''' order the response carries them. Code that relies on the newest closing date coming
        ''' first is relying on the service, and sorting again on this side is the only way to
        ''' guarantee that order here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgencyClosingDateHstSortDesc", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgencyClosingDateHstSortDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgencyClosingDateHstSortDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgencyClosingDateHstSortDesc(ByVal request As GetAgencyClosingDateHstSortDescRequest) As GetAgencyClosingDateHstSortDescResponse
        
        ''' <summary>
        ''' GetAgentFundDataByDateNFund and GetAgentFundDataByDateGreaterNFund below differ by one
        ''' word in the name, and each has its own Action and request types. The service fixes how
        ''' the date is compared for each. Calling the wrong one returns a different set of rows and
        ''' raises no error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateNFund", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateNFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateNFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentFundDataByDateNFund(ByVal request As GetAgentFundDataByDateNFundRequest) As GetAgentFundDataByDateNFundResponse
        
        ''' <summary>
        ''' The rows returned depend on a date comparison made by the service. If the request
        ''' carries a Date built with DateTimeKind.Local, XmlSerializer writes the machine's offset
        ''' into it. The same wall-clock date may then fall on a different side of the boundary for
        ''' a server in another time zone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateGreaterNFund", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateGreaterNFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentFundDataByDateGreaterNFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentFundDataByDateGreaterNFund(ByVal request As GetAgentFundDataByDateGreaterNFundRequest) As GetAgentFundDataByDateGreaterNFundResponse
        
        ''' <summary>
        ''' Each Update...Hst call stands alone. If several history rows are written in a loop of
        ''' separate calls, a fault part way through leaves the earlier rows written, and nothing in
        ''' this contract rolls them back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentFundHst", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentFundHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentFundHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentFundHst(ByVal request As UpdateAgentFundHstRequest) As UpdateAgentFundHstResponse
        
        ''' <summary>
        ''' A ServiceFault from ChangeAgentProcess leaves the proxy open, so the same proxy can go
        ''' straight on to a read that shows the agent's current state. After a TimeoutException or
        ''' CommunicationException that read needs a new proxy, because the old channel may be
        ''' Faulted and will refuse further calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/ChangeAgentProcess", ReplyAction:="http://tempuri.org/ISDFCPService/ChangeAgentProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/ChangeAgentProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ChangeAgentProcess(ByVal request As ChangeAgentProcessRequest) As ChangeAgentProcessResponse
        
        ''' <summary>
        ''' This call and ChangeAgentProcess above are separate writes with separate Actions. When
        ''' both are called, a failure of the second does not undo the first, because no transaction
        ''' flows across the calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/ChangeAgentProcessByFund", ReplyAction:="http://tempuri.org/ISDFCPService/ChangeAgentProcessByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/ChangeAgentProcessByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ChangeAgentProcessByFund(ByVal request As ChangeAgentProcessByFundRequest) As ChangeAgentProcessByFundResponse
        
        ''' <summary>
        ''' Changing a payment file is a write with the same repeat risk as the other updates. After
        ''' a timeout, read the file back with one of the GetFPaymentFile... calls below before
        ''' sending again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdatePaymentFile", ReplyAction:="http://tempuri.org/ISDFCPService/UpdatePaymentFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdatePaymentFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePaymentFile(ByVal request As UpdatePaymentFileRequest) As UpdatePaymentFileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetFPaymentFileByBatchID", ReplyAction:="http://tempuri.org/ISDFCPService/GetFPaymentFileByBatchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetFPaymentFileByBatchIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFPaymentFileByBatchID(ByVal request As GetFPaymentFileByBatchIDRequest) As GetFPaymentFileByBatchIDResponse
        
        ''' <summary>
        ''' If UploadAgentPaymentFileBatch times out, its response never arrives, so nothing the
        ''' caller expected back from it is available. A read by upload date does not depend on that
        ''' response and can show whether the batch reached the service before the caller uploads it
        ''' again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetFPaymentFileByUploadDate", ReplyAction:="http://tempuri.org/ISDFCPService/GetFPaymentFileByUploadDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetFPaymentFileByUploadDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFPaymentFileByUploadDate(ByVal request As GetFPaymentFileByUploadDateRequest) As GetFPaymentFileByUploadDateResponse
        
        ''' <summary>
        ''' The whole batch travels as one request message. A batch over the receiving side's
        ''' message-size quota is rejected by the transport before any operation runs, and it
        ''' surfaces as a CommunicationException, not a ServiceFault. The client's SendTimeout, one
        ''' minute by default, covers sending the batch and waiting for the reply, so a large batch
        ''' can time out while the service is still working on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UploadAgentPaymentFileBatch", ReplyAction:="http://tempuri.org/ISDFCPService/UploadAgentPaymentFileBatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UploadAgentPaymentFileBatchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadAgentPaymentFileBatch(ByVal request As UploadAgentPaymentFileBatchRequest) As UploadAgentPaymentFileBatchResponse
        
        ''' <summary>
        ''' GetPaymentFileView has its own Action, separate from the two GetFPaymentFile reads
        ''' above, and its own response type. The F in those names is absent here. Each spelling
        ''' must match the service's contract exactly, so the three names cannot be brought into
        ''' line on this side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetPaymentFileView", ReplyAction:="http://tempuri.org/ISDFCPService/GetPaymentFileViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetPaymentFileViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentFileView(ByVal request As GetPaymentFileViewRequest) As GetPaymentFileViewResponse
        
        ''' <summary>
        ''' Settlement changes payment state. A client timeout does not cancel work the service has
        ''' already started, so a second SettlePayment after a timeout can act on a payment that is
        ''' already settled. Confirm the state first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/SettlePayment", ReplyAction:="http://tempuri.org/ISDFCPService/SettlePaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/SettlePaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SettlePayment(ByVal request As SettlePaymentRequest) As SettlePaymentResponse
        
        ''' <summary>
        ''' This update and SettlePayment above are separate calls with no transaction between them.
        ''' A failure in one leaves the other's effect in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateSettlementPayment", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateSettlementPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateSettlementPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementPayment(ByVal request As UpdateSettlementPaymentRequest) As UpdateSettlementPaymentResponse
        
        ''' <summary>
        ''' Whatever the compliance check decides travels back in
        ''' CheckComplianceAgentProductResponse. A ServiceFault, TimeoutException or
        ''' CommunicationException means the check did not finish as far as the caller can tell.
        ''' Treating any of them as a failed check mixes a transport or service error with a
        ''' business answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/CheckComplianceAgentProduct", ReplyAction:="http://tempuri.org/ISDFCPService/CheckComplianceAgentProductResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/CheckComplianceAgentProductServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckComplianceAgentProduct(ByVal request As CheckComplianceAgentProductRequest) As CheckComplianceAgentProductResponse
        
        ''' <summary>
        ''' This read and UpdateAgentProduct below can go through the same proxy or through two
        ''' different ones. The contract does not require a session, so the service receives the
        ''' same two independent messages either way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentProductByAgent", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentProductByAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentProductByAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentProductByAgent(ByVal request As GetAgentProductByAgentRequest) As GetAgentProductByAgentResponse
        
        ''' <summary>
        ''' This view read has its own Action, separate from GetAgentAssetClassDate and its Small
        ''' and Big variants further down. Its response type belongs to this operation only, so its
        ''' rows cannot be passed where one of those variants' results is expected without
        ''' converting them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassByAgentView", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAssetClassByAgentViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassByAgentViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAssetClassByAgentView(ByVal request As GetAgentAssetClassByAgentViewRequest) As GetAgentAssetClassByAgentViewResponse
        
        ''' <summary>
        ''' The product rows for an agent are replaced or changed only by this call. A prior
        ''' GetAgentProductByAgent result may already be out of date when this request arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentProduct", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentProductResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentProductServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentProduct(ByVal request As UpdateAgentProductRequest) As UpdateAgentProductResponse
        
        ''' <summary>
        ''' Three attribute reads follow, and their names differ by a word or two. This one has Code
        ''' after Attribute, GetAgentAttributeByAttributeCode lacks it, and
        ''' GetAgentAttributeByAttributeCodeNAttribute adds NAttribute. Each is its own Action, so
        ''' picking the wrong one yields a different response type, which the compiler catches only
        ''' where the response is used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeCodeByAttributeCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAttributeCodeByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeCodeByAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAttributeCodeByAttributeCode(ByVal request As GetAgentAttributeCodeByAttributeCodeRequest) As GetAgentAttributeCodeByAttributeCodeResponse
        
        ''' <summary>
        ''' The N in NAttribute belongs to the Action text and is compared literally. Deleting it
        ''' while editing would turn it into the Action of GetAgentAttributeByAttributeCode below,
        ''' while this method still sends its own request type, a body that the other operation is
        ''' not declared to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCodeNAttribute", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCodeNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCodeNAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAttributeByAttributeCodeNAttribute(ByVal request As GetAgentAttributeByAttributeCodeNAttributeRequest) As GetAgentAttributeByAttributeCodeNAttributeResponse
        
        ''' <summary>
        ''' WCF requires operation names to be unique within one contract, which is why similar
        ''' reads like these three carry distinct method names. Adding an overload of
        ''' GetAgentAttributeByAttributeCode would need its own Name on OperationContractAttribute
        ''' and its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAttributeByAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAttributeByAttributeCode(ByVal request As GetAgentAttributeByAttributeCodeRequest) As GetAgentAttributeByAttributeCodeResponse
        
        ''' <summary>
        ''' UpdateAgentAttributeCalsavo is a separate Action from the three attribute reads above. Its
        ''' spelling, including the suffix, must stay exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentAttributeCalsavo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentAttributeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentAttributeCalsavo(ByVal request As UpdateAgentAttributeCalsavoRequest) As UpdateAgentAttributeCalsavoResponse
        
        ''' <summary>
        ''' The N in AgentNPaymentDetails is part of the literal Action. Repeating this read after a
        ''' timeout costs another round trip but leaves no second effect to undo, unlike the
        ''' override-history writes that follow, as long as the service changes no data on this
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentOverrideByAgentNPaymentDetails", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentOverrideByAgentNPaymentDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentOverrideByAgentNPaymentDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentOverrideByAgentNPaymentDetails(ByVal request As GetAgentOverrideByAgentNPaymentDetailsRequest) As GetAgentOverrideByAgentNPaymentDetailsResponse
        
        ''' <summary>
        ''' History updates and GenerateAgentOverrideHistory below both write override history. They
        ''' are independent requests, so their order on the wire is the only order the service sees;
        ''' running them in parallel from two threads gives no defined order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentOvrHistory", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentOvrHistoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentOvrHistoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentOvrHistory(ByVal request As UpdateAgentOvrHistoryRequest) As UpdateAgentOvrHistoryResponse
        
        ''' <summary>
        ''' Generation runs within one request-reply exchange. If it takes longer than the client's
        ''' SendTimeout, one minute by default, the caller gets a TimeoutException while the service
        ''' may carry on and finish. A retry can then generate the same history a second time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GenerateAgentOverrideHistory", ReplyAction:="http://tempuri.org/ISDFCPService/GenerateAgentOverrideHistoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GenerateAgentOverrideHistoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateAgentOverrideHistory(ByVal request As GenerateAgentOverrideHistoryRequest) As GenerateAgentOverrideHistoryResponse
        
        ''' <summary>
        ''' GetAgentMiscCommTrnByFilter returns every row the service matches against the request's
        ''' filter, in one response. A broad filter can produce a reply larger than the client's
        ''' maxReceivedMessageSize. Raising that value may also need larger readerQuotas, because
        ''' long strings and arrays in the body are limited separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrnByFilter", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrnByFilterResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrnByFilterServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentMiscCommTrnByFilter(ByVal request As GetAgentMiscCommTrnByFilterRequest) As GetAgentMiscCommTrnByFilterResponse
        
        ''' <summary>
        ''' Updating a miscellaneous commission transaction has the same repeat risk as the other
        ''' writes. Read it back after a timeout instead of resending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentMiscCommTrn", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentMiscCommTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentMiscCommTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentMiscCommTrn(ByVal request As UpdateAgentMiscCommTrnRequest) As UpdateAgentMiscCommTrnResponse
        
        ''' <summary>
        ''' A delete that times out on the client may already have taken effect. Resending it then
        ''' targets a row that may be gone, and what the service does in that case is reported only
        ''' through its response or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteAgentMiscCommTrn", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteAgentMiscCommTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteAgentMiscCommTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentMiscCommTrn(ByVal request As DeleteAgentMiscCommTrnRequest) As DeleteAgentMiscCommTrnResponse
        
        ''' <summary>
        ''' Each Add is a new insert as far as this contract shows. Resending after a timeout can
        ''' create a second transaction for the same entry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/AddAgentMiscCommTrn", ReplyAction:="http://tempuri.org/ISDFCPService/AddAgentMiscCommTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/AddAgentMiscCommTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAgentMiscCommTrn(ByVal request As AddAgentMiscCommTrnRequest) As AddAgentMiscCommTrnResponse
        
        ''' <summary>
        ''' GetAgentMiscCommTrn and the ByFilter read above are separate Actions. After
        ''' AddAgentMiscCommTrn, UpdateAgentMiscCommTrn or DeleteAgentMiscCommTrn times out, one of
        ''' these two reads is how the caller learns what the service actually stored before
        ''' deciding whether to send the write again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrn", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentMiscCommTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentMiscCommTrn(ByVal request As GetAgentMiscCommTrnRequest) As GetAgentMiscCommTrnResponse
        
        ''' <summary>
        ''' An import sends all rows in one message, so the message-size quota and the SendTimeout
        ''' apply to the whole import, as with the payment file batch. A rejection at the transport
        ''' level means none of the import reached the operation, while a timeout leaves it unknown
        ''' how much was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/ImportAgentMiscCommTrn", ReplyAction:="http://tempuri.org/ISDFCPService/ImportAgentMiscCommTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/ImportAgentMiscCommTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportAgentMiscCommTrn(ByVal request As ImportAgentMiscCommTrnRequest) As ImportAgentMiscCommTrnResponse
        
        ''' <summary>
        ''' GetCounterPartyByCTM and its two _Cycle_ variants below are three separate Actions. The
        ''' underscores in the variants are part of the literal Action text and must stay, because
        ''' the service compares the whole string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTMResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTMServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByCTM(ByVal request As GetCounterPartyByCTMRequest) As GetCounterPartyByCTMResponse
        
        ''' <summary>
        ''' The _Cycle_TradeDate and _Cycle_HistoryDate variants differ only in their last word.
        ''' Each has its own request type, so whatever the caller fills in belongs to the operation
        ''' it is sent with, and the service decides how each operation uses it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_TradeDate", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_TradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_TradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByCTM_Cycle_TradeDate(ByVal request As GetCounterPartyByCTM_Cycle_TradeDateRequest) As GetCounterPartyByCTM_Cycle_TradeDateResponse
        
        ''' <summary>
        ''' A reply over maxReceivedMessageSize is refused by the client after the service has done
        ''' its work. Retrying the same request fails the same way, so the request must be narrowed
        ''' or the binding changed before another attempt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_HistoryDate", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_HistoryDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCTM_Cycle_HistoryDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByCTM_Cycle_HistoryDate(ByVal request As GetCounterPartyByCTM_Cycle_HistoryDateRequest) As GetCounterPartyByCTM_Cycle_HistoryDateResponse
        
        ''' <summary>
        ''' GetCounterPartyByPHM has its own Action next to the CTM reads. For a read, the usual
        ''' recovery after a CommunicationException is to abort the proxy, create a new one and call
        ''' again. The same recovery on a write would risk applying the write twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByPHM", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByPHMResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByPHMServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByPHM(ByVal request As GetCounterPartyByPHMRequest) As GetCounterPartyByPHMResponse
        
        ''' <summary>
        ''' GetCounterPartyByType and GetCounterPartyBy2Type below are distinct Actions whose names
        ''' differ by a single digit. Each operation has its own request and response classes, so
        ''' the compiler catches a swap only where the response types are used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByType", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByType(ByVal request As GetCounterPartyByTypeRequest) As GetCounterPartyByTypeResponse
        
        ''' <summary>
        ''' In By2Type the digit sits between By and Type and is part of the literal Action. A reply
        ''' from this call arrives as GetCounterPartyBy2TypeResponse, not the ByType response, so
        ''' code that merges the two results has to read each type separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyBy2Type", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyBy2TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyBy2TypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyBy2Type(ByVal request As GetCounterPartyBy2TypeRequest) As GetCounterPartyBy2TypeResponse
        
        ''' <summary>
        ''' GetBndCustodian and GetBndTrustee below share a prefix but not an Action. The service
        ''' matches each string whole, so neither operation answers a request sent with the other's
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetBndCustodian", ReplyAction:="http://tempuri.org/ISDFCPService/GetBndCustodianResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetBndCustodianServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndCustodian(ByVal request As GetBndCustodianRequest) As GetBndCustodianResponse
        
        ''' <summary>
        ''' The XmlSerializer for GetBndTrusteeResponse is built the first time the type is used in
        ''' a process, which makes that first call slower than later ones. The cost falls on the
        ''' client, not the service, and does not recur on later calls with the same types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetBndTrustee", ReplyAction:="http://tempuri.org/ISDFCPService/GetBndTrusteeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetBndTrusteeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTrustee(ByVal request As GetBndTrusteeRequest) As GetBndTrusteeResponse
        
        ''' <summary>
        ''' GetCounterPartyByCPCode, GetUTFFundHouseByCPCode and GetCounterPartyCodeByBICCode each
        ''' take their own request type. Sharing the word CPCode gives them no shared request class,
        ''' so the caller has to copy a key into each request separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCPCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyByCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyByCPCode(ByVal request As GetCounterPartyByCPCodeRequest) As GetCounterPartyByCPCodeResponse
        
        ''' <summary>
        ''' Counterparty updates use the same request-reply pattern as every other write. Confirm
        ''' the result through the response or a later read, not by the lack of an exception alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateCounterParty", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCounterParty(ByVal request As UpdateCounterPartyRequest) As UpdateCounterPartyResponse
        
        ''' <summary>
        ''' forLookUp starts with a lower-case f, unlike the By... reads around it. The Action
        ''' comparison is case-sensitive, so bringing the name into line with its neighbours would
        ''' break the call even though it reads as the same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyforLookUp", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyforLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyforLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyforLookUp(ByVal request As GetCounterPartyforLookUpRequest) As GetCounterPartyforLookUpResponse
        
        ''' <summary>
        ''' GetCounterParty is not a default for the qualified reads around it. It is its own Action
        ''' with its own request type, and the ByCPCode, ByType or JoinType operations cannot be
        ''' reached through it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterParty", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterParty(ByVal request As GetCounterPartyRequest) As GetCounterPartyResponse
        
        ''' <summary>
        ''' JoinType is part of the literal Action. The response type is
        ''' GetCounterPartyJoinTypeResponse, distinct from GetCounterPartyTypeResponse further down,
        ''' so the two results cannot share handling code without a conversion between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyJoinType", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyJoinTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyJoinTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyJoinType(ByVal request As GetCounterPartyJoinTypeRequest) As GetCounterPartyJoinTypeResponse
        
        ''' <summary>
        ''' BICCode is written with three capitals before Code, and each letter is compared
        ''' literally. The request type decides what is sent. A lookup that finds nothing shows only
        ''' in the response or a ServiceFault, and the contract does not say which.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyCodeByBICCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyCodeByBICCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyCodeByBICCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyCodeByBICCode(ByVal request As GetCounterPartyCodeByBICCodeRequest) As GetCounterPartyCodeByBICCodeResponse
        
        ''' <summary>
        ''' GetIssuer and GetIssuerByIssuerCode below are two Actions. A caller that needs a single
        ''' issuer but calls GetIssuer receives whatever GetIssuerResponse carries, typed
        ''' differently from the by-code response. The choice between them is fixed at compile time,
        ''' not by a field value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetIssuer", ReplyAction:="http://tempuri.org/ISDFCPService/GetIssuerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetIssuerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIssuer(ByVal request As GetIssuerRequest) As GetIssuerResponse
        
        ''' <summary>
        ''' Reading an issuer by code before UpdateIssuer below takes two separate requests. The
        ''' read gives a copy as of its reply, and the update sends only what its own request
        ''' contains. Nothing in this interface holds a lock across the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetIssuerByIssuerCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetIssuerByIssuerCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetIssuerByIssuerCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIssuerByIssuerCode(ByVal request As GetIssuerByIssuerCodeRequest) As GetIssuerByIssuerCodeResponse
        
        ''' <summary>
        ''' UpdateIssuer is request-reply, so the caller waits for the response even though the call
        ''' is a write. The response or a ServiceFault is the only sign of the outcome, and a
        ''' TimeoutException says nothing about whether the issuer was changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateIssuer", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateIssuerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateIssuerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIssuer(ByVal request As UpdateIssuerRequest) As UpdateIssuerResponse
        
        ''' <summary>
        ''' GetCounterPartyType and GetCounterPartyByType above differ only by the word By in their
        ''' Action text. A slip that drops or adds By in one string makes it equal to the other's
        ''' Action, which sends this request type to an operation that is not declared to read it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterPartyType", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterPartyTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterPartyTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyType(ByVal request As GetCounterPartyTypeRequest) As GetCounterPartyTypeResponse
        
        ''' <summary>
        ''' The name is GetCounterGroup, without Party, and the Action must stay that way. This
        ''' operation shares no request or response class with the CounterParty reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCounterGroup", ReplyAction:="http://tempuri.org/ISDFCPService/GetCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterGroup(ByVal request As GetCounterGroupRequest) As GetCounterGroupResponse
        
        ''' <summary>
        ''' Like every member here, GetNominee declares ServiceFault as its only fault contract. Any
        ''' other fault detail the service might send therefore reaches the caller as a plain
        ''' FaultException, and that detail is not deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetNominee", ReplyAction:="http://tempuri.org/ISDFCPService/GetNomineeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetNomineeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNominee(ByVal request As GetNomineeRequest) As GetNomineeResponse
        
        ''' <summary>
        ''' UpdateCustodian and GetCustodian below are independent calls. A caller that updates and
        ''' then reads back sees the service's state at the moment of the read, which may already
        ''' include changes made by other callers after this update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateCustodian", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateCustodianResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateCustodianServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCustodian(ByVal request As UpdateCustodianRequest) As UpdateCustodianResponse
        
        ''' <summary>
        ''' GetCustodian, GetCustodianFee and GetCustodianFeeByCP_FC_CID below each have their own
        ''' Action and response type. A caller needing a custodian together with its fees makes
        ''' separate calls, and each call can fail on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCustodian", ReplyAction:="http://tempuri.org/ISDFCPService/GetCustodianResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCustodianServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCustodian(ByVal request As GetCustodianRequest) As GetCustodianResponse
        
        ''' <summary>
        ''' GetCustodianFee and the ByCP_FC_CID variant below take different request types. Calling
        ''' this one where the three-part variant was meant returns whatever its own request
        ''' selects, with no error to flag the mismatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCustodianFee", ReplyAction:="http://tempuri.org/ISDFCPService/GetCustodianFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCustodianFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCustodianFee(ByVal request As GetCustodianFeeRequest) As GetCustodianFeeResponse
        
        ''' <summary>
        ''' The underscores in ByCP_FC_CID belong to the literal Action and the method name and must
        ''' not be removed. CP, FC and CID are used as they stand; the request type is what tells
        ''' the service which values they carry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetCustodianFeeByCP_FC_CID", ReplyAction:="http://tempuri.org/ISDFCPService/GetCustodianFeeByCP_FC_CIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetCustodianFeeByCP_FC_CIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCustodianFeeByCP_FC_CID(ByVal request As GetCustodianFeeByCP_FC_CIDRequest) As GetCustodianFeeByCP_FC_CIDResponse
        
        ''' <summary>
        ''' DeleteCustodianFee removes what its request names, while DeleteAllByCPCode_CountryID
        ''' below removes a broader scope. Neither has an undo in this contract. A retry after a
        ''' timeout can find the row already gone, and the outcome of that second call shows only in
        ''' its response or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteCustodianFee", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteCustodianFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteCustodianFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCustodianFee(ByVal request As DeleteCustodianFeeRequest) As DeleteCustodianFeeResponse
        
        ''' <summary>
        ''' This removes by counterparty code and country in a single call. The contract has no
        ''' operation to restore what it deletes, so the scope in the request decides everything
        ''' that goes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteAllByCPCode_CountryID", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteAllByCPCode_CountryIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteAllByCPCode_CountryIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAllByCPCode_CountryID(ByVal request As DeleteAllByCPCode_CountryIDRequest) As DeleteAllByCPCode_CountryIDResponse
        
        ''' <summary>
        ''' The by in TaggingbyFundProd is lower-case and is compared literally. Reading a tagging
        ''' through this call and then sending UpdateFundCustodianTagging takes two independent
        ''' requests, so the update carries only the caller's copy of the data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetFundCustodianTaggingbyFundProd", ReplyAction:="http://tempuri.org/ISDFCPService/GetFundCustodianTaggingbyFundProdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetFundCustodianTaggingbyFundProdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCustodianTaggingbyFundProd(ByVal request As GetFundCustodianTaggingbyFundProdRequest) As GetFundCustodianTaggingbyFundProdResponse
        
        ''' <summary>
        ''' DeleteFundCustodianTagging and UpdateFundCustodianTagging below are separate writes. A
        ''' caller that replaces a tagging by deleting and then updating is exposed between the two
        ''' calls: if the second call faults, the first stays done and the tagging is left deleted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteFundCustodianTagging", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteFundCustodianTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteFundCustodianTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFundCustodianTagging(ByVal request As DeleteFundCustodianTaggingRequest) As DeleteFundCustodianTaggingResponse
        
        ''' <summary>
        ''' The proxy does not queue or retry writes. If this call throws, nothing is sent again
        ''' unless the caller sends it, so a failed update stays failed and a timed-out one stays
        ''' uncertain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateFundCustodianTagging", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateFundCustodianTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateFundCustodianTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundCustodianTagging(ByVal request As UpdateFundCustodianTaggingRequest) As UpdateFundCustodianTaggingResponse
        
        ''' <summary>
        ''' GetSelectedIssueSize has its own request and response types. The issue-size writes that
        ''' follow, UpdateaaDORDAVIOIssueSizeCalsavo, DeleteIssueSize and DeleteIssueSizeByHistDate,
        ''' each take a different input, so data read here must be copied into whichever request the
        ''' chosen write uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetSelectedIssueSize", ReplyAction:="http://tempuri.org/ISDFCPService/GetSelectedIssueSizeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetSelectedIssueSizeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedIssueSize(ByVal request As GetSelectedIssueSizeRequest) As GetSelectedIssueSizeResponse
        
        ''' <summary>
        ''' The Action and method name here are matched literally, letter case included. Keep them
        ''' exactly as written when editing nearby members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateaaDORDAVIOIssueSizeCalsavo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateaaDORDAVIOIssueSizeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateaaDORDAVIOIssueSizeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOIssueSizeCalsavo(ByVal request As UpdateaaDORDAVIOIssueSizeCalsavoRequest) As UpdateaaDORDAVIOIssueSizeCalsavoResponse
        
        ''' <summary>
        ''' DeleteIssueSize takes a request object and returns a response, unlike
        ''' DeleteIssueSizeByHistDate below, which takes a bare Date and returns nothing. Only this
        ''' call can report a result value; the by-date call signals success only by not throwing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteIssueSize", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteIssueSizeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteIssueSizeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteIssueSize(ByVal request As DeleteIssueSizeRequest) As DeleteIssueSizeResponse
        
        ''' <summary>
        ''' Unlike every other member, this one takes a bare Date instead of a request message and
        ''' returns nothing. It is still request-reply, because IsOneWay is not set. The caller
        ''' waits for an empty reply and still receives ServiceFault on failure. With the default
        ''' wrapped style, the body is an element named after the operation that holds an element
        ''' named after the parameter. Renaming v_dtDate changes the wire format. XmlSerializer
        ''' writes the value as xs:dateTime with its time of day: Unspecified without an offset,
        ''' Local with the machine's offset, Utc with Z. The same calendar date can therefore reach
        ''' the service in different forms depending on how the Date was built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteIssueSizeByHistDate", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteIssueSizeByHistDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteIssueSizeByHistDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteIssueSizeByHistDate(ByVal v_dtDate As Date)
        
        ''' <summary>
        ''' GetUTFFundHouseByCPCode uses the same CPCode word as GetCounterPartyByCPCode, but the
        ''' two are separate Actions with separate request types. UTF is kept as it stands both in
        ''' this read and in UpdateUTFFundHouse below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetUTFFundHouseByCPCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetUTFFundHouseByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetUTFFundHouseByCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFFundHouseByCPCode(ByVal request As GetUTFFundHouseByCPCodeRequest) As GetUTFFundHouseByCPCodeResponse
        
        ''' <summary>
        ''' Unless the response type of UpdateUTFFundHouse carries the stored fund house, the reply
        ''' does not show what the service kept. A read back through GetUTFFundHouseByCPCode is the
        ''' way shown in this contract to see the stored result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateUTFFundHouse", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateUTFFundHouseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateUTFFundHouseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUTFFundHouse(ByVal request As UpdateUTFFundHouseRequest) As UpdateUTFFundHouseResponse
        
        ''' <summary>
        ''' GetAgentData and UpdateAgent below use unrelated types. The response from this read
        ''' cannot be sent back as it is, and its values must be carried into an UpdateAgentRequest
        ''' before the update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentData", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentData(ByVal request As GetAgentDataRequest) As GetAgentDataResponse
        
        ''' <summary>
        ''' Agent updates travel as one request with no link to the license, lending or other-code
        ''' calls below. Changing an agent and its licenses is several independent writes, and a
        ''' fault in a later one leaves the earlier ones applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgent", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgent(ByVal request As UpdateAgentRequest) As UpdateAgentResponse
        
        ''' <summary>
        ''' GetAgentLicenseInfo, UpdateAgentLicenseInfo and DeleteLicenseInfo below form a group of
        ''' three separate Actions. The delete's name lacks Agent, and each string must stay as
        ''' written, so the group cannot be renamed to a common pattern on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentLicenseInfo", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentLicenseInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentLicenseInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentLicenseInfo(ByVal request As GetAgentLicenseInfoRequest) As GetAgentLicenseInfoResponse
        
        ''' <summary>
        ''' UpdateAgentLicenseInfo is independent of UpdateAgent above. The service receives the two
        ''' in the order the caller sends them, one reply per request. Nothing holds the second back
        ''' if the first fails, so the caller has to stop the sequence itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentLicenseInfo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentLicenseInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentLicenseInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentLicenseInfo(ByVal request As UpdateAgentLicenseInfoRequest) As UpdateAgentLicenseInfoResponse
        
        ''' <summary>
        ''' License deletion is separate from UpdateAgentLicenseInfo above. A delete that times out
        ''' may already have happened, so check before resending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteLicenseInfo", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteLicenseInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteLicenseInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteLicenseInfo(ByVal request As DeleteLicenseInfoRequest) As DeleteLicenseInfoResponse
        
        ''' <summary>
        ''' GetAgentLendingTagging, UpdateAgentLendingTagging and DeleteLendingInfo follow the same
        ''' three-call pattern as the license group above. The delete is named DeleteLendingInfo,
        ''' not DeleteAgentLendingTagging, and is matched by that exact Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentLendingTagging", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentLendingTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentLendingTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentLendingTagging(ByVal request As GetAgentLendingTaggingRequest) As GetAgentLendingTaggingResponse
        
        ''' <summary>
        ''' UpdateAgentLendingTagging returns once the service replies, and that reply is the only
        ''' confirmation. The caller should check the response before going on to other writes for
        ''' the same agent, because a failure found later would leave those writes already applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentLendingTagging", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentLendingTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentLendingTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentLendingTagging(ByVal request As UpdateAgentLendingTaggingRequest) As UpdateAgentLendingTaggingResponse
        
        ''' <summary>
        ''' DeleteLendingInfo is a write that the caller waits on. When several deletes for one
        ''' agent are sent in a loop, an exception part way through leaves the earlier deletions
        ''' done, and this contract offers the loop no way to restore them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteLendingInfo", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteLendingInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteLendingInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteLendingInfo(ByVal request As DeleteLendingInfoRequest) As DeleteLendingInfoResponse
        
        ''' <summary>
        ''' GetAgentOtherCode, UpdateAgentOtherCode and DeleteOthCodeMapinfo below form a third
        ''' read, update and delete group. The delete spells Oth and Mapinfo differently from the
        ''' other two names, and its Action must keep that spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentOtherCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentOtherCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentOtherCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentOtherCode(ByVal request As GetAgentOtherCodeRequest) As GetAgentOtherCodeResponse
        
        ''' <summary>
        ''' The Action set here travels with every request: as the SOAPAction HTTP header on basic
        ''' HTTP bindings, or as a WS-Addressing Action header on bindings that use addressing.
        ''' Either way the service reads that text, not the body, to pick UpdateAgentOtherCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentOtherCode", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentOtherCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentOtherCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentOtherCode(ByVal request As UpdateAgentOtherCodeRequest) As UpdateAgentOtherCodeResponse
        
        ''' <summary>
        ''' Oth and Mapinfo, with a lower-case i, are kept exactly. The Action comparison is
        ''' case-sensitive, so DeleteOthCodeMapInfo would not reach this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteOthCodeMapinfo", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteOthCodeMapinfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteOthCodeMapinfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteOthCodeMapinfo(ByVal request As DeleteOthCodeMapinfoRequest) As DeleteOthCodeMapinfoResponse
        
        ''' <summary>
        ''' GetAgentAccountCAT and GetAgentNotAccountCAT below differ only by Not. Each has its own
        ''' request and response types, so using one in place of the other shows up at compile time
        ''' where the response is assigned. A slip in the Action strings gets no such check and has
        ''' to be caught by eye.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAccountCAT", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAccountCATResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAccountCATServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountCAT(ByVal request As GetAgentAccountCATRequest) As GetAgentAccountCATResponse
        
        ''' <summary>
        ''' CAT is upper-case in both Actions, and case matters in the comparison. The two reads are
        ''' independent, so a caller combining both kinds of account makes two requests at different
        ''' moments, and the two results need not describe the same instant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentNotAccountCAT", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentNotAccountCATResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentNotAccountCATServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentNotAccountCAT(ByVal request As GetAgentNotAccountCATRequest) As GetAgentNotAccountCATResponse
        
        ''' <summary>
        ''' If the request carries a rate as a number, XmlSerializer writes it in invariant culture,
        ''' with a dot for decimals, whatever the client's locale. A value shown on screen as 1,25
        ''' still reaches the service as 1.25.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentBaseRate", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentBaseRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentBaseRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentBaseRate(ByVal request As UpdateAgentBaseRateRequest) As UpdateAgentBaseRateResponse
        
        ''' <summary>
        ''' The base-rate delete and UpdateAgentBaseRate above are independent. An update sent after
        ''' a delete whose outcome is unknown may act on a row that no longer exists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/DeleteAgentBaseRate", ReplyAction:="http://tempuri.org/ISDFCPService/DeleteAgentBaseRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/DeleteAgentBaseRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentBaseRate(ByVal request As DeleteAgentBaseRateRequest) As DeleteAgentBaseRateResponse
        
        ''' <summary>
        ''' GetAgentAssetClassDate and the Small and Big variants below are three Actions with three
        ''' pairs of types. The service decides which rows each returns, and the contract gives no
        ''' way to ask how Small and Big divide the data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDate", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAssetClassDate(ByVal request As GetAgentAssetClassDateRequest) As GetAgentAssetClassDateResponse
        
        ''' <summary>
        ''' GetAgentAssetClassDateSmall has its own request type. A caller choosing between Small
        ''' and Big at run time has to build a different request object in each branch, because the
        ''' two share no request class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateSmall", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateSmallResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateSmallServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAssetClassDateSmall(ByVal request As GetAgentAssetClassDateSmallRequest) As GetAgentAssetClassDateSmallResponse
        
        ''' <summary>
        ''' maxReceivedMessageSize applies to each reply on its own, and the three asset-class reads
        ''' share no quota. Whichever variant returns the most data is the one whose reply reaches
        ''' the limit first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateBig", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateBigResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAssetClassDateBigServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAssetClassDateBig(ByVal request As GetAgentAssetClassDateBigRequest) As GetAgentAssetClassDateBigResponse
        
        ''' <summary>
        ''' GetTrailerCommByDateAgentCommNRank and GetTrailerCommByDateAgentCommRankNCurr below
        ''' differ at the end of the name, NRank against RankNCurr. Each is a separate Action with
        ''' its own types, so code written for one does not compile against the other's response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommNRank", ReplyAction:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommNRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommNRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrailerCommByDateAgentCommNRank(ByVal request As GetTrailerCommByDateAgentCommNRankRequest) As GetTrailerCommByDateAgentCommNRankResponse
        
        ''' <summary>
        ''' The trailer commission update and the UTF variant below have separate Actions and
        ''' separate request types. One does not stand in for the other on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentTrailerComm", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentTrailerCommResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentTrailerCommServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentTrailerComm(ByVal request As UpdateAgentTrailerCommRequest) As UpdateAgentTrailerCommResponse
        
        ''' <summary>
        ''' This read and UpdateAgentUTFTrailerComm below are separate calls. The proxy keeps no
        ''' cache, so a result read before the update is not refreshed by it, and seeing the new
        ''' values takes a new call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommRankNCurr", ReplyAction:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommRankNCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetTrailerCommByDateAgentCommRankNCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrailerCommByDateAgentCommRankNCurr(ByVal request As GetTrailerCommByDateAgentCommRankNCurrRequest) As GetTrailerCommByDateAgentCommRankNCurrResponse
        
        ''' <summary>
        ''' This is the UTF counterpart mentioned at UpdateAgentTrailerComm. The service receives
        ''' UpdateAgentUTFTrailerCommRequest, not the non-UTF request type, so the values for this
        ''' update must be placed in this request class even when they were read through a non-UTF
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentUTFTrailerComm", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentUTFTrailerCommResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentUTFTrailerCommServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentUTFTrailerComm(ByVal request As UpdateAgentUTFTrailerCommRequest) As UpdateAgentUTFTrailerCommResponse
        
        ''' <summary>
        ''' The fault Action string is split across two source lines with &amp; and line
        ''' continuation. The joined value must still equal the operation name + "ServiceFault" +
        ''' "Fault", that is GetUTFTrailerCommByDateAgentCommNUTFCommServiceFaultFault. When
        ''' editing, check the joined text, not either half.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetUTFTrailerCommByDateAgentCommNUTFComm", ReplyAction:="http://tempuri.org/ISDFCPService/GetUTFTrailerCommByDateAgentCommNUTFCommResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetUTFTrailerCommByDateAgentCommNUTFCommServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFTrailerCommByDateAgentCommNUTFComm(ByVal request As GetUTFTrailerCommByDateAgentCommNUTFCommRequest) As GetUTFTrailerCommByDateAgentCommNUTFCommResponse
        
        ''' <summary>
        ''' GetDataByCampaignCode and GetDataByAgentCommNStartEndDate below both start with GetData
        ''' and are told apart only by the rest of the Action text. The names say nothing of what
        ''' comes back; the response classes decide that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetDataByCampaignCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetDataByCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetDataByCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByCampaignCode(ByVal request As GetDataByCampaignCodeRequest) As GetDataByCampaignCodeResponse
        
        ''' <summary>
        ''' If the request carries start and end dates, XmlSerializer writes each with its Kind. A
        ''' date from DateTime.Today is Local, so on a client at +08:00 its midnight goes out
        ''' carrying that offset, which is 16:00 of the previous day in UTC, and the service may
        ''' read it as that instant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetDataByAgentCommNStartEndDate", ReplyAction:="http://tempuri.org/ISDFCPService/GetDataByAgentCommNStartEndDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetDataByAgentCommNStartEndDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByAgentCommNStartEndDate(ByVal request As GetDataByAgentCommNStartEndDateRequest) As GetDataByAgentCommNStartEndDateResponse
        
        ''' <summary>
        ''' Campaign updates are single writes. GetActiveCampaignCode may still return the old state
        ''' to other callers until this call has completed on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentCampaign", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentCampaignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentCampaignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCampaign(ByVal request As UpdateAgentCampaignRequest) As UpdateAgentCampaignResponse
        
        ''' <summary>
        ''' GetActiveCampaignCode answers with the state at the time the service handles the
        ''' request. A caller that has just received the reply to UpdateAgentCampaign can rely on
        ''' seeing the change only if the service committed it before replying, and the contract
        ''' does not state that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetActiveCampaignCode", ReplyAction:="http://tempuri.org/ISDFCPService/GetActiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetActiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetActiveCampaignCode(ByVal request As GetActiveCampaignCodeRequest) As GetActiveCampaignCodeResponse
        
        ''' <summary>
        ''' GetMasterAgentHst, GetMasterAgentHstView and UpdateMasterAgentHst are three Actions
        ''' around one history. The View read below has a different response type from this one, so
        ''' a screen that switches between them needs handling code for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetMasterAgentHst", ReplyAction:="http://tempuri.org/ISDFCPService/GetMasterAgentHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetMasterAgentHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMasterAgentHst(ByVal request As GetMasterAgentHstRequest) As GetMasterAgentHstResponse
        
        ''' <summary>
        ''' With SupportFaults:=true, a ServiceFault from this write arrives as a typed exception
        ''' whose Detail can be logged. The proxy stays open after it, so a read back through
        ''' GetMasterAgentHst can run on the same proxy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateMasterAgentHst", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateMasterAgentHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateMasterAgentHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterAgentHst(ByVal request As UpdateMasterAgentHstRequest) As UpdateMasterAgentHstResponse
        
        ''' <summary>
        ''' Creating a pair is an insert. Resending after a timeout can create the pair twice, or
        ''' fail with a ServiceFault if the service refuses the duplicate, and the contract does not
        ''' say which.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/CreateAgentPair", ReplyAction:="http://tempuri.org/ISDFCPService/CreateAgentPairResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/CreateAgentPairServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateAgentPair(ByVal request As CreateAgentPairRequest) As CreateAgentPairResponse
        
        ''' <summary>
        ''' GetMasterAgentHstView has View in its Action where GetMasterAgentHst above has none.
        ''' Dropping View while editing would give this method the other operation's Action while it
        ''' still sends GetMasterAgentHstViewRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetMasterAgentHstView", ReplyAction:="http://tempuri.org/ISDFCPService/GetMasterAgentHstViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetMasterAgentHstViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMasterAgentHstView(ByVal request As GetMasterAgentHstViewRequest) As GetMasterAgentHstViewResponse
        
        ''' <summary>
        ''' GetMasterAgentSpecialByPrimaryKey and GetMasterAgentSpecialByBaseAgent below read by
        ''' different keys through different Actions. If a single-key read matches nothing, the
        ''' service decides whether that means an empty response or a ServiceFault, and the contract
        ''' does not fix it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByPrimaryKey", ReplyAction:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByPrimaryKeyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByPrimaryKeyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMasterAgentSpecialByPrimaryKey(ByVal request As GetMasterAgentSpecialByPrimaryKeyRequest) As GetMasterAgentSpecialByPrimaryKeyResponse
        
        ''' <summary>
        ''' The record may change between a read by primary key and this write. The write carries
        ''' only the request the caller built, so the last request to reach the service decides what
        ''' is stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateMasterAgentSpecialCalsavo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateMasterAgentSpecialCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateMasterAgentSpecialCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterAgentSpecialCalsavo(ByVal request As UpdateMasterAgentSpecialCalsavoRequest) As UpdateMasterAgentSpecialCalsavoResponse
        
        ''' <summary>
        ''' Reading by base agent instead of by primary key gives a different response type. How
        ''' many records it holds depends on the service, so the caller should read the count from
        ''' the response and not assume one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByBaseAgent", ReplyAction:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByBaseAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetMasterAgentSpecialByBaseAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMasterAgentSpecialByBaseAgent(ByVal request As GetMasterAgentSpecialByBaseAgentRequest) As GetMasterAgentSpecialByBaseAgentResponse
        
        ''' <summary>
        ''' The Action text here is matched literally; keep the method name and strings spelled
        ''' exactly as they stand. GetAllProcessSequecebyRootScript below has the same spelling and
        ''' the same constraint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/ISDFCPService/GetProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetProcessSequecebyRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcessSequecebyRootScript(ByVal request As GetProcessSequecebyRootScriptRequest) As GetProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' GetNonSelectedScriptByRootScript has its own Action between the two Sequece reads. Each
        ''' of the three reads returns a separate response type, so a screen built from all of them
        ''' makes three round trips and sees the service's data at three moments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetNonSelectedScriptByRootScript", ReplyAction:="http://tempuri.org/ISDFCPService/GetNonSelectedScriptByRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetNonSelectedScriptByRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNonSelectedScriptByRootScript(ByVal request As GetNonSelectedScriptByRootScriptRequest) As GetNonSelectedScriptByRootScriptResponse
        
        ''' <summary>
        ''' GetAllProcessSequecebyRootScript differs from GetProcessSequecebyRootScript above by the
        ''' word All, and both keep the lower-case by. UpdateProcessSequenceCalsavo below spells
        ''' Sequence in full, so the read and write names do not match each other and must not be
        ''' made to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAllProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/ISDFCPService/GetAllProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAllProcessSequecebyRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllProcessSequecebyRootScript(ByVal request As GetAllProcessSequecebyRootScriptRequest) As GetAllProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' The process sequence is saved with one request. Any order it carries is whatever the
        ''' request contains when sent, so build it fully before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateProcessSequenceCalsavo", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateProcessSequenceCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateProcessSequenceCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As UpdateProcessSequenceCalsavoRequest) As UpdateProcessSequenceCalsavoResponse
        
        ''' <summary>
        ''' The total is computed by the service and returned ready-made. Summing the rows from the
        ''' account detail calls on this side need not match it if data changes between the calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetTotalAgentOutstandingPayment", ReplyAction:="http://tempuri.org/ISDFCPService/GetTotalAgentOutstandingPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetTotalAgentOutstandingPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalAgentOutstandingPayment(ByVal request As GetTotalAgentOutstandingPaymentRequest) As GetTotalAgentOutstandingPaymentResponse
        
        ''' <summary>
        ''' GetAgentAccountSummary and GetAgentAccountDetails below are two requests made at
        ''' different moments. A summary and details read one after the other can disagree if data
        ''' changes in between, so show the summary as returned instead of rebuilding it from the
        ''' details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAccountSummary", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAccountSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAccountSummaryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountSummary(ByVal request As GetAgentAccountSummaryRequest) As GetAgentAccountSummaryResponse
        
        ''' <summary>
        ''' GetAgentAccountDetails returns its detail rows in a single reply. Two calls with the
        ''' same request may return different rows, because the proxy keeps no cache and every call
        ''' goes to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentAccountDetails", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentAccountDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountDetails(ByVal request As GetAgentAccountDetailsRequest) As GetAgentAccountDetailsResponse
        
        ''' <summary>
        ''' Adding a payment is an insert of money movement. A timeout on the client leaves it
        ''' unknown whether the payment exists, and resending may record it twice. Look it up first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/AddAgentPayment", ReplyAction:="http://tempuri.org/ISDFCPService/AddAgentPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/AddAgentPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAgentPayment(ByVal request As AddAgentPaymentRequest) As AddAgentPaymentResponse
        
        ''' <summary>
        ''' A reversal is a separate request from the payment it targets. No transaction spans the
        ''' two, so a reversal that times out leaves the payment's state unknown until it is read
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/RevAgentPayment", ReplyAction:="http://tempuri.org/ISDFCPService/RevAgentPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/RevAgentPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RevAgentPayment(ByVal request As RevAgentPaymentRequest) As RevAgentPaymentResponse
        
        ''' <summary>
        ''' GetAgentPaymentTran, GetAgentPaymentTranView and GetAgentPaymentTranNotGeneratedFile are
        ''' three reads, each with its own Action and response type. After AddAgentPayment or
        ''' RevAgentPayment times out, one of these reads is how the caller learns what the service
        ''' holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTran", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentPaymentTran(ByVal request As GetAgentPaymentTranRequest) As GetAgentPaymentTranResponse
        
        ''' <summary>
        ''' The View variant shares its Action prefix with GetAgentPaymentTran above. The service
        ''' compares the whole string, so the added View is what selects this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranView", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentPaymentTranView(ByVal request As GetAgentPaymentTranViewRequest) As GetAgentPaymentTranViewResponse
        
        ''' <summary>
        ''' Updating a payment reference is a write on an existing payment. Repeating the same
        ''' update is the least risky of the payment writes, but it is still not marked as safe to
        ''' repeat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/UpdateAgentPmtReference", ReplyAction:="http://tempuri.org/ISDFCPService/UpdateAgentPmtReferenceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/UpdateAgentPmtReferenceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentPmtReference(ByVal request As UpdateAgentPmtReferenceRequest) As UpdateAgentPmtReferenceResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines. Joined, it reads
        ''' GetAgentPaymentTranNotGeneratedFileServiceFaultFault, the operation name +
        ''' "ServiceFault" + "Fault", and both halves must keep that joined value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranNotGeneratedFile", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranNotGeneratedFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentPaymentTranNotGeneratedFileServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentPaymentTranNotGeneratedFile(ByVal request As GetAgentPaymentTranNotGeneratedFileRequest) As GetAgentPaymentTranNotGeneratedFileResponse
        
        ''' <summary>
        ''' GetPaymentView has its own Action, apart from GetPaymentFileView earlier and
        ''' GetAgentPaymentTranView above. These three view reads with similar names return three
        ''' response types, and picking the wrong one is caught only where the response is used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetPaymentView", ReplyAction:="http://tempuri.org/ISDFCPService/GetPaymentViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetPaymentViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentView(ByVal request As GetPaymentViewRequest) As GetPaymentViewResponse
        
        ''' <summary>
        ''' Cancellation changes payment state in one call. A timeout leaves the outcome unknown,
        ''' and a second cancel after the first succeeded is answered only by the service's response
        ''' or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/CancelPayment", ReplyAction:="http://tempuri.org/ISDFCPService/CancelPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/CancelPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelPayment(ByVal request As CancelPaymentRequest) As CancelPaymentResponse
        
        ''' <summary>
        ''' A listing returns every matching row in one response message. A large result can exceed
        ''' the client's maxReceivedMessageSize and fail as a CommunicationException, even though
        ''' the service completed without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCPService/GetAgentListing", ReplyAction:="http://tempuri.org/ISDFCPService/GetAgentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCPService/GetAgentListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentListing(ByVal request As GetAgentListingRequest) As GetAgentListingResponse
        
    End Interface
    
End Namespace
