Option Strict On
Option Explicit On

Imports RadarModel

Namespace RS_RadarDerivative
    
    ''' <summary>
    ''' Declares the client-side contract for the derivative service. It has 51 operations, and each
    ''' one takes one request object and returns one response object. All of them carry the same
    ''' ServiceFault fault contract and the XmlSerializer format. ConfigurationName is the string
    ''' that a client endpoint's contract setting in configuration must name. Because it is set
    ''' explicitly, moving or renaming the VB interface does not change that lookup. Every Action
    ''' below is also spelled out in full, so neither the interface name nor its namespace feeds
    ''' into the strings sent on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarDerivative.IRadarDerivativeService")>  _
    Public Interface IRadarDerivativeService
        
        ''' <summary>
        ''' The same three attributes sit on every operation and follow one rule. The channel routes
        ''' each message by its Action, so Action must match the service's operation exactly.
        ''' ReplyAction is the Action with "Response" appended. The fault action is the Action, then
        ''' the fault Name, then "Fault": GetLNKFoList plus ServiceFault plus Fault gives
        ''' GetLNKFoListServiceFaultFault, so the doubled word is expected and must stay. Name and
        ''' Namespace on the FaultContract must match the detail element the service sends. If they
        ''' don't, the fault is not mapped to ServiceFault and reaches the caller as a plain
        ''' FaultException instead of FaultException(Of ServiceFault). SupportFaults:=true makes the
        ''' XmlSerializer, not the DataContractSerializer, read the ServiceFault detail, which keeps
        ''' faults in the same format as the request and response. Taking XmlSerializerFormat off
        ''' any one operation switches that operation to the DataContractSerializer, which reads the
        ''' request and response types by different rules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoList", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoList(ByVal request As GetLNKFoListRequest) As GetLNKFoListResponse
        
        ''' <summary>
        ''' No operation here sets IsOneWay, so each one is request-reply, writes like SaveLNKFoTrn
        ''' included. The calling thread waits until a SaveLNKFoTrnResponse, a fault or the channel
        ''' timeout arrives. If the call times out, this contract alone gives the caller no way to
        ''' tell whether the save was applied on the other side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveLNKFoTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveLNKFoTrn(ByVal request As SaveLNKFoTrnRequest) As SaveLNKFoTrnResponse
        
        ''' <summary>
        ''' GetLNKFoTrnByTrnID, GetLNKFoTrnByOrderID, GetLNKFoTrn and GetLNKFoTrnByFund share one
        ''' stem and differ only in their suffix. Each suffix belongs to a separate Action and to
        ''' separately named request and response types, so choosing the lookup means choosing the
        ''' method. Each parameter is typed to its own request class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByTrnID(ByVal request As GetLNKFoTrnByTrnIDRequest) As GetLNKFoTrnByTrnIDResponse
        
        ''' <summary>
        ''' UpdateFOLNKTran puts FO before LNK and ends in Tran, while the other linked-note
        ''' operations use LNKFo and Trn. The Action, ReplyAction and fault action all carry this
        ''' order and spelling, so it must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTran", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFOLNKTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFOLNKTran(ByVal request As UpdateFOLNKTranRequest) As UpdateFOLNKTranResponse
        
        ''' <summary>
        ''' Two operations end in an order-ID suffix: GetLNKFoTrnByOrderID here and
        ''' GetFoCurOrdTrnByCurOrdID further down. Despite the similar wording, one belongs to the
        ''' LNKFo group and the other to the FoCurOrd group, with separate Actions and separately
        ''' named request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByOrderIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByOrderID(ByVal request As GetLNKFoTrnByOrderIDRequest) As GetLNKFoTrnByOrderIDResponse
        
        ''' <summary>
        ''' GetLNKStatusDesc drops the Fo that the neighbouring LNK operations carry, and its
        ''' request and response type names drop it too. If the stem ever changes on the service,
        ''' six things must move together: the method name, both type names and all three Action
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDesc", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKStatusDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKStatusDesc(ByVal request As GetLNKStatusDescRequest) As GetLNKStatusDescResponse
        
        ''' <summary>
        ''' GetLNKFoTrn is the bare form of the stem with no By suffix, and GetLNKFoList at the top
        ''' ends in List rather than Trn. All six operations containing LNKFo are distinct Actions.
        ''' A reply is read only into the response type of the method that was called, so a
        ''' GetLNKFoTrnResponse cannot come back from a ByFund call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrn(ByVal request As GetLNKFoTrnRequest) As GetLNKFoTrnResponse
        
        ''' <summary>
        ''' ByFund here has no NTradeDate suffix, unlike the GetFoCurOrdTrnByFundNTradeDate
        ''' operations further down. The two groups share the ByFund wording but nothing else in
        ''' their Actions or types, so one cannot stand in for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFund", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKFoTrnByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKFoTrnByFund(ByVal request As GetLNKFoTrnByFundRequest) As GetLNKFoTrnByFundResponse
        
        ''' <summary>
        ''' GetLNKTrnListing has the same shape as GetGENTrnListing further down, differing only in
        ''' LNK versus GEN. ReverseLNKEvent below likewise mirrors ReverseGENEvent. Each of these
        ''' pairs has its own request and response types, so code that serves both groups needs a
        ''' separate call for each and cannot share one request object between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListing", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKTrnListing(ByVal request As GetLNKTrnListingRequest) As GetLNKTrnListingResponse
        
        ''' <summary>
        ''' A FaultException(Of ServiceFault) from this call means the service answered with its
        ''' declared fault. A TimeoutException or CommunicationException means no answer was read.
        ''' The channel may then be in the Faulted state, and it must be aborted rather than reused
        ''' for the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/ReverseLNKEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseLNKEvent(ByVal request As ReverseLNKEventRequest) As ReverseLNKEventResponse
        
        ''' <summary>
        ''' Both GetAccrInterest and GetCurrencyHedgeData use XmlSerializerFormat, so their response
        ''' types are read through public fields and properties and XmlSerializer attributes.
        ''' DataMember attributes play no part, and one added to either response type has no effect
        ''' on what this contract reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetAccrInterest", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrInterest(ByVal request As GetAccrInterestRequest) As GetAccrInterestResponse
        
        ''' <summary>
        ''' GetCurrencyHedgeData spells Currency in full, while the two drill operations that follow
        ''' shorten it to Cur. Each spelling is fixed by its own Action, so making the names
        ''' consistent on the client side alone would break routing for the renamed Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurrencyHedgeDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyHedgeData(ByVal request As GetCurrencyHedgeDataRequest) As GetCurrencyHedgeDataResponse
        
        ''' <summary>
        ''' GetCurHedgeFWDMstDrill and GetCurHedgeOthMstDrill differ only at FWD versus Oth. They
        ''' are two full operations, so a caller that needs the results of both makes two round
        ''' trips, one for each Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrill", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrillResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeFWDMstDrillServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurHedgeFWDMstDrill(ByVal request As GetCurHedgeFWDMstDrillRequest) As GetCurHedgeFWDMstDrillResponse
        
        ''' <summary>
        ''' The XmlSerializer needs a public parameterless constructor on
        ''' GetCurHedgeOthMstDrillResponse and on every type it contains, and the same holds for
        ''' each response type in this contract. If one is missing, the error shows up at run time
        ''' when the serializer for the operation is first built, not at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrill", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrillResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurHedgeOthMstDrillServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurHedgeOthMstDrill(ByVal request As GetCurHedgeOthMstDrillRequest) As GetCurHedgeOthMstDrillResponse
        
        ''' <summary>
        ''' SaveFOFWDTrn writes FO in capitals, whereas SaveFoCurrencyOrderTrn and UpdateFoCurOrdTrn
        ''' below use Fo. The casing is part of each Action, so the names look alike but are not
        ''' interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveFOFWDTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFOFWDTrn(ByVal request As SaveFOFWDTrnRequest) As SaveFOFWDTrnResponse
        
        ''' <summary>
        ''' UpdateFoCurOrdTrn uses the short CurOrd, while SaveFoCurrencyOrderTrn just below spells
        ''' out CurrencyOrder. Swapping Save for Update in that name gives UpdateFoCurrencyOrderTrn,
        ''' which is not declared in this contract. Code that derives one operation name from its
        ''' save or update partner by text replacement would therefore produce an Action with no
        ''' matching operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFoCurOrdTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCurOrdTrn(ByVal request As UpdateFoCurOrdTrnRequest) As UpdateFoCurOrdTrnResponse
        
        ''' <summary>
        ''' The request object is serialized when the call is made, so changes made to it afterwards
        ''' are never sent. SaveFoCurrencyOrderTrnResponse is a new object built from the reply, not
        ''' the request updated in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/SaveFoCurrencyOrderTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFoCurrencyOrderTrn(ByVal request As SaveFoCurrencyOrderTrnRequest) As SaveFoCurrencyOrderTrnResponse
        
        ''' <summary>
        ''' This operation and the ForOrder and UploadedFT variants after it share the
        ''' GetFoCurOrdTrnByFund stem. Of the three, only this one has its fault action on a single
        ''' line. A text search for a full fault action therefore finds this one but misses the
        ''' other two, whose strings are joined with &amp; across a line break.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDate", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundNTradeDate(ByVal request As GetFoCurOrdTrnByFundNTradeDateRequest) As GetFoCurOrdTrnByFundNTradeDateResponse
        
        ''' <summary>
        ''' This Action differs from GetFoCurOrdTrnByFundNTradeDate only by the ForOrder suffix.
        ''' Matching is on the whole string, so the two stay separate operations and neither may be
        ''' shortened to the other. The fault action is split across two lines with &amp;, and the
        ''' pieces join to GetFoCurOrdTrnByFundNTradeDateForOrderServiceFault plus Fault, the usual
        ''' doubled ending. Moving the break is harmless, but no character may be lost or added at
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOrder", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundNTradeDateForOrderServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal request As GetFoCurOrdTrnByFundNTradeDateForOrderRequest) As GetFoCurOrdTrnByFundNTradeDateForOrderResponse
        
        ''' <summary>
        ''' The fault action is split mid-word: the first piece ends in "Faul" and the second
        ''' supplies "t". Together they give GetFoCurOrdTrnByFundUploadedFTServiceFaultFault. The
        ''' joined string is what must match the service, not either piece on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFT", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByFundUploadedFTServiceFaultFaul"& _ 
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByFundUploadedFT(ByVal request As GetFoCurOrdTrnByFundUploadedFTRequest) As GetFoCurOrdTrnByFundUploadedFTResponse
        
        ''' <summary>
        ''' GetCurGrpID ends in ID in capitals, like GetFoCurOrdTrnByCurOrdID below. Its request and
        ''' response types carry the same spelling, so the method name, the two type names and the
        ''' three Action strings form one unit that must be kept in step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurGrpID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurGrpIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurGrpIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurGrpID(ByVal request As GetCurGrpIDRequest) As GetCurGrpIDResponse
        
        ''' <summary>
        ''' GetFoCurOrdTrnByCurOrdID is the fourth GetFoCurOrdTrn lookup, but it is declared after
        ''' GetCurGrpID rather than beside the three ByFund ones. Dispatch goes by Action alone, so
        ''' the position of a member in this interface has no effect on routing, and operations can
        ''' be regrouped here without changing any message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdID", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoCurOrdTrnByCurOrdIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCurOrdTrnByCurOrdID(ByVal request As GetFoCurOrdTrnByCurOrdIDRequest) As GetFoCurOrdTrnByCurOrdIDResponse
        
        ''' <summary>
        ''' GetLNKHoldingForMaturity and GenLNKMaturity below differ from each other at "Get" versus
        ''' "Gen". Each has its own Action, so a message sent with the wrong one goes to the other
        ''' operation or fails to route.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetLNKHoldingForMaturity", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetLNKHoldingForMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetLNKHoldingForMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLNKHoldingForMaturity(ByVal request As GetLNKHoldingForMaturityRequest) As GetLNKHoldingForMaturityResponse
        
        ''' <summary>
        ''' GenLNKMaturity is request-reply like the rest, so its response arrives only after the
        ''' service has finished the call. If the service side runs long, the call must finish
        ''' within the binding's send timeout. Otherwise the client raises TimeoutException, even if
        ''' the service completes the work later.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GenLNKMaturity", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GenLNKMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GenLNKMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenLNKMaturity(ByVal request As GenLNKMaturityRequest) As GenLNKMaturityResponse
        
        ''' <summary>
        ''' GetFundAnalyticsData and GetFundAnalyticsSingleStock mirror GetBondAnalyticsData and
        ''' GetBondAnalyticsSingleBond further down, with one Data operation and one Single
        ''' operation in each group. None of the four shares an Action with another, so each is its
        ''' own operation with its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundAnalyticsData(ByVal request As GetFundAnalyticsDataRequest) As GetFundAnalyticsDataResponse
        
        ''' <summary>
        ''' This contract sets no limit on how large a response this or any other operation may
        ''' return. That limit comes from the binding's quotas in configuration. A reply over the
        ''' limit fails on the client as a communication error, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStock", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundAnalyticsSingleStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundAnalyticsSingleStock(ByVal request As GetFundAnalyticsSingleStockRequest) As GetFundAnalyticsSingleStockResponse
        
        ''' <summary>
        ''' Every Action here starts with the same prefix, the one naming IRadarDerivativeService.
        ''' Pointing the endpoint at another address changes where the messages go but not the
        ''' Action they carry, so the service at that address must expose operations under this same
        ''' prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtn", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetSimDailyStockRtnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSimDailyStockRtn(ByVal request As GetSimDailyStockRtnRequest) As GetSimDailyStockRtnResponse
        
        ''' <summary>
        ''' GetFundTWRR ends in an all-capital abbreviation. Its response type GetFundTWRRResponse
        ''' therefore runs TWRR straight into Response, and the ReplyAction joins them the same way
        ''' with no separator.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFundTWRR", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFundTWRRResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFundTWRRServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTWRR(ByVal request As GetFundTWRRRequest) As GetFundTWRRResponse
        
        ''' <summary>
        ''' RunDeepMining and RunBADeepMining further down differ only by the BA infix before
        ''' DeepMining. They are two operations, and each method accepts only its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/RunDeepMining", ReplyAction:="http://tempuri.org/IRadarDerivativeService/RunDeepMiningResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/RunDeepMiningServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunDeepMining(ByVal request As RunDeepMiningRequest) As RunDeepMiningResponse
        
        ''' <summary>
        ''' XmlSerializerFormat defaults to Document style and Literal use, and none of the
        ''' attributes here changes either setting. The body of GetBondAnalyticsData is therefore
        ''' plain XML, shaped by the XmlSerializer attributes on its request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsData", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondAnalyticsData(ByVal request As GetBondAnalyticsDataRequest) As GetBondAnalyticsDataResponse
        
        ''' <summary>
        ''' GetBondAnalyticsSingleBond is the Bond counterpart of GetFundAnalyticsSingleStock, but
        ''' it ends in SingleBond, not SingleStock. Swapping only Fund for Bond in the stock name
        ''' gives GetBondAnalyticsSingleStock, which this contract does not declare.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBond", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetBondAnalyticsSingleBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondAnalyticsSingleBond(ByVal request As GetBondAnalyticsSingleBondRequest) As GetBondAnalyticsSingleBondResponse
        
        ''' <summary>
        ''' The operation name is spelled GetaAnalyticDataByAnalyticIDNType, and that exact spelling
        ''' appears in the Action, the ReplyAction and the fault action. Changing it in any one
        ''' place breaks routing for that message. The fault action is again split mid-word,
        ''' "...ServiceFaultFa" &amp; "ult", and joins to
        ''' GetaAnalyticDataByAnalyticIDNTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNType", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetaAnalyticDataByAnalyticIDNTypeServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaAnalyticDataByAnalyticIDNType(ByVal request As GetaAnalyticDataByAnalyticIDNTypeRequest) As GetaAnalyticDataByAnalyticIDNTypeResponse
        
        ''' <summary>
        ''' The curve appears under two naming forms in this contract. YieldCurve is used here and
        ''' in UpdateaaDORDAVIOYieldCurveHst, and YCurve is used in GetSelectedYCurve and
        ''' DeleteYCurve. Each form is fixed by its own Actions, so a search for one form misses the
        ''' operations that use the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDate", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetYieldCurveByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetYieldCurveByDate(ByVal request As GetYieldCurveByDateRequest) As GetYieldCurveByDateResponse
        
        ''' <summary>
        ''' With SupportFaults set, a ServiceFault from RunBADeepMining is read by the same
        ''' XmlSerializer rules as its response. ServiceFault therefore has to meet the
        ''' XmlSerializer's own requirements, with a public parameterless constructor and public
        ''' members for its data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/RunBADeepMining", ReplyAction:="http://tempuri.org/IRadarDerivativeService/RunBADeepMiningResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/RunBADeepMiningServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunBADeepMining(ByVal request As RunBADeepMiningRequest) As RunBADeepMiningResponse
        
        ''' <summary>
        ''' GetDEVMstFundView and GetFoDEVMstFundView below differ only by the "Fo" infix. They are
        ''' separate operations with separate Actions and separate request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundView", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetDEVMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDEVMstFundView(ByVal request As GetDEVMstFundViewRequest) As GetDEVMstFundViewResponse
        
        ''' <summary>
        ''' Only synchronous forms are declared here, with no Begin and End pair and no
        ''' Task-returning method. A caller of GetFoDEVMstFundView, or of any other operation, that
        ''' must not block its current thread has to move the call to another thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundView", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFoDEVMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDEVMstFundView(ByVal request As GetFoDEVMstFundViewRequest) As GetFoDEVMstFundViewResponse
        
        ''' <summary>
        ''' GetCurFWDMaturityList and UpdFWDMaturityAmt use the abbreviation Upd rather than Update.
        ''' The Action carries that short form, so it must not be expanded to match the other Update
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityList", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetCurFWDMaturityListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurFWDMaturityList(ByVal request As GetCurFWDMaturityListRequest) As GetCurFWDMaturityListResponse
        
        ''' <summary>
        ''' UpdFWDMaturityAmt follows GetCurFWDMaturityList, but the read has Cur before FWD and the
        ''' update does not. The two names share no common stem, so one cannot be built from the
        ''' other by replacing the verb.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmt", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdFWDMaturityAmtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdFWDMaturityAmt(ByVal request As UpdFWDMaturityAmtRequest) As UpdFWDMaturityAmtResponse
        
        ''' <summary>
        ''' GetFWDTrnListValCode and UpdateFWDValCode form the next pair. The read puts TrnList
        ''' before ValCode and the update does not. The update also spells out Update in full, while
        ''' UpdFWDMaturityAmt above uses Upd.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCode", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetFWDTrnListValCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFWDTrnListValCode(ByVal request As GetFWDTrnListValCodeRequest) As GetFWDTrnListValCodeResponse
        
        ''' <summary>
        ''' Like every operation here, UpdateFWDValCode returns its own response type rather than
        ''' nothing. Because the operation is request-reply, a normal return is the only sign in
        ''' this contract that the service has processed the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCode", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateFWDValCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFWDValCode(ByVal request As UpdateFWDValCodeRequest) As UpdateFWDValCodeResponse
        
        ''' <summary>
        ''' Each operation is a separate message on the wire. Calling GetSelectedYCurve, then an
        ''' update, then DeleteYCurve sends three independent messages. No SessionMode is set on
        ''' this contract, so only the binding can relate them, and nothing here requires it to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurve", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurveResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetSelectedYCurveServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedYCurve(ByVal request As GetSelectedYCurveRequest) As GetSelectedYCurveResponse
        
        ''' <summary>
        ''' The spelling UpdateaaDORDAVIOYieldCurveHst, including the letter case, is part of the Action,
        ''' ReplyAction and fault action. These strings are compared exactly, so the name must be
        ''' kept as written wherever it appears.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHst", ReplyAction:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/UpdateaaDORDAVIOYieldCurveHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOYieldCurveHst(ByVal request As UpdateaaDORDAVIOYieldCurveHstRequest) As UpdateaaDORDAVIOYieldCurveHstResponse
        
        ''' <summary>
        ''' DeleteYCurve is the only operation in this contract whose name begins with Delete. Like
        ''' all the others, it has no TransactionFlow attribute, so no client transaction flows to
        ''' the service with this call through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/DeleteYCurve", ReplyAction:="http://tempuri.org/IRadarDerivativeService/DeleteYCurveResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/DeleteYCurveServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteYCurve(ByVal request As DeleteYCurveRequest) As DeleteYCurveResponse
        
        ''' <summary>
        ''' GENEvent, GenDerEvent and ExecuteDevEvent use different capitalisation for similar
        ''' prefixes. Actions are compared as exact strings including case, so each must keep its
        ''' own casing in the Action, ReplyAction and fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GENEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GENEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GENEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GENEvent(ByVal request As GENEventRequest) As GENEventResponse
        
        ''' <summary>
        ''' The lower-case "by" in LoadGENHoldingbyFundNStock is part of the Action. Unlike the
        ''' other By names in this contract, it must stay lower case to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/LoadGENHoldingbyFundNStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadGENHoldingbyFundNStock(ByVal request As LoadGENHoldingbyFundNStockRequest) As LoadGENHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' AssignGENLimit is the only operation whose name begins with Assign, and it sits between
        ''' LoadGENHoldingbyFundNStock and ReverseGENEvent in the GEN group. GEN is upper case in
        ''' these names, unlike the Gen in GenLNKMaturity and GenDerEvent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/AssignGENLimit", ReplyAction:="http://tempuri.org/IRadarDerivativeService/AssignGENLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/AssignGENLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignGENLimit(ByVal request As AssignGENLimitRequest) As AssignGENLimitResponse
        
        ''' <summary>
        ''' ReverseGENEvent is the GEN twin of ReverseLNKEvent, and the two differ only in LNK
        ''' versus GEN. Copying one declaration to make the other needs six changes: the method
        ''' name, the request type, the response type, the Action, the ReplyAction and the fault
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/ReverseGENEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/ReverseGENEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/ReverseGENEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseGENEvent(ByVal request As ReverseGENEventRequest) As ReverseGENEventResponse
        
        ''' <summary>
        ''' GetGENTrnListing mirrors GetLNKTrnListing, and both end in TrnListing, while
        ''' GetFWDTrnListValCode uses TrnList. The difference between Listing and List is part of
        ''' each Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListing", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GetGENTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGENTrnListing(ByVal request As GetGENTrnListingRequest) As GetGENTrnListingResponse
        
        ''' <summary>
        ''' GenDerEvent sits next to GENEvent and GenerateDevEventReport. All three are separate
        ''' Actions, and only the exact string decides which operation receives a message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GenDerEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GenDerEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GenDerEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenDerEvent(ByVal request As GenDerEventRequest) As GenDerEventResponse
        
        ''' <summary>
        ''' ExecuteDevEvent and GenerateDevEventReport write Dev in mixed case, whereas
        ''' GetDEVMstFundView and GetFoDEVMstFundView write DEV in capitals. Each casing belongs to
        ''' its own Actions and must stay as written in them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/ExecuteDevEvent", ReplyAction:="http://tempuri.org/IRadarDerivativeService/ExecuteDevEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/ExecuteDevEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteDevEvent(ByVal request As ExecuteDevEventRequest) As ExecuteDevEventResponse
        
        ''' <summary>
        ''' GenerateDevEventReport spells out Generate in full, while GenLNKMaturity and GenDerEvent
        ''' use Gen. Expanding or shortening that prefix to derive one name from another gives an
        ''' Action that this contract does not declare.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarDerivativeService/GenerateDevEventReport", ReplyAction:="http://tempuri.org/IRadarDerivativeService/GenerateDevEventReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarDerivativeService/GenerateDevEventReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateDevEventReport(ByVal request As GenerateDevEventReportRequest) As GenerateDevEventReportResponse
    End Interface
    
End Namespace
