Option Strict On
Option Explicit On


Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading
Imports System.Xml.Serialization


Namespace RS_CashService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISysaVelService)
        Implements ISysaVelService
        
        ''' <summary>
        ''' BeginOperationDelegate has the shape (inValues As Object(), callback As AsyncCallback,
        ''' state As Object) As IAsyncResult. The inValues array holds the operation's arguments by
        ''' position, so for a call taking a fund code and a date, inValues(0) is the code and
        ''' inValues(1) the date; changing that order on one side only would hand each argument to
        ''' the wrong parameter. Like every field in this list, it stays Nothing until something
        ''' assigns it.
        ''' </summary>
        Private onBeginGetRptCashFlowDetailsDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' EndOperationDelegate takes the IAsyncResult from the begin delegate and returns the
        ''' outputs as Object(). A service fault or a timeout comes out of this call as an
        ''' exception, which InvokeAsync catches and reports through the Error property of the
        ''' completion arguments instead of throwing it to the caller.
        ''' </summary>
        Private onEndGetRptCashFlowDetailsDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The SendOrPostCallback is invoked with an InvokeAsyncCompletedEventArgs as its state.
        ''' Because InvokeAsync posts it through an AsyncOperation, in a Windows Forms or WPF
        ''' application it runs on the thread that started the call, so handlers of the matching
        ''' event can touch UI controls; on a thread with no SynchronizationContext it runs on a
        ''' thread-pool thread instead.
        ''' </summary>
        Private onGetRptCashFlowDetailsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetMaxPrintPageDelegate As BeginOperationDelegate
        
        Private onEndGetMaxPrintPageDelegate As EndOperationDelegate
        
        Private onGetMaxPrintPageCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRCBankDetailsDelegate As BeginOperationDelegate
        
        Private onEndGetRCBankDetailsDelegate As EndOperationDelegate
        
        Private onGetRCBankDetailsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashPoolFundDelegate As BeginOperationDelegate
        
        Private onEndGetCashPoolFundDelegate As EndOperationDelegate
        
        Private onGetCashPoolFundCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashPoolFundComponentDelegate As BeginOperationDelegate
        
        Private onEndGetCashPoolFundComponentDelegate As EndOperationDelegate
        
        Private onGetCashPoolFundComponentCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetGLBankBalanceDelegate As BeginOperationDelegate
        
        Private onEndGetGLBankBalanceDelegate As EndOperationDelegate
        
        Private onGetGLBankBalanceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetGLBankBalance_NonSelectedCurrencyDelegate As BeginOperationDelegate
        
        Private onEndGetGLBankBalance_NonSelectedCurrencyDelegate As EndOperationDelegate
        
        Private onGetGLBankBalance_NonSelectedCurrencyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateFoCshProposeTrnDelegate As BeginOperationDelegate
        
        Private onEndUpdateFoCshProposeTrnDelegate As EndOperationDelegate
        
        Private onUpdateFoCshProposeTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRCashSODCashAvailableDelegate As BeginOperationDelegate
        
        Private onEndGetRCashSODCashAvailableDelegate As EndOperationDelegate
        
        Private onGetRCashSODCashAvailableCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashByFundCodeDelegate As BeginOperationDelegate
        
        Private onEndGetCashByFundCodeDelegate As EndOperationDelegate
        
        Private onGetCashByFundCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshMstFundViewDelegate As BeginOperationDelegate
        
        Private onEndGetCshMstFundViewDelegate As EndOperationDelegate
        
        Private onGetCshMstFundViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashByFundGrpDelegate As BeginOperationDelegate
        
        Private onEndGetCashByFundGrpDelegate As EndOperationDelegate
        
        Private onGetCashByFundGrpCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshProposeDealMatureTodayDelegate As BeginOperationDelegate
        
        Private onEndGetCshProposeDealMatureTodayDelegate As EndOperationDelegate
        
        Private onGetCshProposeDealMatureTodayCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashProjectionDelegate As BeginOperationDelegate
        
        Private onEndGetCashProjectionDelegate As EndOperationDelegate
        
        Private onGetCashProjectionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashProjectionSummaryDelegate As BeginOperationDelegate
        
        Private onEndGetCashProjectionSummaryDelegate As EndOperationDelegate
        
        Private onGetCashProjectionSummaryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashProjectionSummarywithGLBankBalanceDelegate As BeginOperationDelegate
        
        Private onEndGetCashProjectionSummarywithGLBankBalanceDelegate As EndOperationDelegate
        
        Private onGetCashProjectionSummarywithGLBankBalanceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashProjectionSummaryByTodaySettFlagDelegate As BeginOperationDelegate
        
        Private onEndGetCashProjectionSummaryByTodaySettFlagDelegate As EndOperationDelegate
        
        Private onGetCashProjectionSummaryByTodaySettFlagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetDataByFundAndValuedDateDelegate As BeginOperationDelegate
        
        Private onEndGetDataByFundAndValuedDateDelegate As EndOperationDelegate
        
        Private onGetDataByFundAndValuedDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshProposeTrnByCshTrnIDDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshProposeTrnByCshTrnIDDelegate As EndOperationDelegate
        
        Private onGetFoCshProposeTrnByCshTrnIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteFoCshProposeDealDelegate As BeginOperationDelegate
        
        Private onEndDeleteFoCshProposeDealDelegate As EndOperationDelegate
        
        Private onDeleteFoCshProposeDealCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAddTBFundBankDetailsDelegate As BeginOperationDelegate
        
        Private onEndAddTBFundBankDetailsDelegate As EndOperationDelegate
        
        Private onAddTBFundBankDetailsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadCashPlacementDelegate As BeginOperationDelegate
        
        Private onEndUploadCashPlacementDelegate As EndOperationDelegate
        
        Private onUploadCashPlacementCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadProposeTrnDelegate As BeginOperationDelegate
        
        Private onEndUploadProposeTrnDelegate As EndOperationDelegate
        
        Private onUploadProposeTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdatePostionTrnTranIncomeByEventIDDelegate As BeginOperationDelegate
        
        Private onEndUpdatePostionTrnTranIncomeByEventIDDelegate As EndOperationDelegate
        
        Private onUpdatePostionTrnTranIncomeByEventIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdatePostionTrnCashRollOverFlagByEventIDDelegate As BeginOperationDelegate
        
        Private onEndUpdatePostionTrnCashRollOverFlagByEventIDDelegate As EndOperationDelegate
        
        Private onUpdatePostionTrnCashRollOverFlagByEventIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The delegate signatures take per-call data as parameters (inValues and state), so a
        ''' single set of these three fields can serve overlapping calls of the same operation, and
        ''' different operations can be in flight on one client at the same time.
        ''' </summary>
        Private onBeginGetCashTrnListingByFundAndDateDelegate As BeginOperationDelegate
        
        Private onEndGetCashTrnListingByFundAndDateDelegate As EndOperationDelegate
        
        Private onGetCashTrnListingByFundAndDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCashLimitEngineDelegate As BeginOperationDelegate
        
        Private onEndGetCashLimitEngineDelegate As EndOperationDelegate
        
        Private onGetCashLimitEngineCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginClearPlacementsDelegate As BeginOperationDelegate
        
        Private onEndClearPlacementsDelegate As EndOperationDelegate
        
        Private onClearPlacementsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteAllFoCshPositionTrnDelegate As BeginOperationDelegate
        
        Private onEndDeleteAllFoCshPositionTrnDelegate As EndOperationDelegate
        
        Private onDeleteAllFoCshPositionTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase get prefix in this trio and the next is used as it stands. VB names are
        ''' case-insensitive, so a second field spelled with a capital G would clash with this one
        ''' rather than sit beside it.
        ''' </summary>
        Private onBegingetDataForRptCshPlacementSlipDelegate As BeginOperationDelegate
        
        Private onEndgetDataForRptCshPlacementSlipDelegate As EndOperationDelegate
        
        Private ongetDataForRptCshPlacementSlipCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBegingetDataForRptCshHoldingDelegate As BeginOperationDelegate
        
        Private onEndgetDataForRptCshHoldingDelegate As EndOperationDelegate
        
        Private ongetDataForRptCshHoldingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetGlobalLimitDelegate As BeginOperationDelegate
        
        Private onEndGetGlobalLimitDelegate As EndOperationDelegate
        
        Private onGetGlobalLimitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRepoMaturityByPaymentEntityDelegate As BeginOperationDelegate
        
        Private onEndGetRepoMaturityByPaymentEntityDelegate As EndOperationDelegate
        
        Private onGetRepoMaturityByPaymentEntityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCheckCashFlowExistsDelegate As BeginOperationDelegate
        
        Private onEndCheckCashFlowExistsDelegate As EndOperationDelegate
        
        Private onCheckCashFlowExistsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetAll_FoCshBankDetailDelegate As BeginOperationDelegate
        
        Private onEndGetAll_FoCshBankDetailDelegate As EndOperationDelegate
        
        Private onGetAll_FoCshBankDetailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGet_FoCshBankDetailByFund_CurrencyDelegate As BeginOperationDelegate
        
        Private onEndGet_FoCshBankDetailByFund_CurrencyDelegate As EndOperationDelegate
        
        Private onGet_FoCshBankDetailByFund_CurrencyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate As BeginOperationDelegate
        
        Private onEndGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate As EndOperationDelegate
        
        Private onGet_FoCshBankDetailByFund_NonSelectedCurrencyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdate_FoCshBankDetailDelegate As BeginOperationDelegate
        
        Private onEndUpdate_FoCshBankDetailDelegate As EndOperationDelegate
        
        Private onUpdate_FoCshBankDetailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCshFlowByIDDateFundNTypeDelegate As BeginOperationDelegate
        
        Private onEndGetCshFlowByIDDateFundNTypeDelegate As EndOperationDelegate
        
        Private onGetCshFlowByIDDateFundNTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshTranByBreachIDDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshTranByBreachIDDelegate As EndOperationDelegate
        
        Private onGetFoCshTranByBreachIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateFoCshPositionTrnDelegate As BeginOperationDelegate
        
        Private onEndUpdateFoCshPositionTrnDelegate As EndOperationDelegate
        
        Private onUpdateFoCshPositionTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshPositionTrnTranApprovalDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshPositionTrnTranApprovalDelegate As EndOperationDelegate
        
        Private onGetFoCshPositionTrnTranApprovalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEditPlacementOmnibusDelegate As BeginOperationDelegate
        
        Private onEndEditPlacementOmnibusDelegate As EndOperationDelegate
        
        Private onEditPlacementOmnibusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadCashPoolFundDelegate As BeginOperationDelegate
        
        Private onEndUploadCashPoolFundDelegate As EndOperationDelegate
        
        Private onUploadCashPoolFundCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetAllPlacementExceptCbyFundGrpCodeDelegate As BeginOperationDelegate
        
        Private onEndGetAllPlacementExceptCbyFundGrpCodeDelegate As EndOperationDelegate
        
        Private onGetAllPlacementExceptCbyFundGrpCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshBufferSettingDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshBufferSettingDelegate As EndOperationDelegate
        
        Private onGetFoCshBufferSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteBufferSetting and UpdateBufferSetting complete with plain AsyncCompletedEventArgs,
        ''' so their completion callbacks have no result value to place into the event arguments,
        ''' only the completion status.
        ''' </summary>
        Private onBeginDeleteBufferSettingDelegate As BeginOperationDelegate
        
        Private onEndDeleteBufferSettingDelegate As EndOperationDelegate
        
        Private onDeleteBufferSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateBufferSettingDelegate As BeginOperationDelegate
        
        Private onEndUpdateBufferSettingDelegate As EndOperationDelegate
        
        Private onUpdateBufferSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetFoCshBufferSettingByFundCodeDelegate As BeginOperationDelegate
        
        Private onEndGetFoCshBufferSettingByFundCodeDelegate As EndOperationDelegate
        
        Private onGetFoCshBufferSettingByFundCodeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUploadNorrotorCashFlowDelegate As BeginOperationDelegate
        
        Private onEndUploadNorrotorCashFlowDelegate As EndOperationDelegate
        
        Private onUploadNorrotorCashFlowCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEmailPlacementSlipDelegate As BeginOperationDelegate
        
        Private onEndEmailPlacementSlipDelegate As EndOperationDelegate
        
        Private onEmailPlacementSlipCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One handler serves every GetRptCashFlowDetails call made through this client instance.
        ''' When several calls are in flight together, the UserState passed at the start is the way
        ''' to match a completion to its request, since completions can arrive in a different order
        ''' from the calls.
        ''' </summary>
        Public Event GetRptCashFlowDetailsCompleted As System.EventHandler(Of GetRptCashFlowDetailsCompletedEventArgs)
        
        Public Event GetMaxPrintPageCompleted As System.EventHandler(Of GetMaxPrintPageCompletedEventArgs)
        
        Public Event GetRCBankDetailsCompleted As System.EventHandler(Of GetRCBankDetailsCompletedEventArgs)
        
        Public Event GetCashPoolFundCompleted As System.EventHandler(Of GetCashPoolFundCompletedEventArgs)
        
        Public Event GetCashPoolFundComponentCompleted As System.EventHandler(Of GetCashPoolFundComponentCompletedEventArgs)
        
        Public Event GetGLBankBalanceCompleted As System.EventHandler(Of GetGLBankBalanceCompletedEventArgs)
        
        Public Event GetGLBankBalance_NonSelectedCurrencyCompleted As System.EventHandler(Of GetGLBankBalance_NonSelectedCurrencyCompletedEventArgs)
        
        ''' <summary>
        ''' Plain AsyncCompletedEventArgs means this event reports completion only: Error is not
        ''' Nothing when the call failed, UserState is the object supplied when the call began, and
        ''' there is no result to read. The same holds for the ClearPlacements,
        ''' DeleteAllFoCshPositionTrn, Update_FoCshBankDetail, UpdateFoCshPositionTrn,
        ''' DeleteBufferSetting and UpdateBufferSetting events, seven in all with this one.
        ''' </summary>
        Public Event UpdateFoCshProposeTrnCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetRCashSODCashAvailableCompleted As System.EventHandler(Of GetRCashSODCashAvailableCompletedEventArgs)
        
        Public Event GetCashByFundCodeCompleted As System.EventHandler(Of GetCashByFundCodeCompletedEventArgs)
        
        Public Event GetCshMstFundViewCompleted As System.EventHandler(Of GetCshMstFundViewCompletedEventArgs)
        
        Public Event GetCashByFundGrpCompleted As System.EventHandler(Of GetCashByFundGrpCompletedEventArgs)
        
        Public Event GetCshProposeDealMatureTodayCompleted As System.EventHandler(Of GetCshProposeDealMatureTodayCompletedEventArgs)
        
        Public Event GetCashProjectionCompleted As System.EventHandler(Of GetCashProjectionCompletedEventArgs)
        
        Public Event GetCashProjectionSummaryCompleted As System.EventHandler(Of GetCashProjectionSummaryCompletedEventArgs)
        
        Public Event GetCashProjectionSummarywithGLBankBalanceCompleted As System.EventHandler(Of GetCashProjectionSummarywithGLBankBalanceCompletedEventArgs)
        
        Public Event GetCashProjectionSummaryByTodaySettFlagCompleted As System.EventHandler(Of GetCashProjectionSummaryByTodaySettFlagCompletedEventArgs)
        
        Public Event GetDataByFundAndValuedDateCompleted As System.EventHandler(Of GetDataByFundAndValuedDateCompletedEventArgs)
        
        Public Event GetFoCshProposeTrnByCshTrnIDCompleted As System.EventHandler(Of GetFoCshProposeTrnByCshTrnIDCompletedEventArgs)
        
        ''' <summary>
        ''' Unlike DeleteBufferSettingCompleted, this delete reports through its own argument type,
        ''' so its handler has a result to read as well as the completion status.
        ''' </summary>
        Public Event DeleteFoCshProposeDealCompleted As System.EventHandler(Of DeleteFoCshProposeDealCompletedEventArgs)
        
        Public Event AddTBFundBankDetailsCompleted As System.EventHandler(Of AddTBFundBankDetailsCompletedEventArgs)
        
        Public Event UploadCashPlacementCompleted As System.EventHandler(Of UploadCashPlacementCompletedEventArgs)
        
        Public Event UploadProposeTrnCompleted As System.EventHandler(Of UploadProposeTrnCompletedEventArgs)
        
        Public Event UpdatePostionTrnTranIncomeByEventIDCompleted As System.EventHandler(Of UpdatePostionTrnTranIncomeByEventIDCompletedEventArgs)
        
        Public Event UpdatePostionTrnCashRollOverFlagByEventIDCompleted As System.EventHandler(Of UpdatePostionTrnCashRollOverFlagByEventIDCompletedEventArgs)
        
        Public Event GetCashTrnListingByFundAndDateCompleted As System.EventHandler(Of GetCashTrnListingByFundAndDateCompletedEventArgs)
        
        Public Event GetCashLimitEngineCompleted As System.EventHandler(Of GetCashLimitEngineCompletedEventArgs)
        
        Public Event ClearPlacementsCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteAllFoCshPositionTrnCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Because VB names are case-insensitive, a handler declared with Handles on a WithEvents
        ''' variable and spelled GetDataForRptCshPlacementSlipCompleted binds to this same event.
        ''' </summary>
        Public Event getDataForRptCshPlacementSlipCompleted As System.EventHandler(Of getDataForRptCshPlacementSlipCompletedEventArgs)
        
        Public Event getDataForRptCshHoldingCompleted As System.EventHandler(Of getDataForRptCshHoldingCompletedEventArgs)
        
        Public Event GetGlobalLimitCompleted As System.EventHandler(Of GetGlobalLimitCompletedEventArgs)
        
        Public Event GetRepoMaturityByPaymentEntityCompleted As System.EventHandler(Of GetRepoMaturityByPaymentEntityCompletedEventArgs)
        
        Public Event CheckCashFlowExistsCompleted As System.EventHandler(Of CheckCashFlowExistsCompletedEventArgs)
        
        Public Event GetAll_FoCshBankDetailCompleted As System.EventHandler(Of GetAll_FoCshBankDetailCompletedEventArgs)
        
        Public Event Get_FoCshBankDetailByFund_CurrencyCompleted As System.EventHandler(Of Get_FoCshBankDetailByFund_CurrencyCompletedEventArgs)
        
        Public Event Get_FoCshBankDetailByFund_NonSelectedCurrencyCompleted As System.EventHandler(Of Get_FoCshBankDetailByFund_NonSelectedCurrencyCompletedEventArgs)
        
        Public Event Update_FoCshBankDetailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetCshFlowByIDDateFundNTypeCompleted As System.EventHandler(Of GetCshFlowByIDDateFundNTypeCompletedEventArgs)
        
        Public Event GetFoCshTranByBreachIDCompleted As System.EventHandler(Of GetFoCshTranByBreachIDCompletedEventArgs)
        
        Public Event UpdateFoCshPositionTrnCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetFoCshPositionTrnTranApprovalCompleted As System.EventHandler(Of GetFoCshPositionTrnTranApprovalCompletedEventArgs)
        
        Public Event EditPlacementOmnibusCompleted As System.EventHandler(Of EditPlacementOmnibusCompletedEventArgs)
        
        Public Event UploadCashPoolFundCompleted As System.EventHandler(Of UploadCashPoolFundCompletedEventArgs)
        
        Public Event GetAllPlacementExceptCbyFundGrpCodeCompleted As System.EventHandler(Of GetAllPlacementExceptCbyFundGrpCodeCompletedEventArgs)
        
        Public Event GetFoCshBufferSettingCompleted As System.EventHandler(Of GetFoCshBufferSettingCompletedEventArgs)
        
        Public Event DeleteBufferSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event UpdateBufferSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetFoCshBufferSettingByFundCodeCompleted As System.EventHandler(Of GetFoCshBufferSettingByFundCodeCompletedEventArgs)
        
        Public Event UploadNorrotorCashFlowCompleted As System.EventHandler(Of UploadNorrotorCashFlowCompletedEventArgs)
        
        ''' <summary>
        ''' A handler added with AddHandler keeps its target object reachable for as long as this
        ''' client is, so a long-lived client should have its handlers removed when the subscriber
        ''' goes away.
        ''' </summary>
        Public Event EmailPlacementSlipCompleted As System.EventHandler(Of EmailPlacementSlipCompletedEventArgs)
        
        ''' <summary>
        ''' Uses the client endpoint for ISysaVelService from the application configuration file.
        ''' ClientBase throws InvalidOperationException here if the file has no endpoint for this
        ''' contract, or has more than one, since it cannot choose between them. Disposing a client
        ''' calls Close, which throws if the channel has faulted; a faulted client has to be aborted
        ''' instead.
        ''' </summary>
        Public Sub New()
            ' No channel exists yet after construction. ClientBase opens one on the first
            ' operation call or on an explicit Open, so settings on Endpoint or ClientCredentials
            ' must be made before that first call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name attribute of a client endpoint element for
        ''' this contract. ClientBase throws InvalidOperationException when no such element exists,
        ''' and otherwise takes binding, behaviors and address from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The named configuration element supplies binding and behaviors, but its address is
        ''' replaced by remoteAddress. The string is parsed into an EndpointAddress during
        ''' construction, so a malformed value throws UriFormatException here rather than at the
        ''' first call. Its scheme must also suit the configured binding: an https address against a
        ''' binding set up for plain http is rejected when the channel is created.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but takes a ready EndpointAddress, which can also carry
        ''' an identity or address headers that a bare string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration. The Binding passed in fixes transport, encoding,
        ''' timeouts and message size quotas, so any value not set on that object keeps the
        ''' Binding's own default rather than a configured one.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
    End Class
    
End Namespace
