' Forwards each ISysaVelService operation to the WCF channel held by ClientBase and offers it in
' several shapes that build on one another. Interface implementations pass request and response
' message objects straight to MyBase.Channel. Plain overloads copy their arguments into a new
' request, call through Me cast to the interface, and return the single result field of the
' response. Begin and End overloads do the same for the IAsyncResult pattern, and an End call
' needs the IAsyncResult returned by its matching Begin. The ...Async methods hand
' ClientBase.InvokeAsync three delegates, created once and cached in fields of this instance,
' which unpack an argument array into the Begin overload, box the End result into an array, and
' raise a ...Completed event on the context that made the call.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Starts the AddTBFundBankDetails operation without blocking the caller. The table is
        ''' wrapped as the only element of an Object array, so it sits at index 0 when the begin
        ''' delegate receives it. userState comes back unchanged on the completed event, which lets
        ''' a caller tell overlapping calls apart.
        ''' </summary>
        Public Sub AddTBFundBankDetailsAsync(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable, ByVal userState As Object)
            ' Each delegate is created only while its field is Nothing, so later calls on this
            ' client reuse the same delegate objects instead of binding new ones every time.
            If (Me.onBeginAddTBFundBankDetailsDelegate Is Nothing) Then
                Me.onBeginAddTBFundBankDetailsDelegate = AddressOf Me.OnBeginAddTBFundBankDetails
            End If
            If (Me.onEndAddTBFundBankDetailsDelegate Is Nothing) Then
                Me.onEndAddTBFundBankDetailsDelegate = AddressOf Me.OnEndAddTBFundBankDetails
            End If
            If (Me.onAddTBFundBankDetailsCompletedDelegate Is Nothing) Then
                Me.onAddTBFundBankDetailsCompletedDelegate = AddressOf Me.OnAddTBFundBankDetailsCompleted
            End If
            ' InvokeAsync returns at once. The begin delegate starts the remote call, the end
            ' delegate turns the reply into an Object array, and the completed delegate is then
            ' posted with those results, any error, the cancelled flag and userState.
            Me.InvokeAsync(Me.onBeginAddTBFundBankDetailsDelegate, New Object() {DT}, Me.onEndAddTBFundBankDetailsDelegate, Me.onAddTBFundBankDetailsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the contract member with its message types and goes straight to
        ''' MyBase.Channel. The Advanced browsable setting hides it from default IntelliSense lists,
        ''' steering callers to the plain overload below. No exception from the channel is caught
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_UploadCashPlacement(ByVal request As PelnoVik.RS_CashService.UploadCashPlacementRequest) As PelnoVik.RS_CashService.UploadCashPlacementResponse Implements PelnoVik.RS_CashService.ISysaVelService.UploadCashPlacement
            Return MyBase.Channel.UploadCashPlacement(request)
        End Function
        
        ''' <summary>
        ''' Synchronous form: blocks until the service replies and returns only the Boolean result
        ''' field, discarding the response wrapper.
        ''' </summary>
        Public Function UploadCashPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UploadCashPlacementRequest = New PelnoVik.RS_CashService.UploadCashPlacementRequest()
            inValue.DT = DT
            ' The cast to ISysaVelService is what reaches the implementation above. No overload of
            ' this class named UploadCashPlacement takes the request type, so the call through Me
            ' has to go via the interface.
            Dim retVal As PelnoVik.RS_CashService.UploadCashPlacementResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UploadCashPlacement(inValue)
            ' A False result comes back as a plain False, not as an exception. A failed call
            ' throws before this line is reached.
            Return retVal.UploadCashPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginUploadCashPlacement(ByVal request As PelnoVik.RS_CashService.UploadCashPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUploadCashPlacement
            Return MyBase.Channel.BeginUploadCashPlacement(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the same upload without blocking and returns the IAsyncResult that
        ''' EndUploadCashPlacement needs. callback and asyncState are passed through to the channel
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUploadCashPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UploadCashPlacementRequest = New PelnoVik.RS_CashService.UploadCashPlacementRequest()
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUploadCashPlacement(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndUploadCashPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadCashPlacementResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUploadCashPlacement
            Return MyBase.Channel.EndUploadCashPlacement(result)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from BeginUploadCashPlacement and waits for the reply if the
        ''' call is still running. It then unwraps the Boolean result field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUploadCashPlacement(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UploadCashPlacementResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUploadCashPlacement(result)
            Return retVal.UploadCashPlacementResult
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. inValues is the array built in UploadCashPlacementAsync,
        ''' whose only element, at index 0, is the table. CType restores its static type before the
        ''' typed Begin overload is called.
        ''' </summary>
        Private Function OnBeginUploadCashPlacement(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DT As DsProCshFo.FoCshPositionTrnDataTable = CType(inValues(0),DsProCshFo.FoCshPositionTrnDataTable)
            Return Me.BeginUploadCashPlacement(DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: InvokeAsync expects results as an Object array, so the Boolean is boxed
        ''' into a one-element array that later arrives as e.Results.
        ''' </summary>
        Private Function OnEndUploadCashPlacement(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUploadCashPlacement(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate, posted by InvokeAsync with an InvokeAsyncCompletedEventArgs as
        ''' state. UploadCashPlacementCompletedEvent is the backing field of the event, so the check
        ''' skips building event args when no handler is attached. In that case the result and any
        ''' error are dropped silently.
        ''' </summary>
        Private Sub OnUploadCashPlacementCompleted(ByVal state As Object)
            If (Not (Me.UploadCashPlacementCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event args type. When Error is set, Results may be Nothing.
                RaiseEvent UploadCashPlacementCompleted(Me, New UploadCashPlacementCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; the completed event then reports a UserState of Nothing.
        ''' </summary>
        Public Sub UploadCashPlacementAsync(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable)
            Me.UploadCashPlacementAsync(DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate caching and InvokeAsync hand-off as
        ''' AddTBFundBankDetailsAsync. The table is the sole array element, which
        ''' OnBeginUploadCashPlacement reads back.
        ''' </summary>
        Public Sub UploadCashPlacementAsync(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUploadCashPlacementDelegate Is Nothing) Then
                Me.onBeginUploadCashPlacementDelegate = AddressOf Me.OnBeginUploadCashPlacement
            End If
            If (Me.onEndUploadCashPlacementDelegate Is Nothing) Then
                Me.onEndUploadCashPlacementDelegate = AddressOf Me.OnEndUploadCashPlacement
            End If
            If (Me.onUploadCashPlacementCompletedDelegate Is Nothing) Then
                Me.onUploadCashPlacementCompletedDelegate = AddressOf Me.OnUploadCashPlacementCompleted
            End If
            Me.InvokeAsync(Me.onBeginUploadCashPlacementDelegate, New Object() {DT}, Me.onEndUploadCashPlacementDelegate, Me.onUploadCashPlacementCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation for the proposal upload. It mirrors the cash placement
        ''' group above and differs only in its request and response types and in taking a
        ''' FoCshProposeTrnDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_UploadProposeTrn(ByVal request As PelnoVik.RS_CashService.UploadProposeTrnRequest) As PelnoVik.RS_CashService.UploadProposeTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.UploadProposeTrn
            Return MyBase.Channel.UploadProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table inside a fresh request and returns the response's Boolean result. The
        ''' table's state at the moment of the call is what gets sent.
        ''' </summary>
        Public Function UploadProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UploadProposeTrnRequest = New PelnoVik.RS_CashService.UploadProposeTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CashService.UploadProposeTrnResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UploadProposeTrn(inValue)
            Return retVal.UploadProposeTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginUploadProposeTrn(ByVal request As PelnoVik.RS_CashService.UploadProposeTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUploadProposeTrn
            Return MyBase.Channel.BeginUploadProposeTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the proposal upload. The returned IAsyncResult must later be given
        ''' to EndUploadProposeTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUploadProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UploadProposeTrnRequest = New PelnoVik.RS_CashService.UploadProposeTrnRequest()
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUploadProposeTrn(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndUploadProposeTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadProposeTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUploadProposeTrn
            Return MyBase.Channel.EndUploadProposeTrn(result)
        End Function
        
        ''' <summary>
        ''' Waits for the proposal upload begun with the given IAsyncResult if it is still running,
        ''' then returns its Boolean result field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUploadProposeTrn(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UploadProposeTrnResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUploadProposeTrn(result)
            Return retVal.UploadProposeTrnResult
        End Function
        
        ''' <summary>
        ''' inValues(0) has to be a FoCshProposeTrnDataTable. Any other type placed there would make
        ''' CType throw InvalidCastException before a request is sent.
        ''' </summary>
        Private Function OnBeginUploadProposeTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DT As DsProCshFo.FoCshProposeTrnDataTable = CType(inValues(0),DsProCshFo.FoCshProposeTrnDataTable)
            Return Me.BeginUploadProposeTrn(DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean as the single element of the result array that InvokeAsync passes on
        ''' to the completed delegate.
        ''' </summary>
        Private Function OnEndUploadProposeTrn(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUploadProposeTrn(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UploadProposeTrnCompleted only when a handler is attached; otherwise the outcome
        ''' is discarded.
        ''' </summary>
        Private Sub OnUploadProposeTrnCompleted(ByVal state As Object)
            If (Not (Me.UploadProposeTrnCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent UploadProposeTrnCompleted(Me, New UploadProposeTrnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub UploadProposeTrnAsync(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable)
            Me.UploadProposeTrnAsync(DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three proposal delegates on first use, then queues the call with the table as
        ''' the only element of the argument array.
        ''' </summary>
        Public Sub UploadProposeTrnAsync(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUploadProposeTrnDelegate Is Nothing) Then
                Me.onBeginUploadProposeTrnDelegate = AddressOf Me.OnBeginUploadProposeTrn
            End If
            If (Me.onEndUploadProposeTrnDelegate Is Nothing) Then
                Me.onEndUploadProposeTrnDelegate = AddressOf Me.OnEndUploadProposeTrn
            End If
            If (Me.onUploadProposeTrnCompletedDelegate Is Nothing) Then
                Me.onUploadProposeTrnCompletedDelegate = AddressOf Me.OnUploadProposeTrnCompleted
            End If
            Me.InvokeAsync(Me.onBeginUploadProposeTrnDelegate, New Object() {DT}, Me.onEndUploadProposeTrnDelegate, Me.onUploadProposeTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the groups above, this contract implementation keeps the operation's own name. It
        ''' is told apart from the four-argument overload below only by its single request
        ''' parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest) As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.UpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.UpdatePostionTrnTranIncomeByEventID(request)
        End Function
        
        ''' <summary>
        ''' Copies the four arguments one-to-one into the request fields and returns the Boolean
        ''' result. v_TranIncome and v_Proceed stay Decimal the whole way, so no rounding happens
        ''' here.
        ''' </summary>
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest = New PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_TranIncome = v_TranIncome
            inValue.v_Proceed = v_Proceed
            inValue.v_KeyInBy = v_KeyInBy
            ' Without the cast, the call would bind to the same request overload by parameter type
            ' anyway. The cast makes the route through the contract member explicit.
            Dim retVal As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UpdatePostionTrnTranIncomeByEventID(inValue)
            Return retVal.UpdatePostionTrnTranIncomeByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.BeginUpdatePostionTrnTranIncomeByEventID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Shares its name with the request-taking Begin above. Callers passing a request object
        ''' reach the contract member, and callers passing plain values reach this overload, which
        ''' builds the request first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest = New PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_TranIncome = v_TranIncome
            inValue.v_Proceed = v_Proceed
            inValue.v_KeyInBy = v_KeyInBy
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdatePostionTrnTranIncomeByEventID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End methods take only an IAsyncResult, so the two End forms would differ by return type
        ''' alone, which VB does not allow as an overload. That is why this contract member keeps
        ''' the prefixed name while the unwrapping End below does not.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndUpdatePostionTrnTranIncomeByEventID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.EndUpdatePostionTrnTranIncomeByEventID(result)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean result field of the response for the income update begun with the
        ''' given IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUpdatePostionTrnTranIncomeByEventID(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdatePostionTrnTranIncomeByEventID(result)
            Return retVal.UpdatePostionTrnTranIncomeByEventIDResult
        End Function
        
        ''' <summary>
        ''' The indices must match the array built in UpdatePostionTrnTranIncomeByEventIDAsync:
        ''' event ID, income, proceed, then key-in user. For
        ''' UpdatePostionTrnTranIncomeByEventIDAsync("E1", 150.25D, 1000D, "u1"), inValues(1) is the
        ''' boxed 150.25 and becomes v_TranIncome, while inValues(2) is 1000 and becomes v_Proceed.
        ''' Swapping those two array positions would swap the amounts sent without any error.
        ''' </summary>
        Private Function OnBeginUpdatePostionTrnTranIncomeByEventID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_EventID As String = CType(inValues(0),String)
            Dim v_TranIncome As Decimal = CType(inValues(1),Decimal)
            Dim v_Proceed As Decimal = CType(inValues(2),Decimal)
            Dim v_KeyInBy As String = CType(inValues(3),String)
            Return Me.BeginUpdatePostionTrnTranIncomeByEventID(v_EventID, v_TranIncome, v_Proceed, v_KeyInBy, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the Boolean from EndUpdatePostionTrnTranIncomeByEventID as the only element of the
        ''' result array.
        ''' </summary>
        Private Function OnEndUpdatePostionTrnTranIncomeByEventID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUpdatePostionTrnTranIncomeByEventID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds UpdatePostionTrnTranIncomeByEventIDCompletedEventArgs from the posted state, and
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnUpdatePostionTrnTranIncomeByEventIDCompleted(ByVal state As Object)
            If (Not (Me.UpdatePostionTrnTranIncomeByEventIDCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdatePostionTrnTranIncomeByEventIDCompleted(Me, New UpdatePostionTrnTranIncomeByEventIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub UpdatePostionTrnTranIncomeByEventIDAsync(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String)
            Me.UpdatePostionTrnTranIncomeByEventIDAsync(v_EventID, v_TranIncome, v_Proceed, v_KeyInBy, Nothing)
        End Sub
        
        Public Sub UpdatePostionTrnTranIncomeByEventIDAsync(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String, ByVal userState As Object)
            If (Me.onBeginUpdatePostionTrnTranIncomeByEventIDDelegate Is Nothing) Then
                Me.onBeginUpdatePostionTrnTranIncomeByEventIDDelegate = AddressOf Me.OnBeginUpdatePostionTrnTranIncomeByEventID
            End If
            If (Me.onEndUpdatePostionTrnTranIncomeByEventIDDelegate Is Nothing) Then
                Me.onEndUpdatePostionTrnTranIncomeByEventIDDelegate = AddressOf Me.OnEndUpdatePostionTrnTranIncomeByEventID
            End If
            If (Me.onUpdatePostionTrnTranIncomeByEventIDCompletedDelegate Is Nothing) Then
                Me.onUpdatePostionTrnTranIncomeByEventIDCompletedDelegate = AddressOf Me.OnUpdatePostionTrnTranIncomeByEventIDCompleted
            End If
            ' The two Decimal arguments are boxed into the Object array here and unboxed by CType
            ' in OnBeginUpdatePostionTrnTranIncomeByEventID, so their positions in this array are
            ' fixed.
            Me.InvokeAsync(Me.onBeginUpdatePostionTrnTranIncomeByEventIDDelegate, New Object() {v_EventID, v_TranIncome, v_Proceed, v_KeyInBy}, Me.onEndUpdatePostionTrnTranIncomeByEventIDDelegate, Me.onUpdatePostionTrnTranIncomeByEventIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for the roll-over flag update. It also shares its name with the plain
        ''' overload and is told apart by its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest) As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.UpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.UpdatePostionTrnCashRollOverFlagByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_RollFlag is sent as the Integer given, with no range check here. The Boolean result
        ''' field of the response is returned.
        ''' </summary>
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest = New PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_RollFlag = v_RollFlag
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UpdatePostionTrnCashRollOverFlagByEventID(inValue)
            Return retVal.UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.BeginUpdatePostionTrnCashRollOverFlagByEventID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Plain-value Begin: builds the request from the three arguments and starts the call
        ''' through the interface, returning the IAsyncResult needed by
        ''' EndUpdatePostionTrnCashRollOverFlagByEventID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest = New PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_RollFlag = v_RollFlag
            inValue.v_KeyInBy = v_KeyInBy
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdatePostionTrnCashRollOverFlagByEventID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Keeps the prefixed name for the same reason as the income End above: its unwrapping twin
        ''' has an identical parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndUpdatePostionTrnCashRollOverFlagByEventID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.EndUpdatePostionTrnCashRollOverFlagByEventID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUpdatePostionTrnCashRollOverFlagByEventID(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdatePostionTrnCashRollOverFlagByEventID(result)
            Return retVal.UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Function
        
        ''' <summary>
        ''' Reads event ID, flag and user from positions 0, 1 and 2, in the order
        ''' UpdatePostionTrnCashRollOverFlagByEventIDAsync builds them. For example, {"E7", 1, "u1"}
        ''' gives v_RollFlag = 1.
        ''' </summary>
        Private Function OnBeginUpdatePostionTrnCashRollOverFlagByEventID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_EventID As String = CType(inValues(0),String)
            Dim v_RollFlag As Integer = CType(inValues(1),Integer)
            Dim v_KeyInBy As String = CType(inValues(2),String)
            Return Me.BeginUpdatePostionTrnCashRollOverFlagByEventID(v_EventID, v_RollFlag, v_KeyInBy, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean outcome into the one-element array that InvokeAsync hands to the
        ''' completed delegate.
        ''' </summary>
        Private Function OnEndUpdatePostionTrnCashRollOverFlagByEventID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUpdatePostionTrnCashRollOverFlagByEventID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the roll-over completed event only when a handler is attached.
        ''' </summary>
        Private Sub OnUpdatePostionTrnCashRollOverFlagByEventIDCompleted(ByVal state As Object)
            If (Not (Me.UpdatePostionTrnCashRollOverFlagByEventIDCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdatePostionTrnCashRollOverFlagByEventIDCompleted(Me, New UpdatePostionTrnCashRollOverFlagByEventIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub UpdatePostionTrnCashRollOverFlagByEventIDAsync(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String)
            Me.UpdatePostionTrnCashRollOverFlagByEventIDAsync(v_EventID, v_RollFlag, v_KeyInBy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the roll-over delegates on first use and queues the call with a three-element
        ''' argument array.
        ''' </summary>
        Public Sub UpdatePostionTrnCashRollOverFlagByEventIDAsync(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String, ByVal userState As Object)
            If (Me.onBeginUpdatePostionTrnCashRollOverFlagByEventIDDelegate Is Nothing) Then
                Me.onBeginUpdatePostionTrnCashRollOverFlagByEventIDDelegate = AddressOf Me.OnBeginUpdatePostionTrnCashRollOverFlagByEventID
            End If
            If (Me.onEndUpdatePostionTrnCashRollOverFlagByEventIDDelegate Is Nothing) Then
                Me.onEndUpdatePostionTrnCashRollOverFlagByEventIDDelegate = AddressOf Me.OnEndUpdatePostionTrnCashRollOverFlagByEventID
            End If
            If (Me.onUpdatePostionTrnCashRollOverFlagByEventIDCompletedDelegate Is Nothing) Then
                Me.onUpdatePostionTrnCashRollOverFlagByEventIDCompletedDelegate = AddressOf Me.OnUpdatePostionTrnCashRollOverFlagByEventIDCompleted
            End If
            Me.InvokeAsync(Me.onBeginUpdatePostionTrnCashRollOverFlagByEventIDDelegate, New Object() {v_EventID, v_RollFlag, v_KeyInBy}, Me.onEndUpdatePostionTrnCashRollOverFlagByEventIDDelegate, Me.onUpdatePostionTrnCashRollOverFlagByEventIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for the listing query. Unlike the upload and update operations above, it
        ''' returns a LorvoVexPositionTrnDataTable instead of a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest) As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCashTrnListingByFundAndDate
            Return MyBase.Channel.GetCashTrnListingByFundAndDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the table from the response's result field as it arrives, with no check made
        ''' here on whether it is Nothing or has rows.
        ''' </summary>
        Public Function GetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest = New PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest()
            inValue.v_sFundCode = v_sFundCode
            ' The Date is sent exactly as given, including any time part; nothing here trims it to
            ' midnight.
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashTrnListingByFundAndDate(inValue)
            Return retVal.GetCashTrnListingByFundAndDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCashTrnListingByFundAndDate
            Return MyBase.Channel.BeginGetCashTrnListingByFundAndDate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the listing query. The returned IAsyncResult must go to
        ''' EndGetCashTrnListingByFundAndDate to obtain the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest = New PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashTrnListingByFundAndDate(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCashTrnListingByFundAndDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashTrnListingByFundAndDate
            Return MyBase.Channel.EndGetCashTrnListingByFundAndDate(result)
        End Function
        
        ''' <summary>
        ''' Waits for the listing call if it is still running, then returns the table from the
        ''' response's result field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashTrnListingByFundAndDate(ByVal result As System.IAsyncResult) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashTrnListingByFundAndDate(result)
            Return retVal.GetCashTrnListingByFundAndDateResult
        End Function
        
        ''' <summary>
        ''' Reads the fund code from index 0 and the trade date from index 1. CType unboxes the Date
        ''' that the Async method placed in the array.
        ''' </summary>
        Private Function OnBeginGetCashTrnListingByFundAndDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtTradeDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetCashTrnListingByFundAndDate(v_sFundCode, v_dtTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the returned table, possibly Nothing, as the only element of the result array
        ''' handed to the completed event.
        ''' </summary>
        Private Function OnEndGetCashTrnListingByFundAndDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetCashTrnListingByFundAndDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds GetCashTrnListingByFundAndDateCompletedEventArgs from the posted state only when
        ''' a handler is attached. Without one, the fetched table is dropped.
        ''' </summary>
        Private Sub OnGetCashTrnListingByFundAndDateCompleted(ByVal state As Object)
            If (Not (Me.GetCashTrnListingByFundAndDateCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashTrnListingByFundAndDateCompleted(Me, New GetCashTrnListingByFundAndDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see a UserState of Nothing and cannot use it to
        ''' tell two pending listing calls apart.
        ''' </summary>
        Public Sub GetCashTrnListingByFundAndDateAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            Me.GetCashTrnListingByFundAndDateAsync(v_sFundCode, v_dtTradeDate, Nothing)
        End Sub
        
    End Class
    
End Namespace
