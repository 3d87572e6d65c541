Option Strict On
Option Explicit On


Namespace RS_CashService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of ICashService)
        Implements ICashService
        
        ''' <summary>
        ''' Each operation keeps three delegates, in the order ClientBase.InvokeAsync takes them:
        ''' begin, end, then the completion callback. None has an initializer, so all of them start
        ''' as Nothing. Code that reads one must create it first, or InvokeAsync gets a null
        ''' delegate.
        ''' </summary>
        Private onBeginGetCashHoldingByStockCodeDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end delegate returns the operation's results as an Object array, unpacked in the
        ''' order the contract declares them. A change to the contract's outputs must keep that
        ''' order in step on both sides.
        ''' </summary>
        Private onEndGetCashHoldingByStockCodeDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the SynchronizationContext that was current when
        ''' the call started. A call started on a UI thread therefore raises its completion event on
        ''' that thread. A call started from a thread-pool thread raises it on a pool thread.
        ''' </summary>
        Private onGetCashHoldingByStockCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields for each later operation repeat the begin, end, completion pattern of the
        ''' first group, and all groups share the same three delegate types. The compiler cannot
        ''' tell one operation's begin delegate from another's, so only the names keep each set of
        ''' three together. Renaming an operation means renaming its three fields and its event as
        ''' one set.
        ''' </summary>
        Private onBeginGetCashHoldingByFundGrpCodeDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' BeginOperationDelegate and EndOperationDelegate need no qualifier because they are
        ''' nested delegate types inherited from ClientBase(Of ICashService). An end delegate takes
        ''' the IAsyncResult its begin delegate returned and gives back Object(). ClientBase calls
        ''' it on whatever thread finished the call, usually an I/O thread, so code in it must not
        ''' touch UI controls.
        ''' </summary>
        Private onEndGetCashHoldingByFundGrpCodeDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A SendOrPostCallback takes a single Object. When InvokeAsync posts it, that Object is an
        ''' InvokeAsyncCompletedEventArgs holding Results, Error, Cancelled and UserState. With
        ''' Option Strict On, the callback has to cast it explicitly before reading any of those.
        ''' </summary>
        Private onGetCashHoldingByFundGrpCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A begin delegate receives inValues, the Object array given to InvokeAsync, with one
        ''' element per operation input in contract order. For example, with two String inputs,
        ''' inValues(0) and inValues(1) both cast to String without error. Swapping them therefore
        ''' compiles and runs, yet sends each value in the other's place.
        ''' </summary>
        Private onBeginGetMissOutMaturedCshHoldingToGenerateMaturityDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Results carries the array the end delegate returns. For an operation with one return
        ''' value and no ByRef outputs, that array has length one. The value is then Results(0), and
        ''' reading Results(1) throws IndexOutOfRangeException.
        ''' </summary>
        Private onEndGetMissOutMaturedCshHoldingToGenerateMaturityDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Raising GetMissOutMaturedCshHoldingToGenerateMaturityCompleted needs an argument of type
        ''' GetMissOutMaturedCshHoldingToGenerateMaturityCompletedEventArgs, and RaiseEvent accepts
        ''' no other type. The posted InvokeAsyncCompletedEventArgs has to be turned into that class
        ''' before the event can be raised.
        ''' </summary>
        Private onGetMissOutMaturedCshHoldingToGenerateMaturityCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InvokeAsync catches an exception thrown while a begin delegate runs and reports it as
        ''' Error through the completion callback. It does not throw it to the code that started the
        ''' call, so a bad cast of an inValues element surfaces only on the completion path.
        ''' </summary>
        Private onBeginExecuteProposeDealDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' When the begin delegate's IAsyncResult reports CompletedSynchronously, InvokeAsync calls
        ''' the end delegate at once on the starting thread. Otherwise ClientBase calls it later
        ''' from its own async callback, so an end delegate has to behave correctly on either
        ''' thread.
        ''' </summary>
        Private onEndExecuteProposeDealDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync hands userState to AsyncOperationManager and returns it unchanged as
        ''' UserState. It does not require the value to be unique. Two overlapping
        ''' ExecuteProposeDeal calls can therefore be told apart in a handler only if their callers
        ''' pass different state objects.
        ''' </summary>
        Private onExecuteProposeDealCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so this lower-case execute spelling and
        ''' one starting with Execute name the same identifier. Declaring both in this class would
        ''' be a duplicate-member compile error.
        ''' </summary>
        Private onBeginexecuteUpliftProcessDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Calling the channel's End method inside an end delegate rethrows any service fault or
        ''' communication exception. ClientBase catches that exception and passes it on as Error
        ''' with no Results. A failed executeUpliftProcess call therefore arrives as Error instead
        ''' of as an exception at the call site.
        ''' </summary>
        Private onEndexecuteUpliftProcessDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The ClientBase InvokeAsync path reports Cancelled as False, because it offers no way to
        ''' cancel these calls. A handler decides between success and failure from Error.
        ''' </summary>
        Private onexecuteUpliftProcessCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginexecuteQuickCashAdjustmentDelegate As BeginOperationDelegate
        
        Private onEndexecuteQuickCashAdjustmentDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The completion callback is posted through AsyncOperation.PostOperationCompleted, which
        ''' also ends that AsyncOperation. It runs at most once for each started call.
        ''' </summary>
        Private onexecuteQuickCashAdjustmentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A begin delegate must return the IAsyncResult from the channel's Begin method. If it
        ''' returned Nothing, InvokeAsync would raise a NullReferenceException when it checks
        ''' CompletedSynchronously, and that exception would also come back as Error.
        ''' </summary>
        Private onBeginGetCashFlowTrnByBizDateNStockCurrDelegate As BeginOperationDelegate
        
        Private onEndGetCashFlowTrnByBizDateNStockCurrDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Per-call data travels in inValues and userState, not in these fields. One cached
        ''' delegate instance can therefore serve several GetCashFlowTrnByBizDateNStockCurr calls
        ''' that overlap on the same client.
        ''' </summary>
        Private onGetCashFlowTrnByBizDateNStockCurrCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateCashFlowTrnDelegate As BeginOperationDelegate
        
        Private onEndUpdateCashFlowTrnDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' UpdateCashFlowTrnCompleted uses its own UpdateCashFlowTrnCompletedEventArgs class
        ''' instead of plain AsyncCompletedEventArgs. Unlike the update operations whose events
        ''' carry only Error, Cancelled and UserState, its handlers receive a dedicated argument
        ''' type.
        ''' </summary>
        Private onUpdateCashFlowTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshBankDetailDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshBankDetailDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' These are instance fields, not Shared. Each CashServiceClient holds its own set, so
        ''' delegates created on one client are not visible to another.
        ''' </summary>
        Private onGetFoCshBankDetailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveFundBankDetailDelegate As BeginOperationDelegate
        
        Private onEndSaveFundBankDetailDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' After this client is closed, aborted or faulted, a call started through a begin delegate
        ''' fails inside that delegate. InvokeAsync then reports the failure as Error on the
        ''' completion path rather than at the point where the call was started.
        ''' </summary>
        Private onSaveFundBankDetailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveCapTrnDelegate As BeginOperationDelegate
        
        Private onEndSaveCapTrnDelegate As EndOperationDelegate
        
        Private onSaveCapTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshReserveTrnByReserveIDDelegate As BeginOperationDelegate
        
        Private onEndGetCshReserveTrnByReserveIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GetCshReserveTrnByReserveID and UpdateCshReserveTrn run as separate asynchronous calls
        ''' with separate events. Their completion order follows the service, not the start order,
        ''' so a read started just after an update can still finish first.
        ''' </summary>
        Private onGetCshReserveTrnByReserveIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The completion event for this operation uses plain AsyncCompletedEventArgs, so its
        ''' handler gets only Error, Cancelled and UserState and no result value. Check Error to
        ''' learn whether the update succeeded.
        ''' </summary>
        Private onBeginUpdateCshReserveTrnDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Even though UpdateCshReserveTrnCompleted carries no result, the end delegate still has
        ''' to call the channel's End method. That call is where a service fault is rethrown and
        ''' becomes Error; without it, a failed update would look successful.
        ''' </summary>
        Private onEndUpdateCshReserveTrnDelegate As EndOperationDelegate
        
        Private onUpdateCshReserveTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion event also uses plain AsyncCompletedEventArgs. A handler can tell only
        ''' success or failure, through Error, and gets nothing back from the service.
        ''' </summary>
        Private onBeginUpdateMasterRatioFlagForProposeDealDelegate As BeginOperationDelegate
        
        Private onEndUpdateMasterRatioFlagForProposeDealDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' For an event typed with plain AsyncCompletedEventArgs, the posted
        ''' InvokeAsyncCompletedEventArgs already holds all three values that class's constructor
        ''' takes: Error, Cancelled and UserState.
        ''' </summary>
        Private onUpdateMasterRatioFlagForProposeDealCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDownloadMaturityDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Each of the four Download...Maturity operations has its own three fields, its own
        ''' completed event and its own EventArgs type. Under Option Strict, a handler method whose
        ''' second parameter is DownloadMaturityCompletedEventArgs cannot be attached to the other
        ''' three events, because those unrelated argument types do not convert to it.
        ''' </summary>
        Private onEndDownloadMaturityDelegate As EndOperationDelegate
        
        Private onDownloadMaturityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDownloadMaturityProposeDealDelegate As BeginOperationDelegate
        
        Private onEndDownloadMaturityProposeDealDelegate As EndOperationDelegate
        
        Private onDownloadMaturityProposeDealCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDownloadOmnibusMaturityDelegate As BeginOperationDelegate
        
        Private onEndDownloadOmnibusMaturityDelegate As EndOperationDelegate
        
        Private onDownloadOmnibusMaturityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDownloadAllSettledMaturityDelegate As BeginOperationDelegate
        
        Private onEndDownloadAllSettledMaturityDelegate As EndOperationDelegate
        
        Private onDownloadAllSettledMaturityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetAllFoCashDelegate As BeginOperationDelegate
        
        Private onEndGetAllFoCashDelegate As EndOperationDelegate
        
        Private onGetAllFoCashCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDownloadPlacementDelegate As BeginOperationDelegate
        
        Private onEndDownloadPlacementDelegate As EndOperationDelegate
        
        Private onDownloadPlacementCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteFoCshPositionTrnByIDDelegate As BeginOperationDelegate
        
        Private onEndDeleteFoCshPositionTrnByIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' All begin fields share one delegate type, and all callbacks share another. Pairing
        ''' DeleteFoCshPositionTrnByID's begin delegate with CancelTradeFoCshPositionTrnByID's
        ''' callback would compile and send one request, yet complete through the other operation's
        ''' path.
        ''' </summary>
        Private onDeleteFoCshPositionTrnByIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCancelTradeFoCshPositionTrnByIDDelegate As BeginOperationDelegate
        
        Private onEndCancelTradeFoCshPositionTrnByIDDelegate As EndOperationDelegate
        
        Private onCancelTradeFoCshPositionTrnByIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEditPlacementDelegate As BeginOperationDelegate
        
        Private onEndEditPlacementDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' EditPlacement and DownloadPlacement are independent calls. An edit started while a
        ''' download is outstanding may or may not show up in that download, depending on which
        ''' request the service handles first.
        ''' </summary>
        Private onEditPlacementCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetOmnibusGroupingListDelegate As BeginOperationDelegate
        
        Private onEndGetOmnibusGroupingListDelegate As EndOperationDelegate
        
        Private onGetOmnibusGroupingListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetOmnibusFundsListDelegate As BeginOperationDelegate
        
        Private onEndGetOmnibusFundsListDelegate As EndOperationDelegate
        
        Private onGetOmnibusFundsListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseCashMultipleEventDelegate As BeginOperationDelegate
        
        Private onEndReverseCashMultipleEventDelegate As EndOperationDelegate
        
        Private onReverseCashMultipleEventCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBatchPlacementReversalDelegate As BeginOperationDelegate
        
        Private onEndBatchPlacementReversalDelegate As EndOperationDelegate
        
        Private onBatchPlacementReversalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAddCashReservationDelegate As BeginOperationDelegate
        
        Private onEndAddCashReservationDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' AddCashReservation and AddBatchCashReservation complete through different events. Code
        ''' waiting for a reservation to be added has to listen on the event of the operation it
        ''' actually started.
        ''' </summary>
        Private onAddCashReservationCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAddBatchCashReservationDelegate As BeginOperationDelegate
        
        Private onEndAddBatchCashReservationDelegate As EndOperationDelegate
        
        Private onAddBatchCashReservationCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginListCashReservationTrnDelegate As BeginOperationDelegate
        
        Private onEndListCashReservationTrnDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion of an add is reported only through its event. A ListCashReservationTrn call
        ''' started before that event fires is not ordered after the add and may return the list
        ''' without it.
        ''' </summary>
        Private onListCashReservationTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetBankChargesDelegate As BeginOperationDelegate
        
        Private onEndGetBankChargesDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Each end delegate returns a new Object array for every call, and the callback reads it
        ''' from the posted arguments. Nothing from an earlier GetBankCharges call stays in these
        ''' fields to be read later.
        ''' </summary>
        Private onGetBankChargesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadBankChargestoMJDelegate As BeginOperationDelegate
        
        Private onEndUploadBankChargestoMJDelegate As EndOperationDelegate
        
        Private onUploadBankChargestoMJCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashCurrentHoldingByFundNTradeDateDelegate As BeginOperationDelegate
        
        Private onEndGetCashCurrentHoldingByFundNTradeDateDelegate As EndOperationDelegate
        
        Private onGetCashCurrentHoldingByFundNTradeDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFRXTrnListingDelegate As BeginOperationDelegate
        
        Private onEndGetFRXTrnListingDelegate As EndOperationDelegate
        
        Private onGetFRXTrnListingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseFRXEventDelegate As BeginOperationDelegate
        
        Private onEndReverseFRXEventDelegate As EndOperationDelegate
        
        Private onReverseFRXEventCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseReverseRepoRecordDelegate As BeginOperationDelegate
        
        Private onEndReverseReverseRepoRecordDelegate As EndOperationDelegate
        
        Private onReverseReverseRepoRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseReverseBondViewDelegate As BeginOperationDelegate
        
        Private onEndReverseReverseBondViewDelegate As EndOperationDelegate
        
        Private onReverseReverseBondViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseRepoCreateBBBCDelegate As BeginOperationDelegate
        
        Private onEndReverseRepoCreateBBBCDelegate As EndOperationDelegate
        
        Private onReverseRepoCreateBBBCCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseRepoUpdateThresholdDelegate As BeginOperationDelegate
        
        Private onEndReverseRepoUpdateThresholdDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' When several ReverseRepo calls start back to back, their completion callbacks are posted
        ''' in completion order, which can differ from start order. UserState, not arrival order, is
        ''' the way to match each result to its request.
        ''' </summary>
        Private onReverseRepoUpdateThresholdCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetMarginByEditqEventTrxIDDelegate As BeginOperationDelegate
        
        Private onEndGetMarginByEditqEventTrxIDDelegate As EndOperationDelegate
        
        Private onGetMarginByEditqEventTrxIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetPositionTrnByqTrnCodeqMasterIDDelegate As BeginOperationDelegate
        
        Private onEndGetPositionTrnByqTrnCodeqMasterIDDelegate As EndOperationDelegate
        
        Private onGetPositionTrnByqTrnCodeqMasterIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetMarginByqFacilityIDDelegate As BeginOperationDelegate
        
        Private onEndGetMarginByqFacilityIDDelegate As EndOperationDelegate
        
        Private onGetMarginByqFacilityIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseMarginDelegate As BeginOperationDelegate
        
        Private onEndReverseMarginDelegate As EndOperationDelegate
        
        Private onReverseMarginCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReverseMarginByFacilityIDDelegate As BeginOperationDelegate
        
        Private onEndReverseMarginByFacilityIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' RaiseEvent on ReverseMarginByFacilityIDCompleted does not reach handlers attached to
        ''' ReverseMarginCompleted, because each event keeps its own handler list. Code that needs
        ''' both outcomes must subscribe to both events.
        ''' </summary>
        Private onReverseMarginByFacilityIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetUpliftmentListingDelegate As BeginOperationDelegate
        
        Private onEndGetUpliftmentListingDelegate As EndOperationDelegate
        
        Private onGetUpliftmentListingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetTransactionbyqEventTrxIDDelegate As BeginOperationDelegate
        
        Private onEndGetTransactionbyqEventTrxIDDelegate As EndOperationDelegate
        
        Private onGetTransactionbyqEventTrxIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetTransactionbyGroupIDDelegate As BeginOperationDelegate
        
        Private onEndGetTransactionbyGroupIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Starting a GetTransactionbyGroupID call returns as soon as the begin delegate has run.
        ''' Its result exists only inside the completion event's arguments, so code that needs the
        ''' transactions must continue from that handler.
        ''' </summary>
        Private onGetTransactionbyGroupIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion event uses plain AsyncCompletedEventArgs, so there is no result to read.
        ''' Success means Error is Nothing and Cancelled is False.
        ''' </summary>
        Private onBeginUpdateFacilityTrnDelegate As BeginOperationDelegate
        
        Private onEndUpdateFacilityTrnDelegate As EndOperationDelegate
        
        Private onUpdateFacilityTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFacilitybyFacilityIDDelegate As BeginOperationDelegate
        
        Private onEndGetFacilitybyFacilityIDDelegate As EndOperationDelegate
        
        Private onGetFacilitybyFacilityIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshMaturityForNorrotorDelegate As BeginOperationDelegate
        
        Private onEndGetCshMaturityForNorrotorDelegate As EndOperationDelegate
        
        Private onGetCshMaturityForNorrotorCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshHoldingForNorrotorDelegate As BeginOperationDelegate
        
        Private onEndGetCshHoldingForNorrotorDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GetCshMaturityForNorrotor and GetCshHoldingForNorrotor run independently. A caller that
        ''' needs both results has to wait for both completed events, which can arrive in either
        ''' order, before combining them.
        ''' </summary>
        Private onGetCshHoldingForNorrotorCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate As BeginOperationDelegate
        
        Private onEndGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate As EndOperationDelegate
        
        Private onGetPositionTrnbyTrnCodeFundCodeTradeDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSellBADelegate As BeginOperationDelegate
        
        Private onEndSellBADelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A SellBA call that fails after the service has already acted on it still arrives as
        ''' Error, for example on a timeout. Error alone does not show whether the service changed
        ''' anything, so retrying on any error can repeat the operation.
        ''' </summary>
        Private onSellBACompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCancelCashReservationDelegate As BeginOperationDelegate
        
        Private onEndCancelCashReservationDelegate As EndOperationDelegate
        
        Private onCancelCashReservationCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBatchPlacementCheckingDelegate As BeginOperationDelegate
        
        Private onEndBatchPlacementCheckingDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' BatchPlacementChecking and BatchPlacementReversal have separate field sets and events.
        ''' Finishing one says nothing about the other, so any order between them has to be enforced
        ''' by waiting on the first one's completed event.
        ''' </summary>
        Private onBatchPlacementCheckingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAMLTOMSUploadCheckingDelegate As BeginOperationDelegate
        
        Private onEndAMLTOMSUploadCheckingDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Like every other completion field here, this is a SendOrPostCallback. Adding a service
        ''' operation means adding a new begin, end and callback field set together with its
        ''' completed event, in the same pattern.
        ''' </summary>
        Private onAMLTOMSUploadCheckingCompletedDelegate As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event GetCashHoldingByStockCodeCompleted As EventHandler(Of GetCashHoldingByStockCodeCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCashHoldingByFundGrpCodeCompleted As EventHandler(Of GetCashHoldingByFundGrpCodeCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetMissOutMaturedCshHoldingToGenerateMaturityCompleted As EventHandler(Of GetMissOutMaturedCshHoldingToGenerateMaturityCompletedEventArgs)
        
        '''<remarks/>
        Public Event ExecuteProposeDealCompleted As EventHandler(Of ExecuteProposeDealCompletedEventArgs)
        
        '''<remarks/>
        Public Event executeUpliftProcessCompleted As EventHandler(Of executeUpliftProcessCompletedEventArgs)
        
        '''<remarks/>
        Public Event executeQuickCashAdjustmentCompleted As EventHandler(Of executeQuickCashAdjustmentCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCashFlowTrnByBizDateNStockCurrCompleted As EventHandler(Of GetCashFlowTrnByBizDateNStockCurrCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateCashFlowTrnCompleted As EventHandler(Of UpdateCashFlowTrnCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetFoCshBankDetailCompleted As EventHandler(Of GetFoCshBankDetailCompletedEventArgs)
        
        '''<remarks/>
        Public Event SaveFundBankDetailCompleted As EventHandler(Of SaveFundBankDetailCompletedEventArgs)
        
        '''<remarks/>
        Public Event SaveCapTrnCompleted As EventHandler(Of SaveCapTrnCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCshReserveTrnByReserveIDCompleted As EventHandler(Of GetCshReserveTrnByReserveIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateCshReserveTrnCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateMasterRatioFlagForProposeDealCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event DownloadMaturityCompleted As EventHandler(Of DownloadMaturityCompletedEventArgs)
        
        '''<remarks/>
        Public Event DownloadMaturityProposeDealCompleted As EventHandler(Of DownloadMaturityProposeDealCompletedEventArgs)
        
        '''<remarks/>
        Public Event DownloadOmnibusMaturityCompleted As EventHandler(Of DownloadOmnibusMaturityCompletedEventArgs)
        
        '''<remarks/>
        Public Event DownloadAllSettledMaturityCompleted As EventHandler(Of DownloadAllSettledMaturityCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetAllFoCashCompleted As EventHandler(Of GetAllFoCashCompletedEventArgs)
        
        '''<remarks/>
        Public Event DownloadPlacementCompleted As EventHandler(Of DownloadPlacementCompletedEventArgs)
        
        '''<remarks/>
        Public Event DeleteFoCshPositionTrnByIDCompleted As EventHandler(Of DeleteFoCshPositionTrnByIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event CancelTradeFoCshPositionTrnByIDCompleted As EventHandler(Of CancelTradeFoCshPositionTrnByIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event EditPlacementCompleted As EventHandler(Of EditPlacementCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetOmnibusGroupingListCompleted As EventHandler(Of GetOmnibusGroupingListCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetOmnibusFundsListCompleted As EventHandler(Of GetOmnibusFundsListCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseCashMultipleEventCompleted As EventHandler(Of ReverseCashMultipleEventCompletedEventArgs)
        
        '''<remarks/>
        Public Event BatchPlacementReversalCompleted As EventHandler(Of BatchPlacementReversalCompletedEventArgs)
        
        '''<remarks/>
        Public Event AddCashReservationCompleted As EventHandler(Of AddCashReservationCompletedEventArgs)
        
        '''<remarks/>
        Public Event AddBatchCashReservationCompleted As EventHandler(Of AddBatchCashReservationCompletedEventArgs)
        
        '''<remarks/>
        Public Event ListCashReservationTrnCompleted As EventHandler(Of ListCashReservationTrnCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetBankChargesCompleted As EventHandler(Of GetBankChargesCompletedEventArgs)
        
        '''<remarks/>
        Public Event UploadBankChargestoMJCompleted As EventHandler(Of UploadBankChargestoMJCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCashCurrentHoldingByFundNTradeDateCompleted As EventHandler(Of GetCashCurrentHoldingByFundNTradeDateCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetFRXTrnListingCompleted As EventHandler(Of GetFRXTrnListingCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseFRXEventCompleted As EventHandler(Of ReverseFRXEventCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseReverseRepoRecordCompleted As EventHandler(Of ReverseReverseRepoRecordCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseReverseBondViewCompleted As EventHandler(Of ReverseReverseBondViewCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseRepoCreateBBBCCompleted As EventHandler(Of ReverseRepoCreateBBBCCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseRepoUpdateThresholdCompleted As EventHandler(Of ReverseRepoUpdateThresholdCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetMarginByEditqEventTrxIDCompleted As EventHandler(Of GetMarginByEditqEventTrxIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetPositionTrnByqTrnCodeqMasterIDCompleted As EventHandler(Of GetPositionTrnByqTrnCodeqMasterIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetMarginByqFacilityIDCompleted As EventHandler(Of GetMarginByqFacilityIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseMarginCompleted As EventHandler(Of ReverseMarginCompletedEventArgs)
        
        '''<remarks/>
        Public Event ReverseMarginByFacilityIDCompleted As EventHandler(Of ReverseMarginByFacilityIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetUpliftmentListingCompleted As EventHandler(Of GetUpliftmentListingCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetTransactionbyqEventTrxIDCompleted As EventHandler(Of GetTransactionbyqEventTrxIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetTransactionbyGroupIDCompleted As EventHandler(Of GetTransactionbyGroupIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateFacilityTrnCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetFacilitybyFacilityIDCompleted As EventHandler(Of GetFacilitybyFacilityIDCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCshMaturityForNorrotorCompleted As EventHandler(Of GetCshMaturityForNorrotorCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetCshHoldingForNorrotorCompleted As EventHandler(Of GetCshHoldingForNorrotorCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetPositionTrnbyTrnCodeFundCodeTradeDateCompleted As EventHandler(Of GetPositionTrnbyTrnCodeFundCodeTradeDateCompletedEventArgs)
        
        '''<remarks/>
        Public Event SellBACompleted As EventHandler(Of SellBACompletedEventArgs)
        
        '''<remarks/>
        Public Event CancelCashReservationCompleted As EventHandler(Of CancelCashReservationCompletedEventArgs)
        
        '''<remarks/>
        Public Event BatchPlacementCheckingCompleted As EventHandler(Of BatchPlacementCheckingCompletedEventArgs)

        ''' <summary>
        ''' The handler runs once for each completed call and each time it was added. Adding the
        ''' same handler twice makes it run twice per call. Add handlers before starting the call,
        ''' because a call that completes with no handler attached reports its outcome nowhere.
        ''' </summary>
        Public Event AMLTOMSUploadCheckingCompleted As EventHandler(Of AMLTOMSUploadCheckingCompletedEventArgs)

        '''<remarks/>
        Public Sub New()
            ' This reads the endpoint for ICashService from the application configuration.
            ' ClientBase throws InvalidOperationException when the configuration holds no endpoint
            ' for this contract, or more than one without a name to choose between them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the name attribute of a client endpoint element for this
            ' contract in the configuration. With no match, construction throws instead of falling
            ' back to another endpoint.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address string replaces only the address from the named endpoint element.
            ' Binding and behaviors still come from configuration. The string must be an absolute
            ' URI, or building the EndpointAddress fails before any channel exists.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' This works like the string overload, but the EndpointAddress can also carry identity
            ' and headers. Configured binding and behaviors still apply.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing is read from the configuration file here. The caller supplies the binding
            ' and address in full. Endpoint behaviors defined in configuration are not applied,
            ' and the binding's limits and timeouts must be set on the binding object itself.
            MyBase.New(binding, remoteAddress)
        End Sub
        
    End Class
    
End Namespace
