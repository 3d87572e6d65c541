' Client-side proxy code that turns typed method calls into service calls made through the
' inherited client channel; each operation in the service contract comes in three matching forms.
' A synchronous form copies loose arguments into a request message, calls the contract through the
' class's own interface implementation, and unwraps the single result table from the response. A
' Begin/End pair follows the IAsyncResult pattern. An event-based Async form hands private
' OnBegin/OnEnd/OnCompleted adapters to ClientBase.InvokeAsync, which carry the arguments as a
' positional Object array and deliver the result through a Completed event. Those adapters are
' created on first use, cached in per-operation delegate fields, and reused by later calls.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Xml.Serialization


Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService)
        Implements RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Explicit contract implementation: it only forwards the request message to the channel
        ''' proxy held by ClientBase. Every friendlier GetCashByFundGrp form below ends up here, so
        ''' this is the single place where the fund-group call actually leaves the process.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_GetCashByFundGrp(ByVal request As GetCashByFundGrpRequest) As GetCashByFundGrpResponse Implements ISysaVelService.GetCashByFundGrp
            Return MyBase.Channel.GetCashByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience form: the caller passes just the fund-group string and gets the
        ''' table back, without seeing the request or response message types. A Nothing argument is
        ''' copied into the request unchanged.
        ''' </summary>
        Public Overloads Function GetCashByFundGrp(ByVal v_sFundGrp As String) As DsProCshFo.FoCshFundViewDataTable
            Dim inValue As GetCashByFundGrpRequest = New GetCashByFundGrpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            ' The call goes through an ISysaVelService cast so it reaches whichever member
            ' implements the contract method. That member is the explicit forwarder above, not
            ' this overload.
            Dim retVal As GetCashByFundGrpResponse = CType(Me,RS_CashService.ISysaVelService).GetCashByFundGrp(inValue)
            Return retVal.GetCashByFundGrpResult
        End Function
        
        ''' <summary>
        ''' Starts the asynchronous fund-group call on the channel. The returned IAsyncResult must
        ''' later be handed to EndGetCashByFundGrp to collect the response or rethrow any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginGetCashByFundGrp(ByVal request As GetCashByFundGrpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISysaVelService.BeginGetCashByFundGrp
            Return MyBase.Channel.BeginGetCashByFundGrp(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' IAsyncResult-style entry point taking the plain argument: it builds the same request
        ''' message as the synchronous form and passes callback and asyncState through untouched, so
        ''' the callback sees the caller's own state object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashByFundGrp(ByVal v_sFundGrp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetCashByFundGrpRequest = New GetCashByFundGrpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            Return CType(Me,RS_CashService.ISysaVelService).BeginGetCashByFundGrp(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the matching Begin method by forwarding the IAsyncResult to
        ''' the channel; it returns the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCashByFundGrp(ByVal result As System.IAsyncResult) As GetCashByFundGrpResponse Implements ISysaVelService.EndGetCashByFundGrp
            Return MyBase.Channel.EndGetCashByFundGrp(result)
        End Function
        
        ''' <summary>
        ''' Counterpart of the plain Begin overload: it takes the IAsyncResult from
        ''' BeginGetCashByFundGrp and returns only the result table. Errors from the service surface
        ''' here, not in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashByFundGrp(ByVal result As System.IAsyncResult) As DsProCshFo.FoCshFundViewDataTable
            Dim retVal As GetCashByFundGrpResponse = CType(Me,RS_CashService.ISysaVelService).EndGetCashByFundGrp(result)
            Return retVal.GetCashByFundGrpResult
        End Function
        
        ''' <summary>
        ''' Adapter in the shape InvokeAsync expects for its begin step: it receives the argument
        ''' array that GetCashByFundGrpAsync packed and unpacks it by position before calling the
        ''' plain Begin overload.
        ''' </summary>
        Private Function OnBeginGetCashByFundGrp(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 holds the fund group because GetCashByFundGrpAsync builds a one-element
            ' array. With Option Strict, anything other than a String or Nothing in that slot
            ' would fail this cast.
            Dim v_sFundGrp As String = CType(inValues(0),String)
            Return Me.BeginGetCashByFundGrp(v_sFundGrp, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync: it finishes the call and wraps the result table in a
        ''' one-element Object array. That array becomes the Results value passed on to the
        ''' completed handler.
        ''' </summary>
        Private Function OnEndGetCashByFundGrp(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.FoCshFundViewDataTable = Me.EndGetCashByFundGrp(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync reports completion of a GetCashByFundGrpAsync call, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetCashByFundGrpCompleted(ByVal state As Object)
            ' GetCashByFundGrpCompletedEvent is the hidden backing field Visual Basic creates for
            ' the GetCashByFundGrpCompleted event. When no handler is attached, the result and any
            ' error are dropped without notice.
            If (Not (Me.GetCashByFundGrpCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion data as Object. Casting it back exposes
                ' Results (the array from OnEndGetCashByFundGrp), Error, Cancelled and the
                ' caller's UserState, all of which are copied into the typed event args.
                Dim e As System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashByFundGrpCompleted(Me, New GetCashByFundGrpCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the event-based call with no user state. Handlers
        ''' therefore see UserState as Nothing and cannot tell concurrent calls apart by it.
        ''' </summary>
        Public Overloads Sub GetCashByFundGrpAsync(ByVal v_sFundGrp As String)
            Me.GetCashByFundGrpAsync(v_sFundGrp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three adapters are bound to this instance only once, the first time any
        ''' GetCashByFundGrpAsync call is made. Later calls reuse the same delegate objects instead
        ''' of allocating new ones.
        ''' </summary>
        Public Overloads Sub GetCashByFundGrpAsync(ByVal v_sFundGrp As String, ByVal userState As Object)
            If (Me.onBeginGetCashByFundGrpDelegate Is Nothing) Then
                Me.onBeginGetCashByFundGrpDelegate = AddressOf Me.OnBeginGetCashByFundGrp
            End If
            If (Me.onEndGetCashByFundGrpDelegate Is Nothing) Then
                Me.onEndGetCashByFundGrpDelegate = AddressOf Me.OnEndGetCashByFundGrp
            End If
            If (Me.onGetCashByFundGrpCompletedDelegate Is Nothing) Then
                Me.onGetCashByFundGrpCompletedDelegate = AddressOf Me.OnGetCashByFundGrpCompleted
            End If
            ' ClientBase.InvokeAsync runs the begin adapter with the packed array, calls the end
            ' adapter when the operation finishes, then posts the completed adapter through the
            ' async operation it created. With a Windows Forms synchronization context, the event
            ' is therefore raised on the thread that started the call.
            MyBase.InvokeAsync(Me.onBeginGetCashByFundGrpDelegate, New Object() {v_sFundGrp}, Me.onEndGetCashByFundGrpDelegate, Me.onGetCashByFundGrpCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit-contract forwarder for the maturing-deal query. Unlike the fund-group
        ''' forwarder, it is declared Public Overloads under the contract name, so callers can also
        ''' pass a prebuilt request message directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetCshProposeDealMatureToday(ByVal request As GetCshProposeDealMatureTodayRequest) As GetCshProposeDealMatureTodayResponse Implements ISysaVelService.GetCshProposeDealMatureToday
            Return MyBase.Channel.GetCshProposeDealMatureToday(request)
        End Function
        
        ''' <summary>
        ''' Synchronous form: the business date, history date and currency are copied field by field
        ''' into a new request. The table returned by the service response is passed back as is.
        ''' </summary>
        Public Overloads Function GetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As GetCshProposeDealMatureTodayRequest = New GetCshProposeDealMatureTodayRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dHistoryDate = v_dHistoryDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetCshProposeDealMatureTodayResponse = CType(Me,RS_CashService.ISysaVelService).GetCshProposeDealMatureToday(inValue)
            Return retVal.GetCshProposeDealMatureTodayResult
        End Function
        
        ''' <summary>
        ''' Begin for the maturing-deal query with a prebuilt request. It is public under the
        ''' contract name and sits beside the overload that takes loose arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshProposeDealMatureToday(ByVal request As GetCshProposeDealMatureTodayRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISysaVelService.BeginGetCshProposeDealMatureToday
            Return MyBase.Channel.BeginGetCshProposeDealMatureToday(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same three-field request as the synchronous form, then starts it through the
        ''' interface. That dispatches to the request-message Begin overload directly above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetCshProposeDealMatureTodayRequest = New GetCshProposeDealMatureTodayRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dHistoryDate = v_dHistoryDate
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,RS_CashService.ISysaVelService).BeginGetCshProposeDealMatureToday(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract End implementation: it returns the complete response message for a call started
        ''' by either Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCshProposeDealMatureToday(ByVal result As System.IAsyncResult) As GetCshProposeDealMatureTodayResponse Implements ISysaVelService.EndGetCshProposeDealMatureToday
            Return MyBase.Channel.EndGetCshProposeDealMatureToday(result)
        End Function
        
        ''' <summary>
        ''' Extracts the result table from the response. It must receive the IAsyncResult produced
        ''' by BeginGetCshProposeDealMatureToday on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshProposeDealMatureToday(ByVal result As System.IAsyncResult) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim retVal As GetCshProposeDealMatureTodayResponse = CType(Me,RS_CashService.ISysaVelService).EndGetCshProposeDealMatureToday(result)
            Return retVal.GetCshProposeDealMatureTodayResult
        End Function
        
        ''' <summary>
        ''' Unpacks the array in the order GetCshProposeDealMatureTodayAsync builds it: index 0
        ''' business date, index 1 history date, index 2 currency. Adding or reordering a parameter
        ''' means updating both places together, or the Date casts will fail at run time.
        ''' </summary>
        Private Function OnBeginGetCshProposeDealMatureToday(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Dim v_dHistoryDate As Date = CType(inValues(1),Date)
            Dim v_sCurrency As String = CType(inValues(2),String)
            Return Me.BeginGetCshProposeDealMatureToday(v_dtBizDate, v_dHistoryDate, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single result table in an array for InvokeAsync to carry to the completed
        ''' handler.
        ''' </summary>
        Private Function OnEndGetCshProposeDealMatureToday(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProGenBo.LorvoVexPositionMstHstDataTable = Me.EndGetCshProposeDealMatureToday(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion data into
        ''' GetCshProposeDealMatureTodayCompletedEventArgs. The event is raised only when at least
        ''' one handler is attached.
        ''' </summary>
        Private Sub OnGetCshProposeDealMatureTodayCompleted(ByVal state As Object)
            If (Not (Me.GetCshProposeDealMatureTodayCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCshProposeDealMatureTodayCompleted(Me, New GetCshProposeDealMatureTodayCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call with no user state; the four-argument overload does the
        ''' work.
        ''' </summary>
        Public Overloads Sub GetCshProposeDealMatureTodayAsync(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String)
            Me.GetCshProposeDealMatureTodayAsync(v_dtBizDate, v_dHistoryDate, v_sCurrency, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three adapters on first use, then queues the call. Each operation
        ''' keeps its own set of delegate fields, so this one is independent of the other
        ''' operations' async calls.
        ''' </summary>
        Public Overloads Sub GetCshProposeDealMatureTodayAsync(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String, ByVal userState As Object)
            If (Me.onBeginGetCshProposeDealMatureTodayDelegate Is Nothing) Then
                Me.onBeginGetCshProposeDealMatureTodayDelegate = AddressOf Me.OnBeginGetCshProposeDealMatureToday
            End If
            If (Me.onEndGetCshProposeDealMatureTodayDelegate Is Nothing) Then
                Me.onEndGetCshProposeDealMatureTodayDelegate = AddressOf Me.OnEndGetCshProposeDealMatureToday
            End If
            If (Me.onGetCshProposeDealMatureTodayCompletedDelegate Is Nothing) Then
                Me.onGetCshProposeDealMatureTodayCompletedDelegate = AddressOf Me.OnGetCshProposeDealMatureTodayCompleted
            End If
            ' The array literal fixes the positional contract read by
            ' OnBeginGetCshProposeDealMatureToday: {bizDate, historyDate, currency}. For example,
            ' calling with (d1, d2, "X") gives inValues(0)=d1, inValues(1)=d2 and inValues(2)="X".
            MyBase.InvokeAsync(Me.onBeginGetCshProposeDealMatureTodayDelegate, New Object() {v_dtBizDate, v_dHistoryDate, v_sCurrency}, Me.onEndGetCshProposeDealMatureTodayDelegate, Me.onGetCshProposeDealMatureTodayCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a prebuilt cash-projection request to the channel. This is also the member that
        ''' the loose-argument overload reaches through its interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetCashProjection(ByVal request As GetCashProjectionRequest) As GetCashProjectionResponse Implements ISysaVelService.GetCashProjection
            Return MyBase.Channel.GetCashProjection(request)
        End Function
        
        ''' <summary>
        ''' Synchronous projection query: it packs business date, fund code and the integer cycle
        ''' into the request. The cycle value is passed through without any range check on the
        ''' client side.
        ''' </summary>
        Public Overloads Function GetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As DsProCshFo.sp_GenCashProjectionDataTable
            Dim inValue As GetCashProjectionRequest = New GetCashProjectionRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As GetCashProjectionResponse = CType(Me,RS_CashService.ISysaVelService).GetCashProjection(inValue)
            Return retVal.GetCashProjectionResult
        End Function
        
        ''' <summary>
        ''' Begin with a prebuilt projection request, forwarded directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjection(ByVal request As GetCashProjectionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISysaVelService.BeginGetCashProjection
            Return MyBase.Channel.BeginGetCashProjection(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin with loose arguments: it builds the request just as the synchronous form does, and
        ''' callback and asyncState reach the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetCashProjectionRequest = New GetCashProjectionRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Return CType(Me,RS_CashService.ISysaVelService).BeginGetCashProjection(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract End implementation for the projection call; it returns the full response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCashProjection(ByVal result As System.IAsyncResult) As GetCashProjectionResponse Implements ISysaVelService.EndGetCashProjection
            Return MyBase.Channel.EndGetCashProjection(result)
        End Function
        
        ''' <summary>
        ''' Returns only the projection result table from the response. Service faults from the call
        ''' surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashProjection(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenCashProjectionDataTable
            Dim retVal As GetCashProjectionResponse = CType(Me,RS_CashService.ISysaVelService).EndGetCashProjection(result)
            Return retVal.GetCashProjectionResult
        End Function
        
        ''' <summary>
        ''' Reads back the array built by GetCashProjectionAsync. For a call with (d, "F1", 3),
        ''' inValues(0)=d, inValues(1)="F1" and inValues(2)=3, the boxed Integer cycle, which the
        ''' Integer cast unboxes.
        ''' </summary>
        Private Function OnBeginGetCashProjection(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Dim v_sFundCode As String = CType(inValues(1),String)
            Dim v_iCycle As Integer = CType(inValues(2),Integer)
            Return Me.BeginGetCashProjection(v_dtBizDate, v_sFundCode, v_iCycle, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the projection table as the only element of the Results array.
        ''' </summary>
        Private Function OnEndGetCashProjection(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenCashProjectionDataTable = Me.EndGetCashProjection(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetCashProjectionCompleted with the results, error, cancellation flag and user
        ''' state. With no subscriber, the outcome is dropped.
        ''' </summary>
        Private Sub OnGetCashProjectionCompleted(ByVal state As Object)
            If (Not (Me.GetCashProjectionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashProjectionCompleted(Me, New GetCashProjectionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it delegates to the full overload with Nothing.
        ''' </summary>
        Public Overloads Sub GetCashProjectionAsync(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer)
            Me.GetCashProjectionAsync(v_dtBizDate, v_sFundCode, v_iCycle, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the projection adapters, then queues the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetCashProjectionAsync(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer, ByVal userState As Object)
            If (Me.onBeginGetCashProjectionDelegate Is Nothing) Then
                Me.onBeginGetCashProjectionDelegate = AddressOf Me.OnBeginGetCashProjection
            End If
            If (Me.onEndGetCashProjectionDelegate Is Nothing) Then
                Me.onEndGetCashProjectionDelegate = AddressOf Me.OnEndGetCashProjection
            End If
            If (Me.onGetCashProjectionCompletedDelegate Is Nothing) Then
                Me.onGetCashProjectionCompletedDelegate = AddressOf Me.OnGetCashProjectionCompleted
            End If
            ' The order {date, fund code, cycle} here must stay in step with the indexes read in
            ' OnBeginGetCashProjection.
            MyBase.InvokeAsync(Me.onBeginGetCashProjectionDelegate, New Object() {v_dtBizDate, v_sFundCode, v_iCycle}, Me.onEndGetCashProjectionDelegate, Me.onGetCashProjectionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a prebuilt projection-summary request; the summary takes a date range rather
        ''' than one business date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetCashProjectionSummary(ByVal request As GetCashProjectionSummaryRequest) As GetCashProjectionSummaryResponse Implements ISysaVelService.GetCashProjectionSummary
            Return MyBase.Channel.GetCashProjectionSummary(request)
        End Function
        
        ''' <summary>
        ''' Synchronous summary query over a fund code, a start and end date, and an integer foreign
        ''' flag. The client does not check that the start date falls before the end date.
        ''' </summary>
        Public Overloads Function GetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummaryDataTable
            Dim inValue As GetCashProjectionSummaryRequest = New GetCashProjectionSummaryRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As GetCashProjectionSummaryResponse = CType(Me,RS_CashService.ISysaVelService).GetCashProjectionSummary(inValue)
            Return retVal.GetCashProjectionSummaryResult
        End Function
        
        ''' <summary>
        ''' Begin with a prebuilt summary request, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummary(ByVal request As GetCashProjectionSummaryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISysaVelService.BeginGetCashProjectionSummary
            Return MyBase.Channel.BeginGetCashProjectionSummary(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin with loose arguments: it fills all four request fields before starting the call
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetCashProjectionSummaryRequest = New GetCashProjectionSummaryRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Return CType(Me,RS_CashService.ISysaVelService).BeginGetCashProjectionSummary(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract End implementation for the summary call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCashProjectionSummary(ByVal result As System.IAsyncResult) As GetCashProjectionSummaryResponse Implements ISysaVelService.EndGetCashProjectionSummary
            Return MyBase.Channel.EndGetCashProjectionSummary(result)
        End Function
        
        ''' <summary>
        ''' Returns the summary result table for an IAsyncResult obtained from
        ''' BeginGetCashProjectionSummary.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashProjectionSummary(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenCashProjectionSummaryDataTable
            Dim retVal As GetCashProjectionSummaryResponse = CType(Me,RS_CashService.ISysaVelService).EndGetCashProjectionSummary(result)
            Return retVal.GetCashProjectionSummaryResult
        End Function
        
        ''' <summary>
        ''' The unpacking order here differs from GetCashProjection: the fund code comes first, at
        ''' index 0, then start date, end date and the foreign flag at index 3, matching the array
        ''' built in GetCashProjectionSummaryAsync.
        ''' </summary>
        Private Function OnBeginGetCashProjectionSummary(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtStartDate As Date = CType(inValues(1),Date)
            Dim v_dtEndDate As Date = CType(inValues(2),Date)
            Dim v_iForeignFlag As Integer = CType(inValues(3),Integer)
            Return Me.BeginGetCashProjectionSummary(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the summary table for InvokeAsync's Results.
        ''' </summary>
        Private Function OnEndGetCashProjectionSummary(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenCashProjectionSummaryDataTable = Me.EndGetCashProjectionSummary(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns completion data into GetCashProjectionSummaryCompletedEventArgs and raises the
        ''' event only when handlers exist.
        ''' </summary>
        Private Sub OnGetCashProjectionSummaryCompleted(ByVal state As Object)
            If (Not (Me.GetCashProjectionSummaryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashProjectionSummaryCompleted(Me, New GetCashProjectionSummaryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state that forwards to the full overload.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummaryAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer)
            Me.GetCashProjectionSummaryAsync(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the summary adapters once per client instance and reuses them on later calls.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummaryAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer, ByVal userState As Object)
            If (Me.onBeginGetCashProjectionSummaryDelegate Is Nothing) Then
                Me.onBeginGetCashProjectionSummaryDelegate = AddressOf Me.OnBeginGetCashProjectionSummary
            End If
            If (Me.onEndGetCashProjectionSummaryDelegate Is Nothing) Then
                Me.onEndGetCashProjectionSummaryDelegate = AddressOf Me.OnEndGetCashProjectionSummary
            End If
            If (Me.onGetCashProjectionSummaryCompletedDelegate Is Nothing) Then
                Me.onGetCashProjectionSummaryCompletedDelegate = AddressOf Me.OnGetCashProjectionSummaryCompleted
            End If
            ' The array {fundCode, startDate, endDate, foreignFlag} is read back by index in
            ' OnBeginGetCashProjectionSummary; both must change together.
            MyBase.InvokeAsync(Me.onBeginGetCashProjectionSummaryDelegate, New Object() {v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag}, Me.onEndGetCashProjectionSummaryDelegate, Me.onGetCashProjectionSummaryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a prebuilt request for the summary variant that includes GL and bank balances.
        ''' Its parameters mirror the plain summary call, but it uses distinct message and result
        ''' types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetCashProjectionSummarywithGLBankBalance(ByVal request As GetCashProjectionSummarywithGLBankBalanceRequest) As GetCashProjectionSummarywithGLBankBalanceResponse Implements ISysaVelService.GetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.GetCashProjectionSummarywithGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Synchronous form with the same four inputs as GetCashProjectionSummary, returning the
        ''' GL/bank-balance summary table instead.
        ''' </summary>
        Public Overloads Function GetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Dim inValue As GetCashProjectionSummarywithGLBankBalanceRequest = New GetCashProjectionSummarywithGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As GetCashProjectionSummarywithGLBankBalanceResponse = CType(Me,RS_CashService.ISysaVelService).GetCashProjectionSummarywithGLBankBalance(inValue)
            Return retVal.GetCashProjectionSummarywithGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Begin with a prebuilt GL/bank-balance summary request, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummarywithGLBankBalance(ByVal request As GetCashProjectionSummarywithGLBankBalanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISysaVelService.BeginGetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.BeginGetCashProjectionSummarywithGLBankBalance(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the four-field request and starts it through the interface, passing callback and
        ''' state through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetCashProjectionSummarywithGLBankBalanceRequest = New GetCashProjectionSummarywithGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Return CType(Me,RS_CashService.ISysaVelService).BeginGetCashProjectionSummarywithGLBankBalance(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract End implementation returning the full GL/bank-balance response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCashProjectionSummarywithGLBankBalance(ByVal result As System.IAsyncResult) As GetCashProjectionSummarywithGLBankBalanceResponse Implements ISysaVelService.EndGetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.EndGetCashProjectionSummarywithGLBankBalance(result)
        End Function
        
        ''' <summary>
        ''' Returns just the result table for a call started by either Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashProjectionSummarywithGLBankBalance(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Dim retVal As GetCashProjectionSummarywithGLBankBalanceResponse = CType(Me,RS_CashService.ISysaVelService).EndGetCashProjectionSummarywithGLBankBalance(result)
            Return retVal.GetCashProjectionSummarywithGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Unpacks fund code, start date, end date and foreign flag from indexes 0 to 3, the same
        ''' layout as the plain summary adapter.
        ''' </summary>
        Private Function OnBeginGetCashProjectionSummarywithGLBankBalance(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtStartDate As Date = CType(inValues(1),Date)
            Dim v_dtEndDate As Date = CType(inValues(2),Date)
            Dim v_iForeignFlag As Integer = CType(inValues(3),Integer)
            Return Me.BeginGetCashProjectionSummarywithGLBankBalance(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the result table as the single element of the Results array.
        ''' </summary>
        Private Function OnEndGetCashProjectionSummarywithGLBankBalance(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable = Me.EndGetCashProjectionSummarywithGLBankBalance(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetCashProjectionSummarywithGLBankBalanceCompleted only when a handler is
        ''' attached; otherwise the outcome is discarded.
        ''' </summary>
        Private Sub OnGetCashProjectionSummarywithGLBankBalanceCompleted(ByVal state As Object)
            If (Not (Me.GetCashProjectionSummarywithGLBankBalanceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashProjectionSummarywithGLBankBalanceCompleted(Me, New GetCashProjectionSummarywithGLBankBalanceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state that forwards with Nothing.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummarywithGLBankBalanceAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer)
            Me.GetCashProjectionSummarywithGLBankBalanceAsync(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three adapters on first use and caches them in this operation's own delegate
        ''' fields.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummarywithGLBankBalanceAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer, ByVal userState As Object)
            If (Me.onBeginGetCashProjectionSummarywithGLBankBalanceDelegate Is Nothing) Then
                Me.onBeginGetCashProjectionSummarywithGLBankBalanceDelegate = AddressOf Me.OnBeginGetCashProjectionSummarywithGLBankBalance
            End If
            If (Me.onEndGetCashProjectionSummarywithGLBankBalanceDelegate Is Nothing) Then
                Me.onEndGetCashProjectionSummarywithGLBankBalanceDelegate = AddressOf Me.OnEndGetCashProjectionSummarywithGLBankBalance
            End If
            If (Me.onGetCashProjectionSummarywithGLBankBalanceCompletedDelegate Is Nothing) Then
                Me.onGetCashProjectionSummarywithGLBankBalanceCompletedDelegate = AddressOf Me.OnGetCashProjectionSummarywithGLBankBalanceCompleted
            End If
            ' The array order sent here is the one
            ' OnBeginGetCashProjectionSummarywithGLBankBalance relies on when it reads the values
            ' back.
            MyBase.InvokeAsync(Me.onBeginGetCashProjectionSummarywithGLBankBalanceDelegate, New Object() {v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag}, Me.onEndGetCashProjectionSummarywithGLBankBalanceDelegate, Me.onGetCashProjectionSummarywithGLBankBalanceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit forwarder for the settlement-flag summary query: it sends the prebuilt request
        ''' message to the channel and returns its response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As GetCashProjectionSummaryByTodaySettFlagRequest) As GetCashProjectionSummaryByTodaySettFlagResponse Implements ISysaVelService.GetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.GetCashProjectionSummaryByTodaySettFlag(request)
        End Function
        
    End Class
    
End Namespace
