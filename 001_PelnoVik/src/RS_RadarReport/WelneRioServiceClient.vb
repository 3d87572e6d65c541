' Calls the remote IWelneRioService over WCF. The class inherits ClientBase(Of IWelneRioService),
' which builds the channel from either the application configuration or a binding and address the
' caller supplies, and it implements the same contract, so callers can use the proxy as the
' service interface. For the event-based asynchronous style, each operation gets three fields: a
' begin delegate, an end delegate and a completion callback, which are the three pieces
' ClientBase.InvokeAsync takes. A finished call is reported through a ...Completed event whose
' arguments carry either the result or the error. The constructor a caller picks decides where the
' endpoint settings come from, and ClientBase opens the channel on the first call if it was not
' opened explicitly.
Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' This is the begin half of the asynchronous GetBondPrice pair. Under InvokeAsync it
        ''' receives the input values as an Object array plus an AsyncCallback, and it must return
        ''' the IAsyncResult of the underlying channel call.
        ''' </summary>
        Private onBeginGetBondPriceDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' This is the end half. It takes the IAsyncResult produced by the begin delegate and
        ''' returns the operation's outputs as an Object array, which InvokeAsync wraps in
        ''' InvokeAsyncCompletedEventArgs. An exception thrown here ends up in that argument's Error
        ''' property, not at the original caller.
        ''' </summary>
        Private onEndGetBondPriceDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync posts this completion callback through the AsyncOperation it captured when
        ''' the call started. In a Windows Forms or WPF caller, the callback therefore runs on the
        ''' thread that began the call, so a handler reached from it can update controls without
        ''' marshalling.
        ''' </summary>
        Private onGetBondPriceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields follow a naming pattern: onBegin&lt;Op&gt;Delegate, onEnd&lt;Op&gt;Delegate
        ''' and on&lt;Op&gt;CompletedDelegate. If an operation is added to or renamed in the
        ''' contract, all three fields must change together. Otherwise one operation's begin
        ''' delegate could be paired with another's end delegate, and the outputs array would be
        ''' read with the wrong layout.
        ''' </summary>
        Private onBeginGetBNDByFundCodeDelegate As BeginOperationDelegate
        
        Private onEndGetBNDByFundCodeDelegate As EndOperationDelegate
        
        Private onGetBNDByFundCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetShortTermBndPrice triple has the same begin, end and completion roles as the
        ''' GetBondPrice fields above.
        ''' </summary>
        Private onBeginGetShortTermBndPriceDelegate As BeginOperationDelegate
        
        Private onEndGetShortTermBndPriceDelegate As EndOperationDelegate
        
        Private onGetShortTermBndPriceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other triples, these delegates are instance fields. Two separate proxies never
        ''' share them, but all concurrent asynchronous calls made on one proxy instance do.
        ''' </summary>
        Private onBeginGetBondYieldDelegate As BeginOperationDelegate
        
        Private onEndGetBondYieldDelegate As EndOperationDelegate
        
        Private onGetBondYieldCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetShortTermBndYieldDelegate As BeginOperationDelegate
        
        Private onEndGetShortTermBndYieldDelegate As EndOperationDelegate
        
        Private onGetShortTermBndYieldCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the GetBndAccrInterest triple. Its input values reach the begin delegate in the
        ''' order of the contract method's parameters, because InvokeAsync passes the array through
        ''' unchanged.
        ''' </summary>
        Private onBeginGetBndAccrInterestDelegate As BeginOperationDelegate
        
        Private onEndGetBndAccrInterestDelegate As EndOperationDelegate
        
        Private onGetBndAccrInterestCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' In the GetNAVbyValueDate triple, the end delegate's Object array must hold the outputs
        ''' in the order the completed-event arguments read them. For a single return value, that is
        ''' one element at index 0.
        ''' </summary>
        Private onBeginGetNAVbyValueDateDelegate As BeginOperationDelegate
        
        Private onEndGetNAVbyValueDateDelegate As EndOperationDelegate
        
        Private onGetNAVbyValueDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBondEVTDelegate As BeginOperationDelegate
        
        Private onEndBondEVTDelegate As EndOperationDelegate
        
        Private onBondEVTCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadBondHoldingbyStock and the LoadBondHoldingbyStocknFund triple below are separate
        ''' operations. Each needs its own three fields, even though their names differ only by a
        ''' suffix.
        ''' </summary>
        Private onBeginLoadBondHoldingbyStockDelegate As BeginOperationDelegate
        
        Private onEndLoadBondHoldingbyStockDelegate As EndOperationDelegate
        
        Private onLoadBondHoldingbyStockCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadBondHoldingbyStocknFundDelegate As BeginOperationDelegate
        
        Private onEndLoadBondHoldingbyStocknFundDelegate As EndOperationDelegate
        
        Private onLoadBondHoldingbyStocknFundCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetFoBndTranbyTradeDate_Uploadedflag triple keeps the underscore from the operation
        ''' name in all three field names, so the naming pattern still holds.
        ''' </summary>
        Private onBeginGetFoBndTranbyTradeDate_UploadedflagDelegate As BeginOperationDelegate
        
        Private onEndGetFoBndTranbyTradeDate_UploadedflagDelegate As EndOperationDelegate
        
        Private onGetFoBndTranbyTradeDate_UploadedflagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateFoBndTrnbyDTDelegate As BeginOperationDelegate
        
        Private onEndUpdateFoBndTrnbyDTDelegate As EndOperationDelegate
        
        Private onUpdateFoBndTrnbyDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These triples cover update operations, which are reached through the same InvokeAsync
        ''' route as queries. A failure on the service side therefore shows up only in the completed
        ''' event's Error, never as an exception at the call site.
        ''' </summary>
        Private onBeginUpdateFoBndTranUploadedFlagDelegate As BeginOperationDelegate
        
        Private onEndUpdateFoBndTranUploadedFlagDelegate As EndOperationDelegate
        
        Private onUpdateFoBndTranUploadedFlagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateBondTranOmgeoFlagDelegate As BeginOperationDelegate
        
        Private onEndUpdateBondTranOmgeoFlagDelegate As EndOperationDelegate
        
        Private onUpdateBondTranOmgeoFlagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoBndTranbyUploadedFlagDelegate As BeginOperationDelegate
        
        Private onEndGetFoBndTranbyUploadedFlagDelegate As EndOperationDelegate
        
        Private onGetFoBndTranbyUploadedFlagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFoBndTranbyUploadedFlagwithHolding has its own triple, separate from
        ''' GetFoBndTranbyUploadedFlag above, so results of the two calls never pass through each
        ''' other's callbacks.
        ''' </summary>
        Private onBeginGetFoBndTranbyUploadedFlagwithHoldingDelegate As BeginOperationDelegate
        
        Private onEndGetFoBndTranbyUploadedFlagwithHoldingDelegate As EndOperationDelegate
        
        Private onGetFoBndTranbyUploadedFlagwithHoldingCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetDataDynamically triple uses the same delegate types as every other operation.
        ''' What it accepts and returns is fixed by the contract, not by these fields.
        ''' </summary>
        Private onBeginGetDataDynamicallyDelegate As BeginOperationDelegate
        
        Private onEndGetDataDynamicallyDelegate As EndOperationDelegate
        
        Private onGetDataDynamicallyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInitializeBondPurchaseDTDelegate As BeginOperationDelegate
        
        Private onEndInitializeBondPurchaseDTDelegate As EndOperationDelegate
        
        Private onInitializeBondPurchaseDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The AssignVetoandLimitTable and BndDTwithLimit triples are independent fields. The shown
        ''' code does not enforce any order between these operations.
        ''' </summary>
        Private onBeginAssignVetoandLimitTableDelegate As BeginOperationDelegate
        
        Private onEndAssignVetoandLimitTableDelegate As EndOperationDelegate
        
        Private onAssignVetoandLimitTableCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBndDTwithLimitDelegate As BeginOperationDelegate
        
        Private onEndBndDTwithLimitDelegate As EndOperationDelegate
        
        Private onBndDTwithLimitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoBndTranByBreachIDDelegate As BeginOperationDelegate
        
        Private onEndGetFoBndTranByBreachIDDelegate As EndOperationDelegate
        
        Private onGetFoBndTranByBreachIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadBoBndbyTranIDDelegate As BeginOperationDelegate
        
        Private onEndUploadBoBndbyTranIDDelegate As EndOperationDelegate
        
        Private onUploadBoBndbyTranIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the GetBndConfirmationPrintData triple. It has the same begin, end and
        ''' completion roles as the other triples.
        ''' </summary>
        Private onBeginGetBndConfirmationPrintDataDelegate As BeginOperationDelegate
        
        Private onEndGetBndConfirmationPrintDataDelegate As EndOperationDelegate
        
        Private onGetBndConfirmationPrintDataCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAddFoBndTransactionDelegate As BeginOperationDelegate
        
        Private onEndAddFoBndTransactionDelegate As EndOperationDelegate
        
        Private onAddFoBndTransactionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetHoldingForBndImpairmentDelegate As BeginOperationDelegate
        
        Private onEndGetHoldingForBndImpairmentDelegate As EndOperationDelegate
        
        Private onGetHoldingForBndImpairmentCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetTrnbyFundStockTradeDTProdTypeDelegate As BeginOperationDelegate
        
        Private onEndGetTrnbyFundStockTradeDTProdTypeDelegate As EndOperationDelegate
        
        Private onGetTrnbyFundStockTradeDTProdTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetTrnbyMstBuyIDAccDateDelegate As BeginOperationDelegate
        
        Private onEndGetTrnbyMstBuyIDAccDateDelegate As EndOperationDelegate
        
        Private onGetTrnbyMstBuyIDAccDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSettlement4Reversal and the GetSettbySettID triple below each have a separate
        ''' completion callback. The two results arrive independently, and the second call can
        ''' complete first.
        ''' </summary>
        Private onBeginGetSettlement4ReversalDelegate As BeginOperationDelegate
        
        Private onEndGetSettlement4ReversalDelegate As EndOperationDelegate
        
        Private onGetSettlement4ReversalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetSettbySettIDDelegate As BeginOperationDelegate
        
        Private onEndGetSettbySettIDDelegate As EndOperationDelegate
        
        Private onGetSettbySettIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetBNDCounponTrnDelegate As BeginOperationDelegate
        
        Private onEndGetBNDCounponTrnDelegate As EndOperationDelegate
        
        Private onGetBNDCounponTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetHoldingbyHistDateStockFundDelegate As BeginOperationDelegate
        
        Private onEndGetHoldingbyHistDateStockFundDelegate As EndOperationDelegate
        
        Private onGetHoldingbyHistDateStockFundCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the GetTop1HoldingbyStock triple. Its result comes back as element 0 of the end
        ''' delegate's Object array, like any single-value operation.
        ''' </summary>
        Private onBeginGetTop1HoldingbyStockDelegate As BeginOperationDelegate
        
        Private onEndGetTop1HoldingbyStockDelegate As EndOperationDelegate
        
        Private onGetTop1HoldingbyStockCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReverseRepoBndbyFundCodeDelegate As BeginOperationDelegate
        
        Private onEndGetReverseRepoBndbyFundCodeDelegate As EndOperationDelegate
        
        Private onGetReverseRepoBndbyFundCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetReverseRepoRDdata and GetReverseRepoREdata triples differ by one letter in every
        ''' field name. When editing, check all six names, because a swapped delegate still
        ''' compiles.
        ''' </summary>
        Private onBeginGetReverseRepoRDdataDelegate As BeginOperationDelegate
        
        Private onEndGetReverseRepoRDdataDelegate As EndOperationDelegate
        
        Private onGetReverseRepoRDdataCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReverseRepoREdataDelegate As BeginOperationDelegate
        
        Private onEndGetReverseRepoREdataDelegate As EndOperationDelegate
        
        Private onGetReverseRepoREdataCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetBondMstFundViewDelegate As BeginOperationDelegate
        
        Private onEndGetBondMstFundViewDelegate As EndOperationDelegate
        
        Private onGetBondMstFundViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetBondMstStockViewDelegate As BeginOperationDelegate
        
        Private onEndGetBondMstStockViewDelegate As EndOperationDelegate
        
        Private onGetBondMstStockViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoBondFundViewDelegate As BeginOperationDelegate
        
        Private onEndGetFoBondFundViewDelegate As EndOperationDelegate
        
        Private onGetFoBondFundViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoBondStockViewDelegate As BeginOperationDelegate
        
        Private onEndGetFoBondStockViewDelegate As EndOperationDelegate
        
        Private onGetFoBondStockViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateFoBndTransaction, UpdateInstructionDT, UpdateBreachAppDT and UpdateBreachAppDetDT
        ''' each have their own triple. Their completions are not ordered relative to one another.
        ''' </summary>
        Private onBeginUpdateFoBndTransactionDelegate As BeginOperationDelegate
        
        Private onEndUpdateFoBndTransactionDelegate As EndOperationDelegate
        
        Private onUpdateFoBndTransactionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateInstructionDTDelegate As BeginOperationDelegate
        
        Private onEndUpdateInstructionDTDelegate As EndOperationDelegate
        
        Private onUpdateInstructionDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateBreachAppDTDelegate As BeginOperationDelegate
        
        Private onEndUpdateBreachAppDTDelegate As EndOperationDelegate
        
        Private onUpdateBreachAppDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateBreachAppDetDTDelegate As BeginOperationDelegate
        
        Private onEndUpdateBreachAppDetDTDelegate As EndOperationDelegate
        
        Private onUpdateBreachAppDetDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The DeleteAllFoBndPositionTrn triple follows the same pattern. Because completion is
        ''' reported only through the callback, a caller that needs the deletion finished before
        ''' another call must wait for its completion.
        ''' </summary>
        Private onBeginDeleteAllFoBndPositionTrnDelegate As BeginOperationDelegate
        
        Private onEndDeleteAllFoBndPositionTrnDelegate As EndOperationDelegate
        
        Private onDeleteAllFoBndPositionTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRoundBondDelegate As BeginOperationDelegate
        
        Private onEndGetRoundBondDelegate As EndOperationDelegate
        
        Private onGetRoundBondCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoBndPositionTrnTranApprovalDelegate As BeginOperationDelegate
        
        Private onEndGetFoBndPositionTrnTranApprovalDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' This is the last triple, for GetFoBndPositionTrnTranApproval. It has the same begin, end
        ''' and completion roles as every other triple in this class.
        ''' </summary>
        Private onGetFoBndPositionTrnTranApprovalCompletedDelegate As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Sub New()
            ' This reads the endpoint for IWelneRioService from the application configuration.
            ' ClientBase throws InvalidOperationException if the configuration holds no endpoint
            ' for this contract, or more than one. In that case, pick the endpoint by name with
            ' one of the other constructors.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Looks up the client endpoint whose name attribute equals endpointConfigurationName.
            ' ClientBase throws InvalidOperationException if no endpoint with that name exists for
            ' this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The binding and behaviours still come from the named configuration entry, but the
            ' configured address is replaced by remoteAddress. The string is converted to an
            ' EndpointAddress, so a value that is not a valid absolute URI fails with
            ' UriFormatException.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Works like the string overload, but takes a ready EndpointAddress. That object can
            ' also carry an identity or headers, which a plain string cannot express.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Reads nothing from configuration: the binding and address are used exactly as given.
            ' Timeouts, message size limits and security must therefore be set on the binding
            ' before it is passed in.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Event GetBondPriceCompleted As System.EventHandler(Of GetBondPriceCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetBNDByFundCodeCompleted As System.EventHandler(Of GetBNDByFundCodeCompletedEventArgs)
        
    End Class
    
End Namespace
