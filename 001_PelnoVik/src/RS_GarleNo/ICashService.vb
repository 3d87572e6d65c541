' Declares the client-side WCF contract for a remote cash service: each method sends one request
' object as a SOAP message and, because no operation is marked IsOneWay, blocks until the matching
' response object or a fault returns. Callers obtain an implementation from WCF, such as a
' ChannelFactory(Of ICashService) or a ClientBase proxy bound to the configured endpoint. The
' interface holds no state, and its operations declare no required call order. Every operation
' uses XmlSerializer for messages and faults and declares the same ServiceFault detail, so service
' errors can be handled uniformly by catching FaultException(Of ServiceFault).
Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' Client-side contract for the cash service. ConfigurationName is the contract name the
    ''' endpoint element in the application config must give, so the config reads
    ''' RS_GarleNo.ICashService and not the full VB namespace of this interface. Renaming the VB
    ''' namespace or the interface leaves that name unchanged, but editing the attribute breaks the
    ''' link to the config. No Namespace is set on the contract, so the default service namespace
    ''' applies, which is why every Action below shares one prefix. The service must use that same
    ''' namespace or no call will be dispatched. The GeneratedCode attribute marks this file as tool
    ''' output built from the service metadata, so updating the service reference replaces anything
    ''' edited here by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.ICashService")>  _
    Public Interface ICashService
        
        ''' <summary>
        ''' The three attributes on each operation set how it appears on the wire. The service
        ''' routes a message by the Action in its SOAP header, and that match is exact and
        ''' case-sensitive. ReplyAction is the Action with Response appended, and the fault Action
        ''' appends ServiceFaultFault, which gives GetCashHoldingByStockCodeServiceFaultFault here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeResponse
        
        ''' <summary>
        ''' Long literals are split with &amp; and line continuations only to keep lines short. VB
        ''' joins constant strings at compile time, so GetMissOutMaturedCshHoldingToGenerateMatur
        ''' &amp; ity forms the full operation name. A character dropped or added at a split point
        ''' changes the Action, and the message then no longer matches the service's operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMatur"& _ 
            "ity", ReplyAction:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
            "yServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        ''' <summary>
        ''' FaultContract gives the service a typed error channel. A SOAP fault whose detail element
        ''' is named ServiceFault in the given namespace is deserialized into a ServiceFault and
        ''' raised as FaultException(Of ServiceFault). A fault whose detail does not match arrives
        ''' as a plain FaultException, so handlers should catch both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ExecuteProposeDeal", ReplyAction:="http://tempuri.org/ICashService/ExecuteProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ExecuteProposeDealServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteProposeDeal(ByVal request As PelnoVik.RS_GarleNo.ExecuteProposeDealRequest) As PelnoVik.RS_GarleNo.ExecuteProposeDealResponse
        
        ''' <summary>
        ''' The Action keeps the lower-case first letter of executeUpliftProcess. VB identifiers are
        ''' case-insensitive, so recasing the method still compiles. SOAP actions, however, compare
        ''' case-sensitively, and recasing the string in this attribute would stop the service from
        ''' recognising the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeUpliftProcess", ReplyAction:="http://tempuri.org/ICashService/executeUpliftProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeUpliftProcessServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeUpliftProcess(ByVal request As PelnoVik.RS_GarleNo.executeUpliftProcessRequest) As PelnoVik.RS_GarleNo.executeUpliftProcessResponse
        
        ''' <summary>
        ''' executeQuickCashAdjustment also starts in lower case, and all three of its action
        ''' strings come from one base: the base itself, base plus Response, and base plus
        ''' ServiceFaultFault. When editing, keep all three consistent with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeQuickCashAdjustment", ReplyAction:="http://tempuri.org/ICashService/executeQuickCashAdjustmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeQuickCashAdjustmentServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentRequest) As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes this operation use XmlSerializer instead of the default
        ''' DataContractSerializer, so the request and response types are mapped by their public
        ''' members and XML attributes. SupportFaults:=True extends this to the ServiceFault detail,
        ''' which would otherwise be read with the data-contract serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurr", ReplyAction:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrResponse
        
        ''' <summary>
        ''' Besides ServiceFault, a call can fail with CommunicationException when the transport
        ''' breaks, or with TimeoutException when the binding's send timeout passes. Neither
        ''' exception carries a ServiceFault. The channel may then be Faulted, and it must be
        ''' aborted and replaced, not reused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCashFlowTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCashFlowTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCashFlowTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateCashFlowTrnRequest) As PelnoVik.RS_GarleNo.UpdateCashFlowTrnResponse
        
        ''' <summary>
        ''' The values sent and received for GetFoCshBankDetail live in the public members of
        ''' GetFoCshBankDetailRequest and GetFoCshBankDetailResponse. XmlSerializer turns those
        ''' members into the message body, and the method itself always takes exactly one argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFoCshBankDetail", ReplyAction:="http://tempuri.org/ICashService/GetFoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFoCshBankDetailServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_GarleNo.GetFoCshBankDetailRequest) As PelnoVik.RS_GarleNo.GetFoCshBankDetailResponse
        
        ''' <summary>
        ''' Even an operation named Save returns a response, because the contract is request-reply.
        ''' SaveFundBankDetail returns only after SaveFundBankDetailResponse or a fault arrives, so
        ''' the caller learns of a service-side failure from this call itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveFundBankDetail", ReplyAction:="http://tempuri.org/ICashService/SaveFundBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveFundBankDetailServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFundBankDetail(ByVal request As PelnoVik.RS_GarleNo.SaveFundBankDetailRequest) As PelnoVik.RS_GarleNo.SaveFundBankDetailResponse
        
        ''' <summary>
        ''' No operation declares TransactionFlow, so no ambient transaction is carried to the
        ''' service. As far as this contract goes, SaveCapTrn and any call made after it succeed or
        ''' fail independently of each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveCapTrn", ReplyAction:="http://tempuri.org/ICashService/SaveCapTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveCapTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveCapTrn(ByVal request As PelnoVik.RS_GarleNo.SaveCapTrnRequest) As PelnoVik.RS_GarleNo.SaveCapTrnResponse
        
        ''' <summary>
        ''' Operations are matched by Action, not by their position in the interface. Reordering the
        ''' declarations, or regenerating them in a different order, does not change how calls are
        ''' routed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveID", ReplyAction:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDResponse
        
        ''' <summary>
        ''' Every Action in a contract must be unique, and WCF rejects the contract when the channel
        ''' is built if two operations share one. A copied operation block therefore needs all three
        ''' of its strings changed along with the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCshReserveTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCshReserveTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCshReserveTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshReserveTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateCshReserveTrnRequest) As PelnoVik.RS_GarleNo.UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' The split joins UpdateMasterRatioFlagForProposeDealServiceFault and Fault into
        ''' ...ServiceFaultFault. The doubled Fault matches the base-plus-ServiceFaultFault pattern
        ''' used by every fault Action here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDeal", ReplyAction:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' Whatever DownloadMaturity returns travels in one DownloadMaturityResponse message,
        ''' capped by the binding's maxReceivedMessageSize. A larger reply fails on the client with
        ''' a communication error rather than with a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadMaturityRequest) As PelnoVik.RS_GarleNo.DownloadMaturityResponse
        
        ''' <summary>
        ''' Here the fault Action is written as a literal followed by a continuation. Its joined
        ''' value is DownloadMaturityProposeDealServiceFaultFault, which follows the same suffix
        ''' pattern as the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDeal", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDealServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealRequest) As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealResponse
        
        ''' <summary>
        ''' The fault Namespace is a data-contract-style namespace, distinct from the default one
        ''' used in the Actions. The ServiceFault detail element is expected in that namespace,
        ''' while the operation itself is addressed in the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadOmnibusMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityRequest) As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityResponse
        
        ''' <summary>
        ''' Name:="ServiceFault" sets the expected detail element name explicitly. The GetType
        ''' argument only chooses which client class that detail is deserialized into.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadAllSettledMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityRequest) As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityResponse
        
        ''' <summary>
        ''' Each call blocks its thread until the reply arrives, so calling GetAllFoCash from a UI
        ''' thread freezes the UI for the whole round trip. The contract declares no Begin/End or
        ''' Task-returning variants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetAllFoCash", ReplyAction:="http://tempuri.org/ICashService/GetAllFoCashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetAllFoCashServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFoCash(ByVal request As PelnoVik.RS_GarleNo.GetAllFoCashRequest) As PelnoVik.RS_GarleNo.GetAllFoCashResponse
        
        ''' <summary>
        ''' XmlSerializer builds the response object from the reply body. Members that are absent
        ''' from the reply keep whatever defaults the response type gives them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadPlacement", ReplyAction:="http://tempuri.org/ICashService/DownloadPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadPlacementServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadPlacement(ByVal request As PelnoVik.RS_GarleNo.DownloadPlacementRequest) As PelnoVik.RS_GarleNo.DownloadPlacementResponse
        
        ''' <summary>
        ''' If the reply is lost after the service has acted, the client sees a timeout or
        ''' communication error. This contract gives no way to tell whether the deletion happened,
        ''' and a retry resends the same request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' The split joins CancelTradeFoCshPositionTrnByIDServiceFaultFau and lt into
        ''' CancelTradeFoCshPositionTrnByIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' Every operation uses the same ServiceFault detail, so a handler catching
        ''' FaultException(Of ServiceFault) cannot tell from the type alone that EditPlacement
        ''' failed. The call site has to supply that context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/EditPlacement", ReplyAction:="http://tempuri.org/ICashService/EditPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/EditPlacementServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditPlacement(ByVal request As PelnoVik.RS_GarleNo.EditPlacementRequest) As PelnoVik.RS_GarleNo.EditPlacementResponse
        
        ''' <summary>
        ''' GetOmnibusGroupingList takes no paging arguments at contract level. Any filtering
        ''' travels inside its request object, and the whole result arrives in one reply, subject to
        ''' the binding's size quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusGroupingList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusGroupingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusGroupingListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_GarleNo.GetOmnibusGroupingListRequest) As PelnoVik.RS_GarleNo.GetOmnibusGroupingListResponse
        
        ''' <summary>
        ''' XmlSerializer needs each request and response type to have a public parameterless
        ''' constructor and public read/write members. A change that breaks this fails when the
        ''' operation's serializer is built, not at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusFundsList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusFundsListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusFundsListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_GarleNo.GetOmnibusFundsListRequest) As PelnoVik.RS_GarleNo.GetOmnibusFundsListResponse
        
        ''' <summary>
        ''' A ServiceFault is an ordinary reply from the service, so after ReverseCashMultipleEvent
        ''' raises one, the channel stays usable. This differs from the transport failures, which
        ''' fault the channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseCashMultipleEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseCashMultipleEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseCashMultipleEventServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseCashMultipleEventRequest) As PelnoVik.RS_GarleNo.ReverseCashMultipleEventResponse
        
        ''' <summary>
        ''' AddCashReservation and AddBatchCashReservation have separate request types and Actions,
        ''' so the service sees them as distinct operations. Which one runs is decided by the
        ''' request object the caller builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddCashReservationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCashReservation(ByVal request As PelnoVik.RS_GarleNo.AddCashReservationRequest) As PelnoVik.RS_GarleNo.AddCashReservationResponse
        
        ''' <summary>
        ''' A batch request is sent as a single message, so its whole size counts against the
        ''' service's receive quota. A batch too large for the binding is rejected before the
        ''' service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddBatchCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddBatchCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddBatchCashReservationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBatchCashReservation(ByVal request As PelnoVik.RS_GarleNo.AddBatchCashReservationRequest) As PelnoVik.RS_GarleNo.AddBatchCashReservationResponse
        
        ''' <summary>
        ''' Operations that read data, such as ListCashReservationTrn, use the same request-reply
        ''' SOAP exchange and XmlSerializer format as updates. Nothing marks them as read-only, so
        ''' the binding applies no caching to them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ListCashReservationTrn", ReplyAction:="http://tempuri.org/ICashService/ListCashReservationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ListCashReservationTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListCashReservationTrn(ByVal request As PelnoVik.RS_GarleNo.ListCashReservationTrnRequest) As PelnoVik.RS_GarleNo.ListCashReservationTrnResponse
        
        ''' <summary>
        ''' GetBankCharges and UploadBankChargestoMJ use different request and response types.
        ''' Nothing in the contract passes the result of one into the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetBankCharges", ReplyAction:="http://tempuri.org/ICashService/GetBankChargesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetBankChargesServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankCharges(ByVal request As PelnoVik.RS_GarleNo.GetBankChargesRequest) As PelnoVik.RS_GarleNo.GetBankChargesResponse
        
        ''' <summary>
        ''' The Action keeps the exact casing of UploadBankChargestoMJ, including the lower-case to.
        ''' Correcting that spelling in the attribute alone would stop the service from matching the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UploadBankChargestoMJ", ReplyAction:="http://tempuri.org/ICashService/UploadBankChargestoMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UploadBankChargestoMJServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_GarleNo.UploadBankChargestoMJRequest) As PelnoVik.RS_GarleNo.UploadBankChargestoMJResponse
        
        ''' <summary>
        ''' The split joins GetCashCurrentHoldingByFundNTradeDateService and FaultFault into the
        ''' same base-plus-ServiceFaultFault value used elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateResponse
        
        ''' <summary>
        ''' One WCF channel for this contract can be shared across threads for concurrent calls such
        ''' as GetFRXTrnListing. However, a failure that faults the channel affects every caller
        ''' holding that instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFRXTrnListing", ReplyAction:="http://tempuri.org/ICashService/GetFRXTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFRXTrnListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFRXTrnListing(ByVal request As PelnoVik.RS_GarleNo.GetFRXTrnListingRequest) As PelnoVik.RS_GarleNo.GetFRXTrnListingResponse
        
        ''' <summary>
        ''' ReverseFRXEvent, ReverseCashMultipleEvent, ReverseMargin and the other operations whose
        ''' names begin with Reverse each have their own Action and request type. The service
        ''' therefore receives them as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseFRXEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseFRXEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseFRXEventServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseFRXEventRequest) As PelnoVik.RS_GarleNo.ReverseFRXEventResponse
        
        ''' <summary>
        ''' The doubled word in ReverseReverseRepoRecord is part of the operation name and appears
        ''' identically in all three action strings. It has to stay exactly as is to match the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecord", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseRepoRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecordServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordRequest) As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordResponse
        
        ''' <summary>
        ''' The FaultContract here also adds ReverseReverseBondViewServiceFaultFault to the
        ''' operation's description, so tools reading this contract see ServiceFault as the declared
        ''' error for this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseBondView", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseBondViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseBondViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_GarleNo.ReverseReverseBondViewRequest) As PelnoVik.RS_GarleNo.ReverseReverseBondViewResponse
        
        ''' <summary>
        ''' An exception that the service does not turn into a ServiceFault reaches the client as a
        ''' generic FaultException. How much detail that exception carries depends on the service's
        ''' IncludeExceptionDetailInFaults setting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBC", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCResponse
        
        ''' <summary>
        ''' The binding's sendTimeout covers the whole round trip of ReverseRepoUpdateThreshold. A
        ''' slow service therefore makes the call fail on the client even if the update later
        ''' completes on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThreshold", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdResponse
        
        ''' <summary>
        ''' Lower-case letters inside names, such as the q in GetMarginByEditqEventTrxID, are part
        ''' of the Action text and of the type names. They must be kept letter for letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDResponse
        
        ''' <summary>
        ''' The split joins GetPositionTrnByqTrnCodeqMasterIDServiceFault and Fault into the full
        ''' fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterID", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDResponse
        
        ''' <summary>
        ''' GetMarginByqFacilityID has a q before FacilityID, while ReverseMarginByFacilityID does
        ''' not. Each Action keeps its own form, so names cannot be normalised across operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByqFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByqFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByqFacilityIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByqFacilityID(ByVal request As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDRequest) As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDResponse
        
        ''' <summary>
        ''' ReverseMargin and ReverseMarginByFacilityID must stay separate methods with separate
        ''' names. WCF requires unique operation names in a contract, so overloading a single VB
        ''' name without setting distinct Name values would be rejected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMargin", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMargin(ByVal request As PelnoVik.RS_GarleNo.ReverseMarginRequest) As PelnoVik.RS_GarleNo.ReverseMarginResponse
        
        ''' <summary>
        ''' All three action strings of ReverseMarginByFacilityID use the form without q, matching
        ''' its method name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityID", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDResponse
        
        ''' <summary>
        ''' GetUpliftmentListing starts in upper case while executeUpliftProcess starts in lower
        ''' case. Casing varies between operations, so each Action must be copied exactly rather
        ''' than derived from a naming rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetUpliftmentListing", ReplyAction:="http://tempuri.org/ICashService/GetUpliftmentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetUpliftmentListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpliftmentListing(ByVal request As PelnoVik.RS_GarleNo.GetUpliftmentListingRequest) As PelnoVik.RS_GarleNo.GetUpliftmentListingResponse
        
        ''' <summary>
        ''' By is lower case here, as in GetTransactionbyqEventTrxID, whereas
        ''' GetMarginByEditqEventTrxID uses By. Each Action follows its method name letter for
        ''' letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDResponse
        
        ''' <summary>
        ''' A call to UpdateFacilityTrn that returns without an exception means the service sent
        ''' UpdateFacilityTrnResponse rather than a fault. That is the only success signal this
        ''' contract defines.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateFacilityTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateFacilityTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateFacilityTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFacilityTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateFacilityTrnRequest) As PelnoVik.RS_GarleNo.UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' The lower-case by in GetFacilitybyFacilityID appears in its request and response type
        ''' names and in all three action strings alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDResponse
        
        ''' <summary>
        ''' GetCshMaturityForNorrotor and GetCshHoldingForNorrotor have parallel names but separate
        ''' request and response types and separate Actions. Each is routed and serialized on its
        ''' own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorResponse
        
        ''' <summary>
        ''' Calling through a channel that is already closed or aborted throws
        ''' ObjectDisposedException or CommunicationObjectFaultedException without reaching the
        ''' service. A long-lived channel used for calls like this must be checked or recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorResponse
        
        ''' <summary>
        ''' The split joins GetPositionTrnbyTrnCodeFundCodeTradeDateServi and ceFaultFault into the
        ''' full fault Action. Note the lower-case by, unlike GetPositionTrnByqTrnCodeqMasterID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateServi"& _ 
            "ceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        ''' <summary>
        ''' SellBA has the shortest Action in the contract but follows the same pattern as the rest:
        ''' SellBAResponse for the reply and SellBAServiceFaultFault for the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SellBA", ReplyAction:="http://tempuri.org/ICashService/SellBAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SellBAServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SellBA(ByVal request As PelnoVik.RS_GarleNo.SellBARequest) As PelnoVik.RS_GarleNo.SellBAResponse
        
        ''' <summary>
        ''' CancelCashReservation takes its own CancelCashReservationRequest, not the request or
        ''' response of AddCashReservation. The caller fills it from values it already holds, and
        ''' the contract links the two operations only by their names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelCashReservation", ReplyAction:="http://tempuri.org/ICashService/CancelCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelCashReservationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelCashReservation(ByVal request As PelnoVik.RS_GarleNo.CancelCashReservationRequest) As PelnoVik.RS_GarleNo.CancelCashReservationResponse
        
    End Interface
    
End Namespace
