' Defines the client-side WCF contract for a remote cash service called over SOAP. Each function
' stands for one remote operation that takes one request wrapper object and returns one response
' wrapper object. A proxy or channel built on this interface sends each request with the
' operation's Action string as its SOAP action, and the service chooses the operation by that
' string, not by the VB function name. Every operation declares the same ServiceFault detail type
' and uses XmlSerializer, with faults serialized the same way. No operation is marked as
' initiating or terminating a session, so the contract requires no call order.
Option Strict On
Option Explicit On


Namespace RS_RadarDerivative
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of a client endpoint in the application
    ''' configuration. It uses the short "RS_RadarDerivative.ICashService" form, not the full
    ''' PelnoVik.RS_RadarDerivative namespace. If either side is renamed alone, creating the
    ''' client fails because no matching endpoint is found. GeneratedCodeAttribute marks this as
    ''' tool output built from service metadata. Refreshing the service reference rewrites the file
    ''' and drops any hand edits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarDerivative.ICashService")>  _
    Public Interface ICashService
        
        ''' <summary>
        ''' Each Action and ReplyAction pair is the operation's identity on the wire. The request
        ''' carries the Action, and the reply carries the same text with "Response" appended.
        ''' Renaming the VB function leaves dispatch intact, but editing the Action means it no
        ''' longer matches the operation on the service side. A ServiceFault sent by the service
        ''' reaches the caller as FaultException(Of ServiceFault). A fault of any other shape
        ''' arrives without that typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeResponse
        
        ''' <summary>
        ''' This lookup has its own Action and its own request and response types, so it is a
        ''' separate operation from the stock-code lookup above even though both share the fault and
        ''' serializer settings. The repeated word in the fault Action comes from appending "Fault"
        ''' to the fault name. It is part of the string the service sends and stays exactly as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeResponse
        
        ''' <summary>
        ''' The fault Action here is split over two source lines and joined with the &amp; operator
        ''' into one constant string. The join must reproduce the text exactly, so no space or other
        ''' character may be added at the break.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturity", ReplyAction:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        ''' <summary>
        ''' As a request-reply call, this returns only when the reply or a fault arrives. A
        ''' client-side timeout only ends the wait. It says nothing about whether the service
        ''' completed the work, so a caller that retries after a timeout may send the same request
        ''' twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ExecuteProposeDeal", ReplyAction:="http://tempuri.org/ICashService/ExecuteProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ExecuteProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.ExecuteProposeDealRequest) As PelnoVik.RS_RadarDerivative.ExecuteProposeDealResponse
        
        ''' <summary>
        ''' The function name and its Action both begin with a lowercase letter. Dispatch compares
        ''' the Action text exactly, so the lowercase start must stay in the strings even if the VB
        ''' name is restyled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeUpliftProcess", ReplyAction:="http://tempuri.org/ICashService/executeUpliftProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/executeUpliftProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeUpliftProcess(ByVal request As PelnoVik.RS_RadarDerivative.executeUpliftProcessRequest) As PelnoVik.RS_RadarDerivative.executeUpliftProcessResponse
        
        ''' <summary>
        ''' VB treats member names without regard to case, so callers may write
        ''' ExecuteQuickCashAdjustment and still reach this function. The Action literal is not
        ''' affected by that and keeps its lowercase start.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeQuickCashAdjustment", ReplyAction:="http://tempuri.org/ICashService/executeQuickCashAdjustmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/executeQuickCashAdjustmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentRequest) As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' Because of XmlSerializerFormat, the request and response types are written and read by
        ''' XmlSerializer. Only their public read-write fields and properties travel, and each type
        ''' needs a public parameterless constructor. If the request carries a DateTime, its Kind
        ''' changes the serialized text: a Utc value is written with a Z suffix, a Local value with
        ''' an offset, and an Unspecified value with neither.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurr", ReplyAction:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrResponse
        
        ''' <summary>
        ''' The result comes back either as a response object or as a fault, so callers must handle
        ''' both paths. A response can arrive even when the service-side update did not do what the
        ''' caller expected, since the contract does not state what the response reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCashFlowTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCashFlowTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCashFlowTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnResponse
        
        ''' <summary>
        ''' Under XmlSerializer, element names in the message come from the wrapper types' member
        ''' names unless attributes on those types override them. Renaming a property on the request
        ''' or response type therefore changes the XML and can break the exchange with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFoCshBankDetail", ReplyAction:="http://tempuri.org/ICashService/GetFoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetFoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException. A caller catching both must
        ''' catch the generic type first, or the typed detail is never seen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveFundBankDetail", ReplyAction:="http://tempuri.org/ICashService/SaveFundBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/SaveFundBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFundBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.SaveFundBankDetailRequest) As PelnoVik.RS_RadarDerivative.SaveFundBankDetailResponse
        
        ''' <summary>
        ''' Transport problems do not come back as ServiceFault. They surface as
        ''' CommunicationException or TimeoutException. After such an error the channel is faulted,
        ''' and it must be aborted rather than closed before a new one is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveCapTrn", ReplyAction:="http://tempuri.org/ICashService/SaveCapTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/SaveCapTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveCapTrn(ByVal request As PelnoVik.RS_RadarDerivative.SaveCapTrnRequest) As PelnoVik.RS_RadarDerivative.SaveCapTrnResponse
        
        ''' <summary>
        ''' The contract does not show whether an unknown ID yields an empty response or a
        ''' ServiceFault. Callers of this lookup should be ready for either.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveID", ReplyAction:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDResponse
        
        ''' <summary>
        ''' A read through GetCshReserveTrnByReserveID followed by this update is two independent
        ''' calls. No transaction-flow attribute appears on either, so the contract does nothing to
        ''' hold the record unchanged between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCshReserveTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCshReserveTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCshReserveTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshReserveTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' This operation and ExecuteProposeDeal are unrelated as far as the contract goes. Any
        ''' order in which they must run is up to the caller, and a failure of one does not undo the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDeal", ReplyAction:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' The whole result returns in one response message, so the binding's configured limits,
        ''' such as the maximum received message size, cap how much can be downloaded in a single
        ''' call. An oversize reply fails on the client rather than being cut short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadMaturityResponse
        
        ''' <summary>
        ''' This Action shares a prefix with DownloadMaturity, but dispatch compares the whole
        ''' string, so the two never collide. Each has its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDeal", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealRequest) As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealResponse
        
        ''' <summary>
        ''' The operations with "Omnibus" in their names share only that part of the name. Each has
        ''' its own Action and wrapper types, and nothing in the contract links their results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadOmnibusMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityResponse
        
        ''' <summary>
        ''' Even an operation whose name suggests it takes no filter still requires a request
        ''' object. What the request carries is defined by its type, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadAllSettledMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityResponse
        
        ''' <summary>
        ''' The response type is specific to this operation. Its results cannot be passed where
        ''' another operation's response type is expected, even when the two carry similar rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetAllFoCash", ReplyAction:="http://tempuri.org/ICashService/GetAllFoCashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetAllFoCashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFoCash(ByVal request As PelnoVik.RS_RadarDerivative.GetAllFoCashRequest) As PelnoVik.RS_RadarDerivative.GetAllFoCashResponse
        
        ''' <summary>
        ''' This, EditPlacement, BatchPlacementReversal and BatchPlacementChecking are four separate
        ''' operations with separate Actions. The contract defines no sequence among them, so any
        ''' workflow order lives in the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadPlacement", ReplyAction:="http://tempuri.org/ICashService/DownloadPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DownloadPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadPlacement(ByVal request As PelnoVik.RS_RadarDerivative.DownloadPlacementRequest) As PelnoVik.RS_RadarDerivative.DownloadPlacementResponse
        
        ''' <summary>
        ''' Deleting and cancelling by ID are distinct Actions with distinct request types. The
        ''' contract treats them as unrelated operations, and choosing between them is left to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' The Action text for this operation mixes "CancelTrade" with the same
        ''' "FoCshPositionTrnByID" tail as the delete call. Both must stay byte-for-byte as they are
        ''' to keep reaching their separate service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' A failed edit comes back as a ServiceFault or as a transport exception, not as a changed
        ''' response type. Callers that display results must check for faults before reading the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/EditPlacement", ReplyAction:="http://tempuri.org/ICashService/EditPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/EditPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditPlacement(ByVal request As PelnoVik.RS_RadarDerivative.EditPlacementRequest) As PelnoVik.RS_RadarDerivative.EditPlacementResponse
        
        ''' <summary>
        ''' The list comes inside the response wrapper, not as a bare collection. An empty result is
        ''' carried in that wrapper, and its exact form depends on the response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusGroupingList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusGroupingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusGroupingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListRequest) As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListResponse
        
        ''' <summary>
        ''' This has the same request-reply and fault behaviour as the grouping list above but its
        ''' own Action. Swapping the two request types compiles nowhere, because each function's
        ''' parameter type is distinct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusFundsList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusFundsListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusFundsListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListRequest) As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListResponse
        
        ''' <summary>
        ''' All the values for this reversal travel in the single request object. The contract does
        ''' not show whether the service applies them all or none when one fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseCashMultipleEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseCashMultipleEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseCashMultipleEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventRequest) As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventResponse
        
        ''' <summary>
        ''' This is one round trip for the whole batch. A timeout here leaves the caller unable to
        ''' tell from the contract how much of the batch the service processed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/BatchPlacementReversal", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/BatchPlacementReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchPlacementReversal(ByVal request As PelnoVik.RS_RadarDerivative.BatchPlacementReversalRequest) As PelnoVik.RS_RadarDerivative.BatchPlacementReversalResponse
        
        ''' <summary>
        ''' This is the single-item form, with its own Action, next to AddBatchCashReservation. Both
        ''' share fault handling, but their request types differ, so items cannot be passed from one
        ''' to the other without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/AddCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.AddCashReservationRequest) As PelnoVik.RS_RadarDerivative.AddCashReservationResponse
        
        ''' <summary>
        ''' The batch variant sends many items in one message. Large batches are bounded by the same
        ''' configured message-size limits as the download operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddBatchCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddBatchCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/AddBatchCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBatchCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.AddBatchCashReservationRequest) As PelnoVik.RS_RadarDerivative.AddBatchCashReservationResponse
        
        ''' <summary>
        ''' Reservations added through the two Add operations and cancelled through
        ''' CancelCashReservation are read back here, but each is a separate call. The contract does
        ''' not guarantee that a list fetched right after an add already shows it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ListCashReservationTrn", ReplyAction:="http://tempuri.org/ICashService/ListCashReservationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ListCashReservationTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListCashReservationTrn(ByVal request As PelnoVik.RS_RadarDerivative.ListCashReservationTrnRequest) As PelnoVik.RS_RadarDerivative.ListCashReservationTrnResponse
        
        ''' <summary>
        ''' This read has its own Action and wrapper types. Its result is not tied by the contract
        ''' to the upload call that follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetBankCharges", ReplyAction:="http://tempuri.org/ICashService/GetBankChargesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetBankChargesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankCharges(ByVal request As PelnoVik.RS_RadarDerivative.GetBankChargesRequest) As PelnoVik.RS_RadarDerivative.GetBankChargesResponse
        
        ''' <summary>
        ''' The Action has a lowercase "to" in the middle, and that casing is part of the matched
        ''' string. The upload is a separate call from GetBankCharges, so any data read first is
        ''' sent again inside this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UploadBankChargestoMJ", ReplyAction:="http://tempuri.org/ICashService/UploadBankChargestoMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/UploadBankChargestoMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJRequest) As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJResponse
        
        ''' <summary>
        ''' The name uses "N" as a separator between the two criteria, and that spelling appears in
        ''' the Action unchanged. If the trade date travels as a DateTime, the Kind rule noted for
        ''' GetCashFlowTrnByBizDateNStockCurr applies here too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateResponse
        
        ''' <summary>
        ''' This listing and ReverseFRXEvent below are independent operations. A record read here
        ''' and then reversed involves two round trips with nothing in the contract tying them
        ''' together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFRXTrnListing", ReplyAction:="http://tempuri.org/ICashService/GetFRXTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetFRXTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFRXTrnListing(ByVal request As PelnoVik.RS_RadarDerivative.GetFRXTrnListingRequest) As PelnoVik.RS_RadarDerivative.GetFRXTrnListingResponse
        
        ''' <summary>
        ''' This reversal has its own Action and request type and shares only the common fault
        ''' handling with the other reverse operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseFRXEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseFRXEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseFRXEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseFRXEventRequest) As PelnoVik.RS_RadarDerivative.ReverseFRXEventResponse
        
        ''' <summary>
        ''' The doubled word "Reverse" is part of both the function name and the Action. Collapsing
        ''' it to one would send an Action the service does not recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecord", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseRepoRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordRequest) As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordResponse
        
        ''' <summary>
        ''' The same doubled "Reverse" appears here and likewise must stay in the Action exactly as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseBondView", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseBondViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseBondViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewRequest) As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewResponse
        
        ''' <summary>
        ''' The uppercase letters at the end of the name appear in the Action unchanged. Dispatch
        ''' needs them as written, with the same casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBC", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCResponse
        
        ''' <summary>
        ''' This is a separate update call with no transaction flow declared. A caller pairing it
        ''' with ReverseRepoCreateBBBC gets no atomicity from the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThreshold", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdResponse
        
        ''' <summary>
        ''' The lowercase "q" inside the name is part of the Action and must be kept as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDResponse
        
        ''' <summary>
        ''' The name and Action contain two lowercase "q" markers. Both must stay as written for the
        ''' call to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterID", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDResponse
        
        ''' <summary>
        ''' This lookup and ReverseMarginByFacilityID below both use a facility ID, but they are
        ''' separate operations with separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByqFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByqFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByqFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByqFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDRequest) As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDResponse
        
        ''' <summary>
        ''' This has its own Action next to the by-facility variant below. The contract does not say
        ''' how the two scopes of reversal differ, only that they are distinct calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMargin", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMargin(ByVal request As PelnoVik.RS_RadarDerivative.ReverseMarginRequest) As PelnoVik.RS_RadarDerivative.ReverseMarginResponse
        
        ''' <summary>
        ''' A single call reverses by facility ID. Any failure comes back as a ServiceFault or a
        ''' transport exception, and the contract does not state what was already reversed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityID", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDResponse
        
        ''' <summary>
        ''' The listing returns inside its response wrapper. It has no declared link to
        ''' executeUpliftProcess, which is a separate call with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetUpliftmentListing", ReplyAction:="http://tempuri.org/ICashService/GetUpliftmentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetUpliftmentListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpliftmentListing(ByVal request As PelnoVik.RS_RadarDerivative.GetUpliftmentListingRequest) As PelnoVik.RS_RadarDerivative.GetUpliftmentListingResponse
        
        ''' <summary>
        ''' Unlike most operations here, "by" is lowercase in this name and Action. The exact casing
        ''' must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDResponse
        
        ''' <summary>
        ''' This also uses lowercase "by". It shares fault and serializer settings with the event-ID
        ''' lookup but is a distinct operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyGroupID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyGroupIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionbyGroupID(ByVal request As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDRequest) As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDResponse
        
        ''' <summary>
        ''' This update and GetFacilitybyFacilityID below are separate round trips. Nothing in the
        ''' contract keeps the facility unchanged between a read and this write.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateFacilityTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateFacilityTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/UpdateFacilityTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFacilityTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' The lowercase "by" appears here as well and stays as written in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDResponse
        
        ''' <summary>
        ''' "Norrotor" is part of the Action and must be spelled exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorResponse
        
        ''' <summary>
        ''' This call pairs with GetCshMaturityForNorrotor by name only. The two replies come from
        ''' separate exchanges.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorResponse
        
        ''' <summary>
        ''' The lowercase "by" and the run of joined criteria names form one Action string.
        ''' Splitting or reformatting it would break dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        ''' <summary>
        ''' This is a short Action whose uppercase ending must be kept. Like the other operations,
        ''' it returns only after the reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SellBA", ReplyAction:="http://tempuri.org/ICashService/SellBAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/SellBAServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SellBA(ByVal request As PelnoVik.RS_RadarDerivative.SellBARequest) As PelnoVik.RS_RadarDerivative.SellBAResponse
        
        ''' <summary>
        ''' This call is separate from AddCashReservation and AddBatchCashReservation. Cancelling
        ''' something not yet visible through ListCashReservationTrn is handled on the service side,
        ''' and the contract does not describe that case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelCashReservation", ReplyAction:="http://tempuri.org/ICashService/CancelCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/CancelCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.CancelCashReservationRequest) As PelnoVik.RS_RadarDerivative.CancelCashReservationResponse
        
        ''' <summary>
        ''' This operation and BatchPlacementReversal both take batch requests but are separate
        ''' operations. The contract requires neither to be called before the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/BatchPlacementChecking", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementCheckingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/BatchPlacementCheckingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchPlacementChecking(ByVal request As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingRequest) As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingResponse
        
        ''' <summary>
        ''' The Action is the function name in uppercase letters followed by "UploadChecking", and
        ''' it must match exactly. Like every operation in this interface, it uses the shared
        ''' ServiceFault detail and XmlSerializer for both messages and faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AMLTOMSUploadChecking", ReplyAction:="http://tempuri.org/ICashService/AMLTOMSUploadCheckingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarDerivative.ServiceFault), Action:="http://tempuri.org/ICashService/AMLTOMSUploadCheckingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AMLTOMSUploadChecking(ByVal request As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingRequest) As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingResponse
        
    End Interface
    
End Namespace
