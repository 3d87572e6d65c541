Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' This interface fixes the wire contract with the remote service. ConfigurationName must equal
    ''' the contract attribute of the client endpoint in the application configuration, or the proxy
    ''' cannot find its endpoint and fails when it is built. Every operation is plain request-reply
    ''' with no one-way or async variant, so each call blocks its thread until the reply, a fault or
    ''' the binding timeout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IRadarDerivativeService")>  _
    Public Interface IRadarDerivativeService
        
        ''' <summary>
        ''' Sends one GetLNKFoListRequest and gets one GetLNKFoListResponse back. The proxy writes
        ''' the Action string into the outgoing message, and the server chooses which method to run
        ''' by matching that whole string exactly. The operation segment therefore cannot be renamed
        ''' here unless the server's contract changes with it. A mismatch makes the client throw
        ''' ActionNotSupportedException when the call is made. ReplyAction is the same URI with
        ''' "Response" appended, which is the pattern every operation in this interface follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoList", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoList(ByVal request As GetLNKFoListRequest) As GetLNKFoListResponse
        
        ''' <summary>
        ''' Each call takes a single request object and returns a single response object, so adding
        ''' a field means changing those types, not this signature. A save is not one-way, so the
        ''' caller gets a reply or a fault. After a timeout the client cannot tell whether the
        ''' server stored the transaction. Nothing in this contract guards against a retry storing
        ''' it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveLNKFoTrn(ByVal request As SaveLNKFoTrnRequest) As SaveLNKFoTrnResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes XmlSerializer, not the data contract serializer, write and
        ''' read GetLNKFoTrnByTrnIDRequest and its response. Their public read-write members and any
        ''' XML attributes on them therefore decide the wire shape. An element the receiving side
        ''' does not know is skipped rather than reported as an error. SupportFaults:=true puts the
        ''' ServiceFault detail through the same serializer, so faults and normal replies share one
        ''' format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByTrnID(ByVal request As GetLNKFoTrnByTrnIDRequest) As GetLNKFoTrnByTrnIDResponse
        
        ''' <summary>
        ''' An update returns a reply like any other call. A ServiceFault means the server reported
        ''' an error; whether anything changed before it did is decided by the server, not by this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTran", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFOLNKTran(ByVal request As UpdateFOLNKTranRequest) As UpdateFOLNKTranResponse
        
        ''' <summary>
        ''' GetLNKFoTrnByOrderID has its own request type, even though it sits beside the lookup by
        ''' transaction ID. The request class a caller builds picks the method, and the method fixes
        ''' the Action sent. This operation cannot be reached through another operation's request,
        ''' even when the fields look alike. A declared error reaches the caller as
        ''' FaultException(Of ServiceFault), with the server's data in Detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByOrderID(ByVal request As GetLNKFoTrnByOrderIDRequest) As GetLNKFoTrnByOrderIDResponse
        
        ''' <summary>
        ''' Every operation here declares the same fault: detail element name ServiceFault in the
        ''' same data-contract namespace. WCF picks the typed fault by matching that element name
        ''' and namespace, so one catch of FaultException(Of ServiceFault) covers a declared error
        ''' from any call. An error the server sends outside this contract arrives as a plain
        ''' FaultException and is not caught by that typed catch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDesc", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDescServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKStatusDesc(ByVal request As GetLNKStatusDescRequest) As GetLNKStatusDescResponse
        
        ''' <summary>
        ''' Dispatch compares whole Action strings. GetLNKFoTrn therefore does not collide with
        ''' GetLNKFoTrnByTrnID, GetLNKFoTrnByOrderID or GetLNKFoTrnByFund, even though its name is a
        ''' prefix of theirs. Reordering members in this interface does not change the wire either.
        ''' Within this interface, the server sees the Action, the ReplyAction, the fault attributes
        ''' and the serialized request, not the member's position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrn(ByVal request As GetLNKFoTrnRequest) As GetLNKFoTrnResponse
        
        ''' <summary>
        ''' The whole GetLNKFoTrnByFundResponse arrives as one message. A reply larger than the
        ''' binding's MaxReceivedMessageSize quota fails on the client with a CommunicationException
        ''' instead of returning a partial result. That quota belongs to the endpoint's binding
        ''' configuration, not to this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFund", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByFund(ByVal request As GetLNKFoTrnByFundRequest) As GetLNKFoTrnByFundResponse
        
        ''' <summary>
        ''' The contract offers only this blocking form. A caller that must keep a user interface
        ''' responsive has to run GetLNKTrnListing on a worker thread itself. If the call ends in
        ''' TimeoutException or CommunicationException, the proxy's channel can be left Faulted, and
        ''' it must then be aborted and replaced because further calls on it fail. A
        ''' FaultException(Of ServiceFault) leaves the channel usable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListing", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKTrnListing(ByVal request As GetLNKTrnListingRequest) As GetLNKTrnListingResponse
        
        ''' <summary>
        ''' A reversal is sent as an ordinary request-reply call. As with saves, a timeout leaves
        ''' its outcome unknown to the caller, and nothing here prevents a second reversal if the
        ''' call is repeated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEventServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseLNKEvent(ByVal request As ReverseLNKEventRequest) As ReverseLNKEventResponse
        
        ''' <summary>
        ''' GetAccrInterest has the same shape as the reads above: one GetAccrInterestRequest goes
        ''' out and one GetAccrInterestResponse comes back. Its fault Action is the operation Action
        ''' with the fault Name and then "Fault" appended, giving a URI ending in
        ''' "GetAccrInterestServiceFaultFault". That is the action a declared ServiceFault for this
        ''' call carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetAccrInterest", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetAccrInterestServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrInterest(ByVal request As GetAccrInterestRequest) As GetAccrInterestResponse
        
        ''' <summary>
        ''' GetCurrencyHedgeData, GetCurHedgeFWDMstDrill and GetCurHedgeOthMstDrill are three
        ''' separate operations with separate request types. Nothing in this contract makes one call
        ''' depend on another. Any key that a later call needs has to be copied into that call's own
        ''' request by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyHedgeData(ByVal request As GetCurrencyHedgeDataRequest) As GetCurrencyHedgeDataResponse
        
        ''' <summary>
        ''' The short forms in this name are part of the Action URI, and Action matching is
        ''' case-sensitive. A URI ending in a differently cased form such as
        ''' "GetCurHedgeFwdMstDrill" is a different action and fails with
        ''' ActionNotSupportedException. The ReplyAction and fault Action carry the same spelling
        ''' and casing and must change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrill", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrillResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrillServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurHedgeFWDMstDrill(ByVal request As GetCurHedgeFWDMstDrillRequest) As GetCurHedgeFWDMstDrillResponse
        
        ''' <summary>
        ''' This operation shares its pattern with the FWD drill above but not its types.
        ''' GetCurHedgeOthMstDrillResponse is a distinct class, so code written for one drill's
        ''' response cannot take the other's without a conversion the caller writes. Both are
        ''' separate members that any proxy implementing this interface has to supply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrill", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrillResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrillServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurHedgeOthMstDrill(ByVal request As GetCurHedgeOthMstDrillRequest) As GetCurHedgeOthMstDrillResponse
        
        ''' <summary>
        ''' Same rules as the other saves: the reply or fault is awaited, and a timed-out call may
        ''' or may not have been applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFOFWDTrn(ByVal request As SaveFOFWDTrnRequest) As SaveFOFWDTrnResponse
        
        ''' <summary>
        ''' This update is listed before the matching save, but member order has no effect on the
        ''' wire or on the order of calls. The caller decides whether to send UpdateFoCurOrdTrn or
        ''' SaveFoCurrencyOrderTrn. There is no partial update in this contract: the server receives
        ''' UpdateFoCurOrdTrnRequest as XmlSerializer writes it at the moment of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCurOrdTrn(ByVal request As UpdateFoCurOrdTrnRequest) As UpdateFoCurOrdTrnResponse
        
        ''' <summary>
        ''' This save and the update on the operation above are separate calls with separate
        ''' actions. Neither shares a transaction with the other through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFoCurrencyOrderTrn(ByVal request As SaveFoCurrencyOrderTrnRequest) As SaveFoCurrencyOrderTrnResponse
        
        ''' <summary>
        ''' GetFoCurOrdTrnByFundNTradeDate is a complete operation name of its own, and the ForOrder
        ''' variant below is a separate one; the server does not treat one as an extension of the
        ''' other. For this operation the three URIs end in "GetFoCurOrdTrnByFundNTradeDate",
        ''' "GetFoCurOrdTrnByFundNTradeDateResponse" and
        ''' "GetFoCurOrdTrnByFundNTradeDateServiceFaultFault". That is the pattern to copy when
        ''' adding an operation by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDate", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundNTradeDate(ByVal request As GetFoCurOrdTrnByFundNTradeDateRequest) As GetFoCurOrdTrnByFundNTradeDateResponse
        
        ''' <summary>
        ''' The Action, ReplyAction and fault Action are each split across two lines with &amp;, and
        ''' all at the same point. "…ForOr" &amp; "der" joins into a URI ending
        ''' "GetFoCurOrdTrnByFundNTradeDateForOrder", and the other two continue with "Response" and
        ''' "ServiceFaultFault" after "der". The split is only line wrapping. Editing one half
        ''' without the other changes the joined URI the server must match for this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOr" & _
            "der", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOr" & _
            "derResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOr" & _
            "derServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal request As GetFoCurOrdTrnByFundNTradeDateForOrderRequest) As GetFoCurOrdTrnByFundNTradeDateForOrderResponse
        
        ''' <summary>
        ''' The FT at the end of this name is matched literally as part of the Action URI. A
        ''' ServiceFault from the server arrives as an exception, not as a response object. Code
        ''' that reads GetFoCurOrdTrnByFundUploadedFTResponse will therefore not find the server's
        ''' reported errors there, only in the caught FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFT", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundUploadedFT(ByVal request As GetFoCurOrdTrnByFundUploadedFTRequest) As GetFoCurOrdTrnByFundUploadedFTResponse
        
        ''' <summary>
        ''' Here is the fault Action rule with this operation's name: the Action ending
        ''' "GetCurGrpID" becomes a fault Action ending "GetCurGrpIDServiceFaultFault". The doubled
        ''' word comes from the fault Name, ServiceFault, followed by the trailing "Fault". It must
        ''' stay exactly as written for this operation's declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurGrpID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurGrpIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurGrpIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurGrpID(ByVal request As GetCurGrpIDRequest) As GetCurGrpIDResponse
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor on
        ''' GetFoCurOrdTrnByCurOrdIDRequest and its response. It writes only public read-write
        ''' members, so a read-only property added to either class never reaches the wire. Data the
        ''' server must see has to sit in a settable public member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByCurOrdID(ByVal request As GetFoCurOrdTrnByCurOrdIDRequest) As GetFoCurOrdTrnByCurOrdIDResponse
        
        ''' <summary>
        ''' GetFundAnalyticsData, GetFundAnalyticsSingleStock, GetSimDailyStockRtn and GetFundTWRR
        ''' are four separate reads. Nothing in this contract ties them together or carries results
        ''' from one into the next. Each call therefore needs its full input in its own request
        ''' object, and each is a separate round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundAnalyticsData(ByVal request As GetFundAnalyticsDataRequest) As GetFundAnalyticsDataResponse
        
        ''' <summary>
        ''' This operation differs from GetFundAnalyticsData by action and types, so the
        ''' single-stock form cannot be reached by setting a field in the other request. A large
        ''' response is bounded by the binding's reader quotas as well as by MaxReceivedMessageSize.
        ''' Going over either fails the call on the client instead of returning partial data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStock", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundAnalyticsSingleStock(ByVal request As GetFundAnalyticsSingleStockRequest) As GetFundAnalyticsSingleStockResponse
        
        ''' <summary>
        ''' SimDaily is kept as written inside the Action URI. Each call returns one
        ''' GetSimDailyStockRtnResponse for one request, and no batch form is declared. A caller
        ''' that needs several result sets sends several requests, each of which blocks for a full
        ''' round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSimDailyStockRtn(ByVal request As GetSimDailyStockRtnRequest) As GetSimDailyStockRtnResponse
        
        ''' <summary>
        ''' TWRR appears in capitals in the Action, and the server compares case, so it must stay
        ''' that way. The declared ServiceFault is the only typed error for this call.
        ''' TimeoutException, CommunicationException and a plain FaultException are the other ways
        ''' it can end without a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundTWRR", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundTWRRResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundTWRRServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTWRR(ByVal request As GetFundTWRRRequest) As GetFundTWRRResponse
        
        ''' <summary>
        ''' This runs on the server inside one request-reply call. A long run can exceed the
        ''' binding's send or receive timeout, and the client then throws TimeoutException even
        ''' though the server may still finish.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/RunDeepMining", ReplyAction:="http://tempuri.org/IRadarDerivativeService/RunDeepMiningResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/RunDeepMiningServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunDeepMining(ByVal request As RunDeepMiningRequest) As RunDeepMiningResponse
        
        ''' <summary>
        ''' GetBondAnalyticsData, GetBondAnalyticsSingleBond and GetaAnalyticDataByAnalyticIDNType
        ''' each have their own types and actions. Even if two of them produce similar XML, the
        ''' types are not interchangeable. The CLR type of the request picks the method, and the
        ''' method fixes the Action sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondAnalyticsData(ByVal request As GetBondAnalyticsDataRequest) As GetBondAnalyticsDataResponse
        
        ''' <summary>
        ''' Dispatch depends only on the whole Action string, so the SingleBond suffix separates
        ''' this operation from GetBondAnalyticsData as fully as a different name would. When a new
        ''' operation is added here, its Action must be one the server already serves. An Action
        ''' unknown to the server fails with ActionNotSupportedException when the call is made, not
        ''' when the project is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBond", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBondServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondAnalyticsSingleBond(ByVal request As GetBondAnalyticsSingleBondRequest) As GetBondAnalyticsSingleBondResponse
        
        ''' <summary>
        ''' The fault Action here is split into "...ServiceFa" and "ultFault". Together they must
        ''' read exactly "GetaAnalyticDataByAnalyticIDNTypeServiceFaultFault", or a declared fault
        ''' from the server will not map to ServiceFault. The odd spelling of the operation name is
        ''' part of the wire action, so it cannot be corrected on this side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNType", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNTypeServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaAnalyticDataByAnalyticIDNType(ByVal request As GetaAnalyticDataByAnalyticIDNTypeRequest) As GetaAnalyticDataByAnalyticIDNTypeResponse
        
        ''' <summary>
        ''' GetYieldCurveByDate, GetSelectedYCurve, UpdateaaDORDAVIOYieldCurveHst and DeleteYCurve
        ''' are separate calls, and the contract sets no order among them. Reading a curve and then
        ''' changing it takes two round trips. Nothing in this contract stops another caller from
        ''' changing the same data in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDate", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetYieldCurveByDate(ByVal request As GetYieldCurveByDateRequest) As GetYieldCurveByDateResponse
        
        ''' <summary>
        ''' The same timeout rule as the other run operation applies here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/RunBADeepMining", ReplyAction:="http://tempuri.org/IRadarDerivativeService/RunBADeepMiningResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/RunBADeepMiningServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunBADeepMining(ByVal request As RunBADeepMiningRequest) As RunBADeepMiningResponse
        
        ''' <summary>
        ''' GetDEVMstFundView and GetFoDEVMstFundView differ only by "Fo", yet each has its own
        ''' Action, request and response. Calling one when the other was meant runs a different
        ''' server method rather than raising an error. The DEV and Mst parts of both names are
        ''' matched literally.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundView", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDEVMstFundView(ByVal request As GetDEVMstFundViewRequest) As GetDEVMstFundViewResponse
        
        ''' <summary>
        ''' Action matching is case-sensitive, so a differently cased "GetFODEVMstFundView" would be
        ''' another action and fail with ActionNotSupportedException. Copy this name exactly when
        ''' writing code against it. It uses the same fault contract as its sibling above, so one
        ''' typed catch can cover both calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundView", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDEVMstFundView(ByVal request As GetFoDEVMstFundViewRequest) As GetFoDEVMstFundViewResponse
        
        ''' <summary>
        ''' With XmlSerializer, a list or array member that the server leaves out of
        ''' GetCurFWDMaturityListResponse keeps whatever the response class's constructor gave it.
        ''' Unless the class creates it, that value is Nothing rather than an empty collection. Code
        ''' that loops over the returned list has to allow for that case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityList", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurFWDMaturityList(ByVal request As GetCurFWDMaturityListRequest) As GetCurFWDMaturityListResponse
        
        ''' <summary>
        ''' This update has its own action and request type, separate from the listing call before
        ''' it. The client sends whatever the request holds, and this contract adds no check that
        ''' the listing was read first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmt", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdFWDMaturityAmt(ByVal request As UpdFWDMaturityAmtRequest) As UpdFWDMaturityAmtResponse
        
        ''' <summary>
        ''' This read pairs with UpdateFWDValCode. Its response is a snapshot of what the server
        ''' returned at that moment. The update travels in its own request, so an update built from
        ''' an older listing sends those older values unless the caller reads again first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCode", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFWDTrnListValCode(ByVal request As GetFWDTrnListValCodeRequest) As GetFWDTrnListValCodeResponse
        
        ''' <summary>
        ''' Like the other updates, this returns a reply or a ServiceFault. The two-step
        ''' list-then-update pattern is not enforced by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCode", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFWDValCode(ByVal request As UpdateFWDValCodeRequest) As UpdateFWDValCodeResponse
        
        ''' <summary>
        ''' This read comes before an UpdateaaDORDAVIOYieldCurveHst or DeleteYCurve call, which go
        ''' out as separate requests. The contract keeps no state between calls, so a curve chosen
        ''' here is not remembered. The later call's request has to identify the curve again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurve", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurveResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurveServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedYCurve(ByVal request As GetSelectedYCurveRequest) As GetSelectedYCurveResponse
        
        ''' <summary>
        ''' The fault Action joins "...ServiceFaultFau" and "lt" into
        ''' "UpdateaaDORDAVIOYieldCurveHstServiceFaultFault". The operation name, with its unusual
        ''' casing, is matched character for character by the server, so renaming it here breaks
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHst", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHstServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOYieldCurveHst(ByVal request As UpdateaaDORDAVIOYieldCurveHstRequest) As UpdateaaDORDAVIOYieldCurveHstResponse
        
        ''' <summary>
        ''' A delete is request-reply, so a reply confirms the server handled it. After a timeout
        ''' the client cannot tell whether the curve was deleted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/DeleteYCurve", ReplyAction:="http://tempuri.org/IRadarDerivativeService/DeleteYCurveResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/DeleteYCurveServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteYCurve(ByVal request As DeleteYCurveRequest) As DeleteYCurveResponse
        
        ''' <summary>
        ''' This sends an event as one call. Its reversal is the separate ReverseGENEvent operation
        ''' with its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GENEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GENEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GENEventServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GENEvent(ByVal request As GENEventRequest) As GENEventResponse
        
        ''' <summary>
        ''' The fault Action joins "...ServiceF" and "aultFault". The name uses a lowercase "by"
        ''' ("LoadGENHoldingbyFundNStock"), and that casing is part of the action URI the server
        ''' matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStockServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadGENHoldingbyFundNStock(ByVal request As LoadGENHoldingbyFundNStockRequest) As LoadGENHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' This assigns through its own request type. Like the other writes here, a fault carries
        ''' the server's error as ServiceFault, and a timeout leaves the result unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/AssignGENLimit", ReplyAction:="http://tempuri.org/IRadarDerivativeService/AssignGENLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/AssignGENLimitServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignGENLimit(ByVal request As AssignGENLimitRequest) As AssignGENLimitResponse
        
        ''' <summary>
        ''' This reversal is independent of the event call that created the entry. The contract does
        ''' not link the two, so the request must identify the event being reversed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/ReverseGENEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/ReverseGENEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/ReverseGENEventServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseGENEvent(ByVal request As ReverseGENEventRequest) As ReverseGENEventResponse
        
        ''' <summary>
        ''' This listing uses its own action, distinct from GetLNKTrnListing. The two share no
        ''' request or response type and cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListing", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGENTrnListing(ByVal request As GetGENTrnListingRequest) As GetGENTrnListingResponse
        
    End Interface
    
End Namespace
