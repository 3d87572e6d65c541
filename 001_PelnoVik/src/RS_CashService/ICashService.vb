Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_CashService
    
    ''' <summary>
    ''' Declares the client-side WCF service contract that configuration refers to by the name
    ''' "RS_CashService.ICashService". Each operation appears as three methods: a blocking call that
    ''' sends one request object and returns one response object, and a Begin/End pair that performs
    ''' the same exchange without holding the caller's thread. A Begin call hands back an
    ''' IAsyncResult, which must later be passed to the matching End method to get the response or
    ''' the failure. Only the blocking method of each operation carries the fault contract and the
    ''' XmlSerializer format. WCF joins the three methods into one operation by name and requires
    ''' identical Action and ReplyAction strings on the blocking and Begin methods. Renaming one
    ''' method, or editing one string without the others, makes the contract fail to load or send
    ''' the call to the wrong operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CashService.ICashService")>  _
    Public Interface ICashService
        
        ''' <summary>
        ''' This is the first operation, and every other operation follows its pattern. Action names
        ''' the request and ReplyAction the response, and the service must use exactly these
        ''' strings. The fault contract declares ServiceFault, with detail element "ServiceFault" in
        ''' the FendarenSvc data-contract namespace. A fault whose detail does not match that name
        ''' and namespace reaches the caller as a plain FaultException without the typed detail. The
        ''' fault Action is built as operation Action + "ServiceFault" + "Fault", e.g.
        ''' ".../GetCashHoldingByStockCode" + "ServiceFault" + "Fault" =
        ''' ".../GetCashHoldingByStockCodeServiceFaultFault". XmlSerializerFormat means request,
        ''' response and fault detail are written with XmlSerializer, not DataContractSerializer.
        ''' SupportFaults:=true extends that to the fault detail, so ServiceFault must stay
        ''' serializable by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse
        
        ''' <summary>
        ''' AsyncPattern marks this as the start half of an asynchronous call. The operation name
        ''' comes from the method name with "Begin" removed, which pairs it with
        ''' GetCashHoldingByStockCode. Its Action and ReplyAction repeat the blocking method's
        ''' strings and must change together with them. The call returns at once with an
        ''' IAsyncResult. The callback runs when the reply or failure arrives, possibly on a thread
        ''' other than the caller's. asyncState is handed back unchanged as IAsyncResult.AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCashHoldingByStockCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByStockCodeResponse")>  _
        Function BeginGetCashHoldingByStockCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Takes no contract attribute and is found by its name: "End" plus the same suffix as the
        ''' Begin method. It must be given the IAsyncResult returned by the matching Begin call. It
        ''' waits if the call has not finished, then returns the response or throws the call's
        ''' failure. A declared fault arrives as FaultException(Of ServiceFault); transport problems
        ''' and timeouts arrive as communication or timeout exceptions.
        ''' </summary>
        Function EndGetCashHoldingByStockCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse
        
        ''' <summary>
        ''' Same shape as GetCashHoldingByStockCode with the stem ".../GetCashHoldingByFundGrpCode".
        ''' The reply action is the stem plus "Response", and the fault action is the stem plus
        ''' "ServiceFault" plus "Fault". The call holds the calling thread, a UI thread included,
        ''' for the whole round trip until a reply, a ServiceFault or the binding's send timeout
        ''' ends it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest) As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse
        
        ''' <summary>
        ''' Removing the five letters of "Begin" from "BeginGetCashHoldingByFundGrpCode" leaves
        ''' "GetCashHoldingByFundGrpCode", and that match binds this method to the blocking one
        ''' above. WCF refuses to load the contract when a matched blocking method and Begin method
        ''' define different Action values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCode", ReplyAction:="http://tempuri.org/ICashService/GetCashHoldingByFundGrpCodeResponse")>  _
        Function BeginGetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Finishes the call that BeginGetCashHoldingByFundGrpCode started, and only the
        ''' IAsyncResult that Begin returned may be passed in. Called from inside the callback it
        ''' returns at once, because the callback fires only after the reply or failure has arrived.
        ''' </summary>
        Function EndGetCashHoldingByFundGrpCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse
        
        ''' <summary>
        ''' The ReplyAction is split over two literals only to keep the line short.
        ''' "...GenerateMaturityRes" &amp; "ponse" join at compile time into
        ''' ".../GetMissOutMaturedCshHoldingToGenerateMaturityResponse". An edit must keep the
        ''' joined text exactly equal to the reply action the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturity", ReplyAction:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        ''' <summary>
        ''' Joined, this ReplyAction must stay identical to the one on the blocking method above,
        ''' because the Begin/End pair and that method describe one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturity", ReplyAction:="http://tempuri.org/ICashService/GetMissOutMaturedCshHoldingToGenerateMaturityRes"& _ 
            "ponse")>  _
        Function BeginGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Given the IAsyncResult from BeginGetMissOutMaturedCshHoldingToGenerateMaturity, it
        ''' returns the same response type as the blocking method. Pairing strips three letters
        ''' ("End") here and five ("Begin") there and compares what remains, so the "Csh" spelling
        ''' must match letter for letter.
        ''' </summary>
        Function EndGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        ''' <summary>
        ''' Unlike the two "execute" operations that follow, this stem starts with a capital E.
        ''' Action matching is case-sensitive, so ".../ExecuteProposeDeal" and
        ''' ".../executeProposeDeal" would be two different operations to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ExecuteProposeDeal", ReplyAction:="http://tempuri.org/ICashService/ExecuteProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ExecuteProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteProposeDeal(ByVal request As PelnoVik.RS_CashService.ExecuteProposeDealRequest) As PelnoVik.RS_CashService.ExecuteProposeDealResponse
        
        ''' <summary>
        ''' Begin form of ExecuteProposeDeal. The callback fires once, when the reply or a failure
        ''' arrives. If the call finishes during Begin itself, IAsyncResult.CompletedSynchronously
        ''' is True and the callback runs on the caller's own thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ExecuteProposeDeal", ReplyAction:="http://tempuri.org/ICashService/ExecuteProposeDealResponse")>  _
        Function BeginExecuteProposeDeal(ByVal request As PelnoVik.RS_CashService.ExecuteProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' One EndExecuteProposeDeal call collects the result of one BeginExecuteProposeDeal call.
        ''' If End is never called, a ServiceFault or transport error from that call is never
        ''' observed by the caller.
        ''' </summary>
        Function EndExecuteProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ExecuteProposeDealResponse
        
        ''' <summary>
        ''' The operation name, Action and method names all begin with a lowercase "execute".
        ''' Pairing with BeginexecuteUpliftProcess and EndexecuteUpliftProcess is by name, so
        ''' capitalising any one of the three breaks the link between the blocking and asynchronous
        ''' forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeUpliftProcess", ReplyAction:="http://tempuri.org/ICashService/executeUpliftProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeUpliftProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeUpliftProcess(ByVal request As PelnoVik.RS_CashService.executeUpliftProcessRequest) As PelnoVik.RS_CashService.executeUpliftProcessResponse
        
        ''' <summary>
        ''' The lowercase "e" after "Begin" is needed. Dropping the prefix must yield exactly
        ''' "executeUpliftProcess" for this method to pair with the blocking one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/executeUpliftProcess", ReplyAction:="http://tempuri.org/ICashService/executeUpliftProcessResponse")>  _
        Function BeginexecuteUpliftProcess(ByVal request As PelnoVik.RS_CashService.executeUpliftProcessRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Must be named "End" plus the same "executeUpliftProcess" suffix as the Begin method,
        ''' keeping its lowercase first letter.
        ''' </summary>
        Function EndexecuteUpliftProcess(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.executeUpliftProcessResponse
        
        ''' <summary>
        ''' Same lowercase rule as executeUpliftProcess. The Begin and End names below keep
        ''' "execute" in lowercase so that all three resolve to one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/executeQuickCashAdjustment", ReplyAction:="http://tempuri.org/ICashService/executeQuickCashAdjustmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/executeQuickCashAdjustmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest) As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' Begin form of executeQuickCashAdjustment. Its Action and ReplyAction must equal the
        ''' blocking method's strings exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/executeQuickCashAdjustment", ReplyAction:="http://tempuri.org/ICashService/executeQuickCashAdjustmentResponse")>  _
        Function BeginexecuteQuickCashAdjustment(ByVal request As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Pairs with BeginexecuteQuickCashAdjustment only while both keep the lowercase "execute"
        ''' suffix.
        ''' </summary>
        Function EndexecuteQuickCashAdjustment(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' The capital N in "ByBizDateNStockCurr" belongs to the stem, and the reply and fault
        ''' actions add "Response" and "ServiceFaultFault" to exactly that text. Changing the case
        ''' of one letter in one of the three strings detaches that string from the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurr", ReplyAction:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse
        
        ''' <summary>
        ''' asyncState is never sent to the service. WCF only returns it on the IAsyncResult, so it
        ''' can carry caller context, such as the request object itself, into the callback for
        ''' GetCashFlowTrnByBizDateNStockCurr.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurr", ReplyAction:="http://tempuri.org/ICashService/GetCashFlowTrnByBizDateNStockCurrResponse")>  _
        Function BeginGetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashFlowTrnByBizDateNStockCurrResponse. A ServiceFault raised by the service
        ''' is thrown from this method as FaultException(Of ServiceFault), and
        ''' BeginGetCashFlowTrnByBizDateNStockCurr has already returned normally by then.
        ''' </summary>
        Function EndGetCashFlowTrnByBizDateNStockCurr(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse
        
        ''' <summary>
        ''' The request and response types belong to this operation alone and are written by
        ''' XmlSerializer. Only their public read/write fields and properties are written, so a
        ''' member added to either must be public and settable to reach the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCashFlowTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCashFlowTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCashFlowTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest) As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse
        
        ''' <summary>
        ''' Begin form of UpdateCashFlowTrn. Begin returning only means the send has started, so any
        ''' step that depends on the update having succeeded belongs in the callback or after
        ''' EndUpdateCashFlowTrn returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/UpdateCashFlowTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCashFlowTrnResponse")>  _
        Function BeginUpdateCashFlowTrn(ByVal request As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Waits if the call has not finished, then returns its response. A timeout arrives here as
        ''' TimeoutException, and the client then cannot tell from the call whether the service
        ''' processed the request.
        ''' </summary>
        Function EndUpdateCashFlowTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse
        
        ''' <summary>
        ''' The lowercase "o" in "Fo" and the abbreviation "Csh" are part of the stem. The same pair
        ''' recurs in DeleteFoCshPositionTrnByID and CancelTradeFoCshPositionTrnByID, each under its
        ''' own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFoCshBankDetail", ReplyAction:="http://tempuri.org/ICashService/GetFoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetFoCshBankDetailRequest) As PelnoVik.RS_CashService.GetFoCshBankDetailResponse
        
        ''' <summary>
        ''' Removing "Begin" gives "GetFoCshBankDetail". A misspelt remainder would leave this
        ''' method unpaired, or turn it into a second operation with a duplicate Action, and either
        ''' case stops the contract from loading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetFoCshBankDetail", ReplyAction:="http://tempuri.org/ICashService/GetFoCshBankDetailResponse")>  _
        Function BeginGetFoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetFoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshBankDetailResponse from the finished call. The IAsyncResult must be the
        ''' one BeginGetFoCshBankDetail returned, not one from another Begin method of this
        ''' contract.
        ''' </summary>
        Function EndGetFoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBankDetailResponse
        
        ''' <summary>
        ''' A ServiceFault ends this call with FaultException(Of ServiceFault) instead of a return
        ''' value, so a caller never receives both a SaveFundBankDetailResponse and a fault from one
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveFundBankDetail", ReplyAction:="http://tempuri.org/ICashService/SaveFundBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveFundBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFundBankDetail(ByVal request As PelnoVik.RS_CashService.SaveFundBankDetailRequest) As PelnoVik.RS_CashService.SaveFundBankDetailResponse
        
        ''' <summary>
        ''' Starts SaveFundBankDetail without blocking. The callback may run on a worker thread, so
        ''' any UI update made from it has to be marshalled back to the UI thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/SaveFundBankDetail", ReplyAction:="http://tempuri.org/ICashService/SaveFundBankDetailResponse")>  _
        Function BeginSaveFundBankDetail(ByVal request As PelnoVik.RS_CashService.SaveFundBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes the call begun by BeginSaveFundBankDetail and returns
        ''' SaveFundBankDetailResponse, or throws whatever the call failed with, whether a declared
        ''' fault, a timeout or a communication error.
        ''' </summary>
        Function EndSaveFundBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SaveFundBankDetailResponse
        
        ''' <summary>
        ''' A short stem follows the same rule as the long ones: ".../SaveCapTrn" + "Response" gives
        ''' ".../SaveCapTrnResponse", and + "ServiceFault" + "Fault" gives
        ''' ".../SaveCapTrnServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SaveCapTrn", ReplyAction:="http://tempuri.org/ICashService/SaveCapTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SaveCapTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveCapTrn(ByVal request As PelnoVik.RS_CashService.SaveCapTrnRequest) As PelnoVik.RS_CashService.SaveCapTrnResponse
        
        ''' <summary>
        ''' Begin form of SaveCapTrn. It takes the same SaveCapTrnRequest type as the blocking
        ''' method, so one request object can be passed to either form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/SaveCapTrn", ReplyAction:="http://tempuri.org/ICashService/SaveCapTrnResponse")>  _
        Function BeginSaveCapTrn(ByVal request As PelnoVik.RS_CashService.SaveCapTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns SaveCapTrnResponse. Calling it before the operation completes blocks until it
        ''' does, which makes the Begin/End pair behave like the blocking call for that caller.
        ''' </summary>
        Function EndSaveCapTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SaveCapTrnResponse
        
        ''' <summary>
        ''' The stem ends in capital "ID". As with every operation here, the fault detail is the
        ''' single ServiceFault type under the element name "ServiceFault" in the service's
        ''' data-contract namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveID", ReplyAction:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse
        
        ''' <summary>
        ''' Begin form of GetCshReserveTrnByReserveID. It carries no fault contract of its own; the
        ''' only ServiceFault declaration for this operation is on the blocking method above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveID", ReplyAction:="http://tempuri.org/ICashService/GetCshReserveTrnByReserveIDResponse")>  _
        Function BeginGetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshReserveTrnByReserveIDResponse for the call that
        ''' BeginGetCshReserveTrnByReserveID started, or rethrows that call's failure.
        ''' </summary>
        Function EndGetCshReserveTrnByReserveID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse
        
        ''' <summary>
        ''' Shares "CshReserveTrn" with GetCshReserveTrnByReserveID but has its own stem, so it is a
        ''' separate operation with its own request, response and fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateCshReserveTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCshReserveTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateCshReserveTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshReserveTrn(ByVal request As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest) As PelnoVik.RS_CashService.UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' Begin form of UpdateCshReserveTrn. An exception raised while starting the send, for
        ''' example on a closed or faulted channel, comes out of this call directly rather than
        ''' through EndUpdateCshReserveTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/UpdateCshReserveTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateCshReserveTrnResponse")>  _
        Function BeginUpdateCshReserveTrn(ByVal request As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdateCshReserveTrnResponse, or rethrows the call's fault or transport
        ''' exception. A FaultException is itself a CommunicationException, so a handler for the
        ''' base type also catches declared faults.
        ''' </summary>
        Function EndUpdateCshReserveTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' The fault Action breaks mid-word. "...ForProposeDealServiceFaultFaul" &amp; "t" joins
        ''' into ".../UpdateMasterRatioFlagForProposeDealServiceFaultFault", which keeps the same
        ''' operation + "ServiceFault" + "Fault" shape as every other fault action here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDeal", ReplyAction:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' Begin form of UpdateMasterRatioFlagForProposeDeal. Its Action and ReplyAction are single
        ''' literals that must equal the blocking method's strings; only that method's fault action
        ''' is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDeal", ReplyAction:="http://tempuri.org/ICashService/UpdateMasterRatioFlagForProposeDealResponse")>  _
        Function BeginUpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' "EndUpdateMasterRatioFlagForProposeDeal" minus the three-letter "End", and
        ''' "BeginUpdateMasterRatioFlagForProposeDeal" minus the five-letter "Begin", both give
        ''' "UpdateMasterRatioFlagForProposeDeal". That shared remainder is what pairs the two
        ''' methods.
        ''' </summary>
        Function EndUpdateMasterRatioFlagForProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' ".../DownloadMaturity" is a complete Action, not a prefix. DownloadMaturityProposeDeal,
        ''' DownloadOmnibusMaturity and DownloadAllSettledMaturity each have their own full string,
        ''' and dispatch compares the whole text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturity(ByVal request As PelnoVik.RS_CashService.DownloadMaturityRequest) As PelnoVik.RS_CashService.DownloadMaturityResponse
        
        ''' <summary>
        ''' Begin form of DownloadMaturity. The callback may be Nothing when the caller instead
        ''' polls IAsyncResult.IsCompleted or waits on AsyncWaitHandle before calling
        ''' EndDownloadMaturity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DownloadMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityResponse")>  _
        Function BeginDownloadMaturity(ByVal request As PelnoVik.RS_CashService.DownloadMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DownloadMaturityResponse. When Begin was given no callback, calling this method
        ''' is how the caller waits for and collects the result.
        ''' </summary>
        Function EndDownloadMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadMaturityResponse
        
        ''' <summary>
        ''' Begins with the same text as DownloadMaturity, yet ".../DownloadMaturityProposeDeal" is
        ''' its own Action. Trimming it to the shorter name would route the request to the other
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDeal", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest) As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse
        
        ''' <summary>
        ''' Begin form of DownloadMaturityProposeDeal. Its request type differs from
        ''' DownloadMaturityRequest, so the compiler rejects a request object passed to the wrong
        ''' Download Begin method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DownloadMaturityProposeDeal", ReplyAction:="http://tempuri.org/ICashService/DownloadMaturityProposeDealResponse")>  _
        Function BeginDownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DownloadMaturityProposeDealResponse from the call that the matching Begin method
        ''' started, waiting first if the reply has not yet arrived.
        ''' </summary>
        Function EndDownloadMaturityProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse
        
        ''' <summary>
        ''' Action ".../DownloadOmnibusMaturity". XmlSerializer writes both the request and any
        ''' ServiceFault detail for this call, under the SupportFaults setting on the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadOmnibusMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest) As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse
        
        ''' <summary>
        ''' Begin form of DownloadOmnibusMaturity. asyncState comes back unchanged on the
        ''' IAsyncResult, which lets one shared callback tell apart several downloads that are in
        ''' flight at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DownloadOmnibusMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadOmnibusMaturityResponse")>  _
        Function BeginDownloadOmnibusMaturity(ByVal request As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DownloadOmnibusMaturityResponse. The IAsyncResult must come from
        ''' BeginDownloadOmnibusMaturity, not from another Download Begin method, even though all of
        ''' them return the same interface type.
        ''' </summary>
        Function EndDownloadOmnibusMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse
        
        ''' <summary>
        ''' "All" and "Settled" belong to the stem ".../DownloadAllSettledMaturity". The reply and
        ''' fault actions extend exactly that stem with "Response" and "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadAllSettledMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest) As PelnoVik.RS_CashService.DownloadAllSettledMaturityResponse
        
        ''' <summary>
        ''' Begin form of DownloadAllSettledMaturity. A reply larger than the binding's
        ''' MaxReceivedMessageSize fails as a communication exception rather than arriving cut
        ''' short, and that exception is thrown from the End call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DownloadAllSettledMaturity", ReplyAction:="http://tempuri.org/ICashService/DownloadAllSettledMaturityResponse")>  _
        Function BeginDownloadAllSettledMaturity(ByVal request As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DownloadAllSettledMaturityResponse, or throws when the reply could not be
        ''' received or read.
        ''' </summary>
        Function EndDownloadAllSettledMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadAllSettledMaturityResponse
        
        ''' <summary>
        ''' The whole result of ".../GetAllFoCash" comes back in one response message, so the
        ''' binding's MaxReceivedMessageSize caps how large that reply can be.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetAllFoCash", ReplyAction:="http://tempuri.org/ICashService/GetAllFoCashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetAllFoCashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFoCash(ByVal request As PelnoVik.RS_CashService.GetAllFoCashRequest) As PelnoVik.RS_CashService.GetAllFoCashResponse
        
        ''' <summary>
        ''' Begin form of GetAllFoCash. GetAllFoCashRequest is the only data the caller supplies;
        ''' callback and asyncState stay on the client and are not sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetAllFoCash", ReplyAction:="http://tempuri.org/ICashService/GetAllFoCashResponse")>  _
        Function BeginGetAllFoCash(ByVal request As PelnoVik.RS_CashService.GetAllFoCashRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetAllFoCashResponse. If the reply exceeded the binding's size quota, that error
        ''' is thrown here, not from BeginGetAllFoCash.
        ''' </summary>
        Function EndGetAllFoCash(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAllFoCashResponse
        
        ''' <summary>
        ''' The placement operations DownloadPlacement, EditPlacement, BatchPlacementReversal and
        ''' BatchPlacementChecking each have separate Actions and separate request and response
        ''' types, and share nothing at the contract level.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DownloadPlacement", ReplyAction:="http://tempuri.org/ICashService/DownloadPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DownloadPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadPlacement(ByVal request As PelnoVik.RS_CashService.DownloadPlacementRequest) As PelnoVik.RS_CashService.DownloadPlacementResponse
        
        ''' <summary>
        ''' Begin form of DownloadPlacement. Several Begin calls may be outstanding at once; each
        ''' gets its own IAsyncResult, and that IAsyncResult must go to its own End call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DownloadPlacement", ReplyAction:="http://tempuri.org/ICashService/DownloadPlacementResponse")>  _
        Function BeginDownloadPlacement(ByVal request As PelnoVik.RS_CashService.DownloadPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DownloadPlacementResponse for the IAsyncResult given, waiting for the reply
        ''' first if the call has not completed.
        ''' </summary>
        Function EndDownloadPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadPlacementResponse
        
        ''' <summary>
        ''' ".../DeleteFoCshPositionTrnByID" shares "FoCshPositionTrnByID" with
        ''' CancelTradeFoCshPositionTrnByID. Only the leading verb separates the two Actions, so an
        ''' edit to one must not spill into the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' Begin form of DeleteFoCshPositionTrnByID. Success is known only when
        ''' EndDeleteFoCshPositionTrnByID returns without throwing, so code that depends on it
        ''' should run after that point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/DeleteFoCshPositionTrnByIDResponse")>  _
        Function BeginDeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DeleteFoCshPositionTrnByIDResponse. A ServiceFault or transport error from the
        ''' call is rethrown here, once, to whoever calls End.
        ''' </summary>
        Function EndDeleteFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' The stem ".../CancelTradeFoCshPositionTrnByID" is the longer sibling of
        ''' DeleteFoCshPositionTrnByID. Its reply and fault actions are that stem plus "Response"
        ''' and plus "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' Begin form of CancelTradeFoCshPositionTrnByID. A timeout reported later by End leaves
        ''' the client without a reply, and it does not show whether the service acted on the
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByID", ReplyAction:="http://tempuri.org/ICashService/CancelTradeFoCshPositionTrnByIDResponse")>  _
        Function BeginCancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns CancelTradeFoCshPositionTrnByIDResponse from the call that this IAsyncResult
        ''' belongs to.
        ''' </summary>
        Function EndCancelTradeFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDResponse
        
        ''' <summary>
        ''' XmlSerializer writes only the public read/write fields and properties of
        ''' EditPlacementRequest, so only those reach the service for ".../EditPlacement".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/EditPlacement", ReplyAction:="http://tempuri.org/ICashService/EditPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/EditPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditPlacement(ByVal request As PelnoVik.RS_CashService.EditPlacementRequest) As PelnoVik.RS_CashService.EditPlacementResponse
        
        ''' <summary>
        ''' Begin form of EditPlacement, with the same Action and ReplyAction as the blocking
        ''' method; both strings are required for the pair to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/EditPlacement", ReplyAction:="http://tempuri.org/ICashService/EditPlacementResponse")>  _
        Function BeginEditPlacement(ByVal request As PelnoVik.RS_CashService.EditPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns EditPlacementResponse, or throws the failure of the call that BeginEditPlacement
        ''' started.
        ''' </summary>
        Function EndEditPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EditPlacementResponse
        
        ''' <summary>
        ''' Like GetOmnibusFundsList, this stem ends in "List". Each returns one response object
        ''' holding whatever the service sends, under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusGroupingList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusGroupingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusGroupingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest) As PelnoVik.RS_CashService.GetOmnibusGroupingListResponse
        
        ''' <summary>
        ''' Begin form of GetOmnibusGroupingList. Removing "Begin" must leave
        ''' "GetOmnibusGroupingList" exactly for the pairing to hold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetOmnibusGroupingList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusGroupingListResponse")>  _
        Function BeginGetOmnibusGroupingList(ByVal request As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetOmnibusGroupingListResponse once the call that BeginGetOmnibusGroupingList
        ''' started has completed.
        ''' </summary>
        Function EndGetOmnibusGroupingList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusGroupingListResponse
        
        ''' <summary>
        ''' ".../GetOmnibusFundsList" differs from ".../GetOmnibusGroupingList" only after
        ''' "Omnibus". The two stems must not be swapped when the fault or reply actions are edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetOmnibusFundsList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusFundsListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetOmnibusFundsListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_CashService.GetOmnibusFundsListRequest) As PelnoVik.RS_CashService.GetOmnibusFundsListResponse
        
        ''' <summary>
        ''' Begin form of GetOmnibusFundsList. The caller's thread is free as soon as this returns,
        ''' and the result is collected through EndGetOmnibusFundsList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetOmnibusFundsList", ReplyAction:="http://tempuri.org/ICashService/GetOmnibusFundsListResponse")>  _
        Function BeginGetOmnibusFundsList(ByVal request As PelnoVik.RS_CashService.GetOmnibusFundsListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetOmnibusFundsListResponse, or throws FaultException(Of ServiceFault) if the
        ''' service answered with its declared fault.
        ''' </summary>
        Function EndGetOmnibusFundsList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusFundsListResponse
        
        ''' <summary>
        ''' Like every operation here, this declares only the blocking method's fault contract.
        ''' Through the Begin/End pair, a fault from the service surfaces when
        ''' EndReverseCashMultipleEvent is called, not when the Begin call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseCashMultipleEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseCashMultipleEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseCashMultipleEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest) As PelnoVik.RS_CashService.ReverseCashMultipleEventResponse
        
        ''' <summary>
        ''' Begin form of ReverseCashMultipleEvent. One request object goes out, however many
        ''' entries it holds, and exactly one reply or failure comes back for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseCashMultipleEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseCashMultipleEventResponse")>  _
        Function BeginReverseCashMultipleEvent(ByVal request As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseCashMultipleEventResponse for the single message exchange that the
        ''' matching Begin call started.
        ''' </summary>
        Function EndReverseCashMultipleEvent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseCashMultipleEventResponse
        
        ''' <summary>
        ''' Whether run through this method or through
        ''' BeginBatchPlacementReversal/EndBatchPlacementReversal, the outcome is known only from
        ''' the response or exception of the finishing call. Begin returning does not mean the
        ''' service accepted the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/BatchPlacementReversal", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/BatchPlacementReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchPlacementReversal(ByVal request As PelnoVik.RS_CashService.BatchPlacementReversalRequest) As PelnoVik.RS_CashService.BatchPlacementReversalResponse
        
        ''' <summary>
        ''' Begin form of BatchPlacementReversal, with identical Action and ReplyAction. Its
        ''' callback receives an IAsyncResult that must be passed to EndBatchPlacementReversal to
        ''' learn the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/BatchPlacementReversal", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementReversalResponse")>  _
        Function BeginBatchPlacementReversal(ByVal request As PelnoVik.RS_CashService.BatchPlacementReversalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns BatchPlacementReversalResponse. A FaultException(Of ServiceFault) means the
        ''' service sent its declared fault, while other CommunicationException types come from the
        ''' channel or transport.
        ''' </summary>
        Function EndBatchPlacementReversal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.BatchPlacementReversalResponse
        
        ''' <summary>
        ''' AddBatchCashReservation, ListCashReservationTrn and CancelCashReservation use separate
        ''' stems from ".../AddCashReservation", so each is its own operation with its own types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCashReservation(ByVal request As PelnoVik.RS_CashService.AddCashReservationRequest) As PelnoVik.RS_CashService.AddCashReservationResponse
        
        ''' <summary>
        ''' Begin form of AddCashReservation. asyncState may be Nothing, and then
        ''' IAsyncResult.AsyncState is Nothing as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/AddCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddCashReservationResponse")>  _
        Function BeginAddCashReservation(ByVal request As PelnoVik.RS_CashService.AddCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns AddCashReservationResponse once the call is complete, or rethrows its failure.
        ''' </summary>
        Function EndAddCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddCashReservationResponse
        
        ''' <summary>
        ''' Sends one request object and gets one response object back, whatever the request
        ''' carries. There is no per-item reply at this level, and a ServiceFault fails the call as
        ''' a whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AddBatchCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddBatchCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AddBatchCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBatchCashReservation(ByVal request As PelnoVik.RS_CashService.AddBatchCashReservationRequest) As PelnoVik.RS_CashService.AddBatchCashReservationResponse
        
        ''' <summary>
        ''' Begin form of AddBatchCashReservation. The whole batch travels in the one request object
        ''' passed here and is answered by one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/AddBatchCashReservation", ReplyAction:="http://tempuri.org/ICashService/AddBatchCashReservationResponse")>  _
        Function BeginAddBatchCashReservation(ByVal request As PelnoVik.RS_CashService.AddBatchCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns AddBatchCashReservationResponse. When it throws, no response object is returned,
        ''' so no part of the outcome reaches the caller through the return value.
        ''' </summary>
        Function EndAddBatchCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddBatchCashReservationResponse
        
        ''' <summary>
        ''' ".../ListCashReservationTrn" follows the common rule: reply action = stem + "Response",
        ''' fault action = stem + "ServiceFault" + "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ListCashReservationTrn", ReplyAction:="http://tempuri.org/ICashService/ListCashReservationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ListCashReservationTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListCashReservationTrn(ByVal request As PelnoVik.RS_CashService.ListCashReservationTrnRequest) As PelnoVik.RS_CashService.ListCashReservationTrnResponse
        
        ''' <summary>
        ''' Begin form of ListCashReservationTrn. Its IAsyncResult is tied to this operation and is
        ''' valid only with EndListCashReservationTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ListCashReservationTrn", ReplyAction:="http://tempuri.org/ICashService/ListCashReservationTrnResponse")>  _
        Function BeginListCashReservationTrn(ByVal request As PelnoVik.RS_CashService.ListCashReservationTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ListCashReservationTrnResponse, waiting first if the reply has not arrived yet.
        ''' </summary>
        Function EndListCashReservationTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ListCashReservationTrnResponse
        
        ''' <summary>
        ''' UploadBankChargestoMJ shares the text "BankCharges" with ".../GetBankCharges" but has a
        ''' different stem, so the two are separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetBankCharges", ReplyAction:="http://tempuri.org/ICashService/GetBankChargesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetBankChargesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankCharges(ByVal request As PelnoVik.RS_CashService.GetBankChargesRequest) As PelnoVik.RS_CashService.GetBankChargesResponse
        
        ''' <summary>
        ''' Begin form of GetBankCharges. The callback can run on a different thread from the one
        ''' that called Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetBankCharges", ReplyAction:="http://tempuri.org/ICashService/GetBankChargesResponse")>  _
        Function BeginGetBankCharges(ByVal request As PelnoVik.RS_CashService.GetBankChargesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetBankChargesResponse for the matching Begin call, or rethrows the call's
        ''' failure.
        ''' </summary>
        Function EndGetBankCharges(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetBankChargesResponse
        
        ''' <summary>
        ''' The lowercase "to" in "UploadBankChargestoMJ" is part of the Action and of all three
        ''' method names. Capitalising it in one place only breaks the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UploadBankChargestoMJ", ReplyAction:="http://tempuri.org/ICashService/UploadBankChargestoMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UploadBankChargestoMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_CashService.UploadBankChargestoMJRequest) As PelnoVik.RS_CashService.UploadBankChargestoMJResponse
        
        ''' <summary>
        ''' Removing "Begin" leaves "UploadBankChargestoMJ", lowercase "to" included, which must
        ''' equal the blocking method's name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/UploadBankChargestoMJ", ReplyAction:="http://tempuri.org/ICashService/UploadBankChargestoMJResponse")>  _
        Function BeginUploadBankChargestoMJ(ByVal request As PelnoVik.RS_CashService.UploadBankChargestoMJRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UploadBankChargestoMJResponse, or throws the call's fault, timeout or
        ''' communication exception.
        ''' </summary>
        Function EndUploadBankChargestoMJ(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadBankChargestoMJResponse
        
        ''' <summary>
        ''' "...TradeDateServiceFault" &amp; "Fault" join into
        ''' ".../GetCashCurrentHoldingByFundNTradeDateServiceFaultFault". The break falls between
        ''' the two halves of the suffix, so an edit that drops or doubles either half changes the
        ''' fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse
        
        ''' <summary>
        ''' Begin form of GetCashCurrentHoldingByFundNTradeDate. Unlike the fault action on the
        ''' blocking method, its Action and ReplyAction are single literals and need no joining.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetCashCurrentHoldingByFundNTradeDateResponse")>  _
        Function BeginGetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashCurrentHoldingByFundNTradeDateResponse; the capital N must match in the
        ''' Begin and End names for the two to pair.
        ''' </summary>
        Function EndGetCashCurrentHoldingByFundNTradeDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse
        
        ''' <summary>
        ''' "FRX" stays in capitals in ".../GetFRXTrnListing", and ReverseFRXEvent repeats it in its
        ''' own stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFRXTrnListing", ReplyAction:="http://tempuri.org/ICashService/GetFRXTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFRXTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFRXTrnListing(ByVal request As PelnoVik.RS_CashService.GetFRXTrnListingRequest) As PelnoVik.RS_CashService.GetFRXTrnListingResponse
        
        ''' <summary>
        ''' Begin form of GetFRXTrnListing. Removing "Begin" leaves "GetFRXTrnListing", the name
        ''' that ties it to the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetFRXTrnListing", ReplyAction:="http://tempuri.org/ICashService/GetFRXTrnListingResponse")>  _
        Function BeginGetFRXTrnListing(ByVal request As PelnoVik.RS_CashService.GetFRXTrnListingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFRXTrnListingResponse for the IAsyncResult that BeginGetFRXTrnListing
        ''' returned.
        ''' </summary>
        Function EndGetFRXTrnListing(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFRXTrnListingResponse
        
        ''' <summary>
        ''' Like ReverseCashMultipleEvent, this stem ends in "Event", but the two strings differ and
        ''' are dispatched as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseFRXEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseFRXEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseFRXEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_CashService.ReverseFRXEventRequest) As PelnoVik.RS_CashService.ReverseFRXEventResponse
        
        ''' <summary>
        ''' Begin form of ReverseFRXEvent. Begin returning does not mean the request was accepted;
        ''' only EndReverseFRXEvent reports that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseFRXEvent", ReplyAction:="http://tempuri.org/ICashService/ReverseFRXEventResponse")>  _
        Function BeginReverseFRXEvent(ByVal request As PelnoVik.RS_CashService.ReverseFRXEventRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseFRXEventResponse, or rethrows a ServiceFault as FaultException(Of
        ''' ServiceFault).
        ''' </summary>
        Function EndReverseFRXEvent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseFRXEventResponse
        
        ''' <summary>
        ''' The doubled word is part of the operation name and its Action string, and must be used
        ''' as it stands in all three methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecord", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseRepoRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest) As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse
        
        ''' <summary>
        ''' Dropping the five-letter "Begin" from "BeginReverseReverseRepoRecord" must leave the
        ''' doubled "ReverseReverse" intact, giving "ReverseReverseRepoRecord".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseReverseRepoRecord", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseRepoRecordResponse")>  _
        Function BeginReverseReverseRepoRecord(ByVal request As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' "EndReverseReverseRepoRecord" minus the three-letter "End" gives
        ''' "ReverseReverseRepoRecord", the name shared with the other two methods.
        ''' </summary>
        Function EndReverseReverseRepoRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse
        
        ''' <summary>
        ''' As with ReverseReverseRepoRecord, the name and its Action repeat "Reverse" twice. The
        ''' Begin and End names below must repeat it too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseReverseBondView", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseBondViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseReverseBondViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_CashService.ReverseReverseBondViewRequest) As PelnoVik.RS_CashService.ReverseReverseBondViewResponse
        
        ''' <summary>
        ''' Begin form of ReverseReverseBondView. Its Action and ReplyAction keep the doubled word,
        ''' as the blocking method's do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseReverseBondView", ReplyAction:="http://tempuri.org/ICashService/ReverseReverseBondViewResponse")>  _
        Function BeginReverseReverseBondView(ByVal request As PelnoVik.RS_CashService.ReverseReverseBondViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseReverseBondViewResponse from the call started by
        ''' BeginReverseReverseBondView.
        ''' </summary>
        Function EndReverseReverseBondView(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseReverseBondViewResponse
        
        ''' <summary>
        ''' ".../ReverseRepoCreateBBBC" has a single "Reverse", unlike ReverseReverseRepoRecord, so
        ''' the two must not be confused when Action strings are copied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBC", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse
        
        ''' <summary>
        ''' Begin form of ReverseRepoCreateBBBC. Its Action must equal the blocking method's,
        ''' capital "BBBC" included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseRepoCreateBBBC", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoCreateBBBCResponse")>  _
        Function BeginReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseRepoCreateBBBCResponse, or throws what the call failed with.
        ''' </summary>
        Function EndReverseRepoCreateBBBC(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse
        
        ''' <summary>
        ''' Reply action ".../ReverseRepoUpdateThresholdResponse" and fault action
        ''' ".../ReverseRepoUpdateThresholdServiceFaultFault" both grow from the stem
        ''' ".../ReverseRepoUpdateThreshold".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThreshold", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse
        
        ''' <summary>
        ''' Begin form of ReverseRepoUpdateThreshold. The caller's thread is released at once, and
        ''' the result waits for EndReverseRepoUpdateThreshold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseRepoUpdateThreshold", ReplyAction:="http://tempuri.org/ICashService/ReverseRepoUpdateThresholdResponse")>  _
        Function BeginReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseRepoUpdateThresholdResponse for the matching IAsyncResult.
        ''' </summary>
        Function EndReverseRepoUpdateThreshold(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse
        
        ''' <summary>
        ''' The stem keeps a lowercase q between "Edit" and "Event". The same lowercase q appears in
        ''' GetTransactionbyqEventTrxID, GetMarginByqFacilityID and
        ''' GetPositionTrnByqTrnCodeqMasterID, and must be copied as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse
        
        ''' <summary>
        ''' Begin form of GetMarginByEditqEventTrxID. Removing "Begin" must yield the name with its
        ''' lowercase q unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByEditqEventTrxIDResponse")>  _
        Function BeginGetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetMarginByEditqEventTrxIDResponse, or rethrows the call's failure.
        ''' </summary>
        Function EndGetMarginByEditqEventTrxID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse
        
        ''' <summary>
        ''' "...qMasterIDServiceFaultFaul" &amp; "t" join into
        ''' ".../GetPositionTrnByqTrnCodeqMasterIDServiceFaultFault". The lowercase q's are part of
        ''' the operation name and the Action, and must stay as they are in all three methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterID", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse
        
        ''' <summary>
        ''' Begin form of GetPositionTrnByqTrnCodeqMasterID. Its ReplyAction is written in one
        ''' piece, unlike the split fault action on the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterID", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnByqTrnCodeqMasterIDResponse")>  _
        Function BeginGetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetPositionTrnByqTrnCodeqMasterIDResponse. The End name must carry both
        ''' lowercase q's to pair with the Begin method.
        ''' </summary>
        Function EndGetPositionTrnByqTrnCodeqMasterID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse
        
        ''' <summary>
        ''' This stem has a capital "By" and then a lowercase q, whereas GetFacilitybyFacilityID
        ''' uses a lowercase "by". Each Action is matched exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetMarginByqFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByqFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetMarginByqFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByqFacilityID(ByVal request As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest) As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse
        
        ''' <summary>
        ''' Begin form of GetMarginByqFacilityID, with the same Action and ReplyAction as the
        ''' blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetMarginByqFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetMarginByqFacilityIDResponse")>  _
        Function BeginGetMarginByqFacilityID(ByVal request As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetMarginByqFacilityIDResponse once the call is done.
        ''' </summary>
        Function EndGetMarginByqFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse
        
        ''' <summary>
        ''' ".../ReverseMargin" is a prefix of ".../ReverseMarginByFacilityID", but dispatch
        ''' compares whole strings, so the two operations never collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMargin", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMargin(ByVal request As PelnoVik.RS_CashService.ReverseMarginRequest) As PelnoVik.RS_CashService.ReverseMarginResponse
        
        ''' <summary>
        ''' Begin form of ReverseMargin. Its request type differs from
        ''' ReverseMarginByFacilityIDRequest, so the compiler keeps the two calls from being mixed
        ''' up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseMargin", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginResponse")>  _
        Function BeginReverseMargin(ByVal request As PelnoVik.RS_CashService.ReverseMarginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseMarginResponse for the call that BeginReverseMargin started.
        ''' </summary>
        Function EndReverseMargin(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseMarginResponse
        
        ''' <summary>
        ''' ".../ReverseMarginByFacilityID" is its own operation, and its fault action is that full
        ''' stem plus "ServiceFaultFault", not ReverseMargin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityID", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse
        
        ''' <summary>
        ''' Begin form of ReverseMarginByFacilityID. The callback fires once, with either the reply
        ''' or a failure ready for End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/ReverseMarginByFacilityID", ReplyAction:="http://tempuri.org/ICashService/ReverseMarginByFacilityIDResponse")>  _
        Function BeginReverseMarginByFacilityID(ByVal request As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ReverseMarginByFacilityIDResponse, or throws the call's fault or transport
        ''' exception.
        ''' </summary>
        Function EndReverseMarginByFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse
        
        ''' <summary>
        ''' ".../GetUpliftmentListing" is separate from executeUpliftProcess, which starts with a
        ''' lowercase "execute" and has a different stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetUpliftmentListing", ReplyAction:="http://tempuri.org/ICashService/GetUpliftmentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetUpliftmentListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpliftmentListing(ByVal request As PelnoVik.RS_CashService.GetUpliftmentListingRequest) As PelnoVik.RS_CashService.GetUpliftmentListingResponse
        
        ''' <summary>
        ''' Begin form of GetUpliftmentListing. Removing "Begin" gives "GetUpliftmentListing"
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetUpliftmentListing", ReplyAction:="http://tempuri.org/ICashService/GetUpliftmentListingResponse")>  _
        Function BeginGetUpliftmentListing(ByVal request As PelnoVik.RS_CashService.GetUpliftmentListingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetUpliftmentListingResponse for the matching Begin call.
        ''' </summary>
        Function EndGetUpliftmentListing(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetUpliftmentListingResponse
        
        ''' <summary>
        ''' This stem uses a lowercase "by" and a lowercase q, while GetMarginByEditqEventTrxID
        ''' spells "By" with a capital. Stems cannot be copied between the two without changing
        ''' case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse
        
        ''' <summary>
        ''' Begin form of GetTransactionbyqEventTrxID. The lowercase "by" and q must survive in the
        ''' remainder after "Begin".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyqEventTrxIDResponse")>  _
        Function BeginGetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetTransactionbyqEventTrxIDResponse, or rethrows the failure of the call.
        ''' </summary>
        Function EndGetTransactionbyqEventTrxID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse
        
        ''' <summary>
        ''' Uses the same lowercase "by" as GetTransactionbyqEventTrxID, under its own stem
        ''' ".../GetTransactionbyGroupID".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetTransactionbyGroupID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetTransactionbyGroupIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionbyGroupID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest) As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse
        
        ''' <summary>
        ''' Begin form of GetTransactionbyGroupID. Its IAsyncResult belongs to this operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetTransactionbyGroupID", ReplyAction:="http://tempuri.org/ICashService/GetTransactionbyGroupIDResponse")>  _
        Function BeginGetTransactionbyGroupID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetTransactionbyGroupIDResponse once the call has completed.
        ''' </summary>
        Function EndGetTransactionbyGroupID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse
        
        ''' <summary>
        ''' The request and response for ".../UpdateFacilityTrn" are written by XmlSerializer, as
        ''' they are for every operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/UpdateFacilityTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateFacilityTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/UpdateFacilityTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFacilityTrn(ByVal request As PelnoVik.RS_CashService.UpdateFacilityTrnRequest) As PelnoVik.RS_CashService.UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' Begin form of UpdateFacilityTrn. Whether the update succeeded is known only after
        ''' EndUpdateFacilityTrn returns without throwing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/UpdateFacilityTrn", ReplyAction:="http://tempuri.org/ICashService/UpdateFacilityTrnResponse")>  _
        Function BeginUpdateFacilityTrn(ByVal request As PelnoVik.RS_CashService.UpdateFacilityTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdateFacilityTrnResponse, or throws the call's failure.
        ''' </summary>
        Function EndUpdateFacilityTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' The lowercase "by" appears in all three method names and in every Action string of this
        ''' operation, and it must stay that way in each of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse
        
        ''' <summary>
        ''' Begin form of GetFacilitybyFacilityID, with identical Action and ReplyAction to the
        ''' blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetFacilitybyFacilityID", ReplyAction:="http://tempuri.org/ICashService/GetFacilitybyFacilityIDResponse")>  _
        Function BeginGetFacilitybyFacilityID(ByVal request As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFacilitybyFacilityIDResponse for the matching IAsyncResult.
        ''' </summary>
        Function EndGetFacilitybyFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse
        
        ''' <summary>
        ''' ".../GetCshMaturityForNorrotor" and ".../GetCshHoldingForNorrotor" differ only in the
        ''' middle word. Each is a distinct Action with its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_CashService.GetCshMaturityForNorrotorResponse
        
        ''' <summary>
        ''' Begin form of GetCshMaturityForNorrotor. Removing "Begin" must leave
        ''' "GetCshMaturityForNorrotor" unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCshMaturityForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshMaturityForNorrotorResponse")>  _
        Function BeginGetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshMaturityForNorrotorResponse from the finished call.
        ''' </summary>
        Function EndGetCshMaturityForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshMaturityForNorrotorResponse
        
        ''' <summary>
        ''' Sibling of GetCshMaturityForNorrotor under the stem ".../GetCshHoldingForNorrotor". Its
        ''' reply and fault actions extend that stem only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_CashService.GetCshHoldingForNorrotorResponse
        
        ''' <summary>
        ''' Begin form of GetCshHoldingForNorrotor. The callback may run on a thread other than the
        ''' caller's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetCshHoldingForNorrotor", ReplyAction:="http://tempuri.org/ICashService/GetCshHoldingForNorrotorResponse")>  _
        Function BeginGetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshHoldingForNorrotorResponse, or rethrows the failure of the call.
        ''' </summary>
        Function EndGetCshHoldingForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshHoldingForNorrotorResponse
        
        ''' <summary>
        ''' "...TradeDateService" &amp; "FaultFault" join into
        ''' ".../GetPositionTrnbyTrnCodeFundCodeTradeDateServiceFaultFault". The lowercase "by"
        ''' matches the method names and must not be recapitalised in one place only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        ''' <summary>
        ''' "...TradeDateRespons" &amp; "e" join into the same ReplyAction as the blocking method
        ''' above. Both strings must stay equal once concatenated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDate", ReplyAction:="http://tempuri.org/ICashService/GetPositionTrnbyTrnCodeFundCodeTradeDateRespons"& _ 
            "e")>  _
        Function BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' "EndGetPositionTrnbyTrnCodeFundCodeTradeDate" minus "End" matches the Begin remainder,
        ''' with the lowercase "by" in both names.
        ''' </summary>
        Function EndGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        ''' <summary>
        ''' "BA" stays in capitals in the Action ".../SellBA", the reply ".../SellBAResponse" and
        ''' the fault ".../SellBAServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/SellBA", ReplyAction:="http://tempuri.org/ICashService/SellBAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/SellBAServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SellBA(ByVal request As PelnoVik.RS_CashService.SellBARequest) As PelnoVik.RS_CashService.SellBAResponse
        
        ''' <summary>
        ''' Begin form of SellBA. It returns before any reply has arrived, so the outcome comes only
        ''' from EndSellBA.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/SellBA", ReplyAction:="http://tempuri.org/ICashService/SellBAResponse")>  _
        Function BeginSellBA(ByVal request As PelnoVik.RS_CashService.SellBARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns SellBAResponse, or throws FaultException(Of ServiceFault) or a communication
        ''' exception from the call.
        ''' </summary>
        Function EndSellBA(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SellBAResponse
        
        ''' <summary>
        ''' Its Action, ReplyAction and fault Action follow the same ".../CancelCashReservation"
        ''' stem. Renaming the operation on one side only breaks every one of the three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/CancelCashReservation", ReplyAction:="http://tempuri.org/ICashService/CancelCashReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/CancelCashReservationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelCashReservation(ByVal request As PelnoVik.RS_CashService.CancelCashReservationRequest) As PelnoVik.RS_CashService.CancelCashReservationResponse
        
        ''' <summary>
        ''' Begin form of CancelCashReservation. Its Action and ReplyAction must keep the
        ''' ".../CancelCashReservation" stem used by the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/CancelCashReservation", ReplyAction:="http://tempuri.org/ICashService/CancelCashReservationResponse")>  _
        Function BeginCancelCashReservation(ByVal request As PelnoVik.RS_CashService.CancelCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns CancelCashReservationResponse for the call that BeginCancelCashReservation
        ''' started.
        ''' </summary>
        Function EndCancelCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CancelCashReservationResponse
        
        ''' <summary>
        ''' The fault Action is ".../BatchPlacementChecking" + "ServiceFault" + "Fault". It must
        ''' keep the same stem as this operation's Action if either is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/BatchPlacementChecking", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementCheckingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/BatchPlacementCheckingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchPlacementChecking(ByVal request As PelnoVik.RS_CashService.BatchPlacementCheckingRequest) As PelnoVik.RS_CashService.BatchPlacementCheckingResponse
        
        ''' <summary>
        ''' Begin form of BatchPlacementChecking. It returns before the reply arrives, so the result
        ''' is known only from EndBatchPlacementChecking.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/BatchPlacementChecking", ReplyAction:="http://tempuri.org/ICashService/BatchPlacementCheckingResponse")>  _
        Function BeginBatchPlacementChecking(ByVal request As PelnoVik.RS_CashService.BatchPlacementCheckingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns BatchPlacementCheckingResponse, or rethrows the call's fault, timeout or
        ''' communication exception.
        ''' </summary>
        Function EndBatchPlacementChecking(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.BatchPlacementCheckingResponse
        
        ''' <summary>
        ''' This is the last operation in the contract. Any new operation added after it needs all
        ''' three forms, with identical Action and ReplyAction strings on the blocking and Begin
        ''' methods and an End method named to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICashService/AMLTOMSUploadChecking", ReplyAction:="http://tempuri.org/ICashService/AMLTOMSUploadCheckingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICashService/AMLTOMSUploadCheckingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AMLTOMSUploadChecking(ByVal request As PelnoVik.RS_CashService.AMLTOMSUploadCheckingRequest) As PelnoVik.RS_CashService.AMLTOMSUploadCheckingResponse
        
        ''' <summary>
        ''' Removing the five-letter "Begin" leaves "AMLTOMSUploadChecking", in the same capitals as
        ''' the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICashService/AMLTOMSUploadChecking", ReplyAction:="http://tempuri.org/ICashService/AMLTOMSUploadCheckingResponse")>  _
        Function BeginAMLTOMSUploadChecking(ByVal request As PelnoVik.RS_CashService.AMLTOMSUploadCheckingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End form of the contract's last operation. It returns AMLTOMSUploadCheckingResponse, or
        ''' throws the failure of the call started by BeginAMLTOMSUploadChecking.
        ''' </summary>
        Function EndAMLTOMSUploadChecking(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AMLTOMSUploadCheckingResponse
        
    End Interface
    
End Namespace
