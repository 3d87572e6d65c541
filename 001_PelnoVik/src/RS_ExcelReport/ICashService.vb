' Defines the client-side WCF contract for a remote cash service: each method is a synchronous
' SOAP request/reply call that sends one request object and receives either its matching response
' object or a ServiceFault. A proxy or ChannelFactory built on this interface stamps each message
' with the Action string from the method's attribute, and the service dispatches on that header,
' so those strings form the real wire contract. Every operation shares the same XmlSerializer
' formatting and fault type, so one handling pattern covers all calls. No operation is marked
' initiating or terminating, so the contract imposes no call order.
Option Strict On
Option Explicit On


Namespace RS_ExcelReport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ExcelReport.ICashService")>  _
    Public Interface ICashService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeResponse
        
        ''' <summary>
        ''' Dispatch is keyed on the Action header, so all three strings for
        ''' GetMissOutMaturedCshHoldingToGenerateMaturity must stay exactly as written.
        ''' OperationContract sets no Name, so the VB method name also serves as the operation name
        ''' in the contract and has to stay unchanged too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturity", ReplyAction:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        ''' <summary>
        ''' Declaring FaultContract(GetType(ServiceFault)) lets a service error reach the caller of
        ''' ExecuteProposeDeal as FaultException(Of ServiceFault), with the detail object in its
        ''' Detail property. Transport failures and timeouts arrive as CommunicationException or
        ''' TimeoutException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ExecuteProposeDeal", ReplyAction:="http://tempuri.org/ICashService/ExecuteProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ExecuteProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ExecuteProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.ExecuteProposeDealRequest) As PelnoVik.RS_ExcelReport.ExecuteProposeDealResponse
        
        ''' <summary>
        ''' The lower-case first letter belongs to the Action and ReplyAction strings and must be
        ''' kept. VB identifiers ignore case, so this interface cannot hold a second method that
        ''' differs from executeUpliftProcess only in letter case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeUpliftProcess", ReplyAction:="http://tempuri.org/ICashService/executeUpliftProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeUpliftProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executeUpliftProcess(ByVal request As PelnoVik.RS_ExcelReport.executeUpliftProcessRequest) As PelnoVik.RS_ExcelReport.executeUpliftProcessResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means the executeQuickCashAdjustment request and response are
        ''' written by XmlSerializer. Only public fields and read/write properties, shaped by XML
        ''' serialization attributes, reach the message, and DataContract or DataMember attributes
        ''' on those types have no effect here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeQuickCashAdjustment", ReplyAction:="http://tempuri.org/ICashService/executeQuickCashAdjustmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeQuickCashAdjustmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentRequest) As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' With XmlSerializer, a received element is read only when its name and namespace match a
        ''' member of the GetCashFlowTrnByBizDateNStockCurr response type. An element renamed on one
        ''' side only is skipped without error, and the matching member keeps its default value,
        ''' such as Nothing or 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurr", ReplyAction:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrResponse
        
        ''' <summary>
        ''' UpdateCashFlowTrn is request/reply like every operation here, so the caller blocks until
        ''' UpdateCashFlowTrnResponse or a fault arrives. If the call ends in a timeout, the caller
        ''' cannot tell from this contract whether the update was applied, and repeating the call
        ''' sends a second independent request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCashFlowTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCashFlowTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCashFlowTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnRequest) As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnResponse
        
        ''' <summary>
        ''' XmlSerializerFormat leaves Style at Document and Use at Literal because no other values
        ''' are given. The body of each GetFoCshBankDetail message is therefore literal XML
        ''' described by the service's schema, not SOAP-encoded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFoCshBankDetail", ReplyAction:="http://tempuri.org/ICashService/GetFoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_ExcelReport.GetFoCshBankDetailRequest) As PelnoVik.RS_ExcelReport.GetFoCshBankDetailResponse
        
        ''' <summary>
        ''' A new operation copied from SaveFundBankDetail must change all three Action strings as
        ''' well as the signature. If two operations share an Action, WCF rejects the contract when
        ''' building a proxy or channel for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveFundBankDetail", ReplyAction:="http://tempuri.org/ICashService/SaveFundBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveFundBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveFundBankDetail(ByVal request As PelnoVik.RS_ExcelReport.SaveFundBankDetailRequest) As PelnoVik.RS_ExcelReport.SaveFundBankDetailResponse
        
        ''' <summary>
        ''' The fault's Name, ServiceFault, and its Namespace ending in RiskkSvc must match the
        ''' detail element the service writes. If either differs, SaveCapTrn callers cannot catch
        ''' FaultException(Of ServiceFault) and see only an untyped FaultException whose detail is
        ''' left unread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveCapTrn", ReplyAction:="http://tempuri.org/ICashService/SaveCapTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveCapTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveCapTrn(ByVal request As PelnoVik.RS_ExcelReport.SaveCapTrnRequest) As PelnoVik.RS_ExcelReport.SaveCapTrnResponse
        
        ''' <summary>
        ''' SupportFaults is left at its default of False on XmlSerializerFormat, so
        ''' DataContractSerializer handles the ServiceFault detail even though requests and
        ''' responses use XmlSerializer. That is why the fault Namespace has the data-contract form:
        ''' schemas.datacontract.org/2004/07/ followed by RiskkSvc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveID", ReplyAction:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDResponse
        
        ''' <summary>
        ''' Each operation has its own request and response types. UpdateCshReserveTrnRequest can
        ''' change shape without affecting GetCshReserveTrnByReserveID, which sends a different
        ''' request type under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCshReserveTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCshReserveTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCshReserveTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateCshReserveTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnRequest) As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' No TransactionFlow attribute appears on UpdateMasterRatioFlagForProposeDeal or any other
        ''' operation, so a transaction on the calling side does not flow to the service. Two calls
        ''' made one after another are not atomic together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDeal", ReplyAction:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' The whole DownloadMaturityResponse must fit within the binding's receive quotas, such as
        ''' MaxReceivedMessageSize. A reply larger than the configured limit fails on the client
        ''' with an exception, even though the service produced it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadMaturityResponse
        
        ''' <summary>
        ''' DownloadMaturityProposeDeal shares a prefix with DownloadMaturity but nothing else at
        ''' the contract level: it has its own request type, Action and response. A change made to
        ''' one is not carried over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDeal", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealRequest) As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealResponse
        
        ''' <summary>
        ''' There are no asynchronous or Task-returning variants, so DownloadOmnibusMaturity and the
        ''' other calls block the calling thread for the full round trip. A caller that must stay
        ''' responsive has to issue them from another thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadOmnibusMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityResponse
        
        ''' <summary>
        ''' After a FaultException(Of ServiceFault) from DownloadAllSettledMaturity, the channel
        ''' stays usable for further calls. A CommunicationException leaves it Faulted instead, and
        ''' it must then be aborted and a new proxy or channel created before calling again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadAllSettledMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityResponse
        
        ''' <summary>
        ''' GetAllFoCash, like every operation, takes exactly one parameter, so any inputs travel
        ''' inside GetAllFoCashRequest. Adding an input means changing that type to match the
        ''' service, not adding parameters to this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetAllFoCash", ReplyAction:="http://tempuri.org/ICashService/GetAllFoCashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetAllFoCashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAllFoCash(ByVal request As PelnoVik.RS_ExcelReport.GetAllFoCashRequest) As PelnoVik.RS_ExcelReport.GetAllFoCashResponse
        
        ''' <summary>
        ''' ProtectionLevel is not set on DownloadPlacement or on any other operation here. Signing
        ''' and encryption therefore follow whatever the configured binding provides, and the
        ''' contract itself demands none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadPlacement", ReplyAction:="http://tempuri.org/ICashService/DownloadPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadPlacement(ByVal request As PelnoVik.RS_ExcelReport.DownloadPlacementRequest) As PelnoVik.RS_ExcelReport.DownloadPlacementResponse
        
        ''' <summary>
        ''' DeleteFoCshPositionTrnByID and CancelTradeFoCshPositionTrnByID take different request
        ''' types under different Actions. The compiler, through the request type, keeps a caller
        ''' from sending one where the other is meant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' Nothing in this contract detects a repeated CancelTradeFoCshPositionTrnByID request.
        ''' Whether sending the same request twice is harmless is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/EditPlacement", ReplyAction:="http://tempuri.org/ICashService/EditPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/EditPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function EditPlacement(ByVal request As PelnoVik.RS_ExcelReport.EditPlacementRequest) As PelnoVik.RS_ExcelReport.EditPlacementResponse
        
        ''' <summary>
        ''' Every operation declares the same ServiceFault type, so one Catch block for
        ''' FaultException(Of ServiceFault) can wrap GetOmnibusGroupingList and any neighbouring
        ''' call alike. The detail object is the only carrier of service-side error data in this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusGroupingList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusGroupingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusGroupingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListRequest) As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListResponse
        
        ''' <summary>
        ''' An operation added after GetOmnibusFundsList without its own XmlSerializerFormat
        ''' attribute would fall back to DataContractSerializer. Its messages would then be shaped
        ''' differently from all the others here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusFundsList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusFundsListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusFundsListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_ExcelReport.GetOmnibusFundsListRequest) As PelnoVik.RS_ExcelReport.GetOmnibusFundsListResponse
        
        ''' <summary>
        ''' ReverseCashMultipleEvent is one request/reply round trip. Whatever its request carries,
        ''' the caller receives exactly one response message or one fault for the whole call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseCashMultipleEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseCashMultipleEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseCashMultipleEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventRequest) As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventResponse
        
        ''' <summary>
        ''' AddCashReservation and AddBatchCashReservation use different request types and Actions.
        ''' A batch cannot be sent through AddCashReservation by filling its request differently,
        ''' because the method called fixes which operation the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function AddCashReservation(ByVal request As PelnoVik.RS_ExcelReport.AddCashReservationRequest) As PelnoVik.RS_ExcelReport.AddCashReservationResponse
        
        ''' <summary>
        ''' A fault from AddBatchCashReservation ends the whole call without an
        ''' AddBatchCashReservationResponse. The caller has only the ServiceFault detail to inspect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddBatchCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddBatchCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddBatchCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function AddBatchCashReservation(ByVal request As PelnoVik.RS_ExcelReport.AddBatchCashReservationRequest) As PelnoVik.RS_ExcelReport.AddBatchCashReservationResponse
        
        ''' <summary>
        ''' The listing returned by ListCashReservationTrn arrives in one message. Its size is
        ''' bounded by the binding's reader quotas as well as MaxReceivedMessageSize, so long arrays
        ''' or strings can exceed a quota before the overall message limit is reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ListCashReservationTrn", ReplyAction:="http://tempuri.org/ICashService/ListCashReservationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ListCashReservationTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ListCashReservationTrn(ByVal request As PelnoVik.RS_ExcelReport.ListCashReservationTrnRequest) As PelnoVik.RS_ExcelReport.ListCashReservationTrnResponse
        
        ''' <summary>
        ''' GetBankCharges declares no Name, so the operation name, the Action segment after
        ''' ICashService/ and the VB method name are the same text. Keeping them aligned lets the
        ''' contract be compared directly with the service's metadata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetBankCharges", ReplyAction:="http://tempuri.org/ICashService/GetBankChargesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetBankChargesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetBankCharges(ByVal request As PelnoVik.RS_ExcelReport.GetBankChargesRequest) As PelnoVik.RS_ExcelReport.GetBankChargesResponse
        
        ''' <summary>
        ''' The lower-case "to" and the trailing MJ are part of the Action strings and are used as
        ''' they stand. Changing either, even only in case, breaks dispatch, because Action matching
        ''' is an exact string comparison.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UploadBankChargestoMJ", ReplyAction:="http://tempuri.org/ICashService/UploadBankChargestoMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UploadBankChargestoMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_ExcelReport.UploadBankChargestoMJRequest) As PelnoVik.RS_ExcelReport.UploadBankChargestoMJResponse
        
        ''' <summary>
        ''' The N in GetCashCurrentHoldingByFundNTradeDate is used as it stands, as in
        ''' GetCashFlowTrnByBizDateNStockCurr. Names here are wire identifiers and are copied
        ''' exactly into Action, ReplyAction and the fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateResponse
        
        ''' <summary>
        ''' GetFRXTrnListing and ReverseFRXEvent are independent calls at the contract level, with
        ''' no session or initiating flag linking them. Each may be invoked alone or in either
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFRXTrnListing", ReplyAction:="http://tempuri.org/ICashService/GetFRXTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFRXTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFRXTrnListing(ByVal request As PelnoVik.RS_ExcelReport.GetFRXTrnListingRequest) As PelnoVik.RS_ExcelReport.GetFRXTrnListingResponse
        
        ''' <summary>
        ''' The Action strings for ReverseFRXEvent keep FRX in capitals. SOAP Action matching is
        ''' case-sensitive even though VB identifiers are not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseFRXEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseFRXEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseFRXEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_ExcelReport.ReverseFRXEventRequest) As PelnoVik.RS_ExcelReport.ReverseFRXEventResponse
        
        ''' <summary>
        ''' The repeated Reverse in ReverseReverseRepoRecord is part of the operation name and is
        ''' kept in all three Action strings exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecord", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseRepoRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordRequest) As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseBondView", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseBondViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseBondViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_ExcelReport.ReverseReverseBondViewRequest) As PelnoVik.RS_ExcelReport.ReverseReverseBondViewResponse
        
        ''' <summary>
        ''' BBBC is used as it stands. Like every operation here, ReverseRepoCreateBBBC has no
        ''' IsOneWay flag, so it waits for ReverseRepoCreateBBBCResponse and reports failure through
        ''' a ServiceFault or an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBC", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCResponse
        
        ''' <summary>
        ''' ReverseRepoUpdateThreshold shares the ReverseRepo prefix with ReverseRepoCreateBBBC but
        ''' no state in this contract. A ServiceFault from one leaves the channel usable for the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThreshold", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdResponse
        
        ''' <summary>
        ''' The q-prefixed parts, such as EditqEventTrxID, are part of the operation name and are
        ''' copied unchanged into every Action string. Tools that tidy identifiers must not alter
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDResponse
        
        ''' <summary>
        ''' GetPositionTrnByqTrnCodeqMasterID differs from GetPositionTrnbyTrnCodeFundCodeTradeDate
        ''' in the case of By as well as in its other parts. Both spellings must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterID", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDResponse
        
        ''' <summary>
        ''' GetMarginByqFacilityID and GetMarginByEditqEventTrxID return different response types,
        ''' each declared separately, so values of one cannot be assigned to the other even where
        ''' their contents look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByqFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByqFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByqFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetMarginByqFacilityID(ByVal request As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDRequest) As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDResponse
        
        ''' <summary>
        ''' ReverseMargin and ReverseMarginByFacilityID are separate operations with separate
        ''' Actions and request types. The method called, not what the request contains, fixes which
        ''' one the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMargin", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseMargin(ByVal request As PelnoVik.RS_ExcelReport.ReverseMarginRequest) As PelnoVik.RS_ExcelReport.ReverseMarginResponse
        
        ''' <summary>
        ''' No transaction flows into ReverseMarginByFacilityID. If a caller pairs it with other
        ''' calls and one of them faults, nothing in this contract rolls back the earlier ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityID", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDResponse
        
        ''' <summary>
        ''' GetUpliftmentListing has no link to executeUpliftProcess at the contract level. Their
        ''' names differ in spelling and case, and each keeps its own Action strings exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetUpliftmentListing", ReplyAction:="http://tempuri.org/ICashService/GetUpliftmentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetUpliftmentListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetUpliftmentListing(ByVal request As PelnoVik.RS_ExcelReport.GetUpliftmentListingRequest) As PelnoVik.RS_ExcelReport.GetUpliftmentListingResponse
        
        ''' <summary>
        ''' The lower-case "by" in GetTransactionbyqEventTrxID differs from the By in
        ''' GetMarginByqFacilityID. Each spelling must be kept, because a change in case alone
        ''' yields an Action the service does not recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDResponse
        
        ''' <summary>
        ''' UpdateFacilityTrn returns a response message like every call here. A caller that needs
        ''' to confirm the update must wait for it, since a timeout leaves the outcome unknown on
        ''' the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateFacilityTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateFacilityTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateFacilityTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateFacilityTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateFacilityTrnRequest) As PelnoVik.RS_ExcelReport.UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' The fault declared for GetFacilitybyFacilityID uses the same Name and Namespace as every
        ''' other operation. A change to those values must be made in each FaultContract attribute
        ''' in this interface, not just once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDResponse
        
        ''' <summary>
        ''' "Norrotor" is part of the server's operation name and is used as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorResponse
        
        ''' <summary>
        ''' Same naming rule as GetCshMaturityForNorrotor: the Action text must be kept exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorResponse
        
        ''' <summary>
        ''' The lower-case "by" must stay as written in all three Action strings. The method name
        ''' and the Action text match letter for letter, which makes a mismatch easy to spot against
        ''' service metadata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SellBA", ReplyAction:="http://tempuri.org/ICashService/SellBAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SellBAServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SellBA(ByVal request As PelnoVik.RS_ExcelReport.SellBARequest) As PelnoVik.RS_ExcelReport.SellBAResponse
        
        ''' <summary>
        ''' CancelCashReservation is declared apart from AddCashReservation and
        ''' AddBatchCashReservation, but declaration order has no effect. Operations are matched by
        ''' Action, so new ones can be added at any position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelCashReservation", ReplyAction:="http://tempuri.org/ICashService/CancelCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CancelCashReservation(ByVal request As PelnoVik.RS_ExcelReport.CancelCashReservationRequest) As PelnoVik.RS_ExcelReport.CancelCashReservationResponse
        
    End Interface
    
End Namespace
