' Wraps the remote cash service contract in three calling styles per operation: a blocking call, a
' Begin/End pair on IAsyncResult, and an event-based Async call that raises a Completed event. The
' caller-facing overloads copy loose arguments into a request message, call through the
' ICashService interface so its implementation forwards the message to the ClientBase channel, and
' unwrap the response's result field. The event-based path gives ClientBase.InvokeAsync three
' cached per-operation delegates that start the call, end it and raise the event. So the argument
' order packed by each Async method must match the order its OnBegin method unpacks.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Starts the reservation update without blocking by wrapping the data table in a request
        ''' message and sending it through the interface's Begin member. The returned IAsyncResult
        ''' must later go to EndUpdateCshReserveTrn on this same client, which is where a failed
        ''' call surfaces. The EditorBrowsable Advanced setting only hides the member from default
        ''' IntelliSense listings; callers can still use it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCshReserveTrn(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest = New PelnoVik.RS_CashService.UpdateCshReserveTrnRequest()
            inValue.v_DT = v_DT
            ' Calling through the interface reaches the member that takes the whole request
            ' message. The callback and asyncState pass through untouched, so the caller's
            ' callback finds asyncState in IAsyncResult.AsyncState.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginUpdateCshReserveTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface's End member under a prefixed name, which leaves the plain name
        ''' EndUpdateCshReserveTrn free for the caller-facing Sub that hides the response message.
        ''' It completes the channel call and returns the response, and any error raised by the
        ''' channel's End propagates from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndUpdateCshReserveTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateCshReserveTrnResponse Implements PelnoVik.RS_CashService.ICashService.EndUpdateCshReserveTrn
            Return MyBase.Channel.EndUpdateCshReserveTrn(result)
        End Function
        
        ''' <summary>
        ''' Completes the call begun by BeginUpdateCshReserveTrn and discards the response, since
        ''' this operation gives callers no value. Under the Begin/End convention it waits if the
        ''' call is still running and rethrows the error of a failed call, so it should be called
        ''' once for each Begin even when no result is wanted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateCshReserveTrn(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_CashService.ICashService).EndUpdateCshReserveTrn(result)
        End Sub
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. It unpacks the boxed argument array that
        ''' UpdateCshReserveTrnAsync built, takes the table from index 0, and starts the call
        ''' through the public Begin overload. The callback here is the one ClientBase supplies, not
        ''' one from the caller.
        ''' </summary>
        Private Function OnBeginUpdateCshReserveTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 always holds the table that UpdateCshReserveTrnAsync placed there, so this
            ' cast matches that array's single element.
            Dim v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable = CType(inValues(0),DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Return Me.BeginUpdateCshReserveTrn(v_DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. Finishing the call rethrows any service error, and
        ''' ClientBase captures that error into the completion arguments. Nothing is returned
        ''' because this operation has no result to place in e.Results.
        ''' </summary>
        Private Function OnEndUpdateCshReserveTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateCshReserveTrn(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion callback that ClientBase posts through the operation context captured when
        ''' UpdateCshReserveTrnAsync was called, so subscribers normally run on that context, such
        ''' as a UI thread. It turns the library's argument type into a plain
        ''' AsyncCompletedEventArgs that carries the error, the cancel flag and the user state. With
        ''' no subscribers, the outcome is dropped, including any error.
        ''' </summary>
        Private Sub OnUpdateCshReserveTrnCompleted(ByVal state As Object)
            ' UpdateCshReserveTrnCompletedEvent is the hidden field Visual Basic keeps for the
            ' UpdateCshReserveTrnCompleted event. It stays Nothing until a handler is added.
            If (Not (Me.UpdateCshReserveTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateCshReserveTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the update with no user state, so handlers see Nothing
        ''' in e.UserState.
        ''' </summary>
        Public Overloads Sub UpdateCshReserveTrnAsync(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Me.UpdateCshReserveTrnAsync(v_DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update through ClientBase.InvokeAsync and returns at once; the outcome
        ''' arrives only through the UpdateCshReserveTrnCompleted event. The three delegate fields
        ''' are created on first use and reused on every later call on this client. The table
        ''' travels boxed as the sole element of the argument array that OnBeginUpdateCshReserveTrn
        ''' reads.
        ''' </summary>
        Public Overloads Sub UpdateCshReserveTrnAsync(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable, ByVal userState As Object)
            ' The checks run before every call but assign each field only once per client, so one
            ' delegate instance per method is reused rather than a new one built per call.
            If (Me.onBeginUpdateCshReserveTrnDelegate Is Nothing) Then
                Me.onBeginUpdateCshReserveTrnDelegate = AddressOf Me.OnBeginUpdateCshReserveTrn
            End If
            If (Me.onEndUpdateCshReserveTrnDelegate Is Nothing) Then
                Me.onEndUpdateCshReserveTrnDelegate = AddressOf Me.OnEndUpdateCshReserveTrn
            End If
            If (Me.onUpdateCshReserveTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateCshReserveTrnCompletedDelegate = AddressOf Me.OnUpdateCshReserveTrnCompleted
            End If
            ' userState is handed to ClientBase, which carries it to e.UserState so a handler can
            ' tell concurrent calls apart.
            MyBase.InvokeAsync(Me.onBeginUpdateCshReserveTrnDelegate, New Object() {v_DT}, Me.onEndUpdateCshReserveTrnDelegate, Me.onUpdateCshReserveTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the ratio flag update. It forwards the prebuilt request to
        ''' the channel, returns the response unchanged, and blocks until the service replies.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.UpdateMasterRatioFlagForProposeDeal
            Return MyBase.Channel.UpdateMasterRatioFlagForProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' Caller-facing blocking form that packs the master ID and ratio into a request, calls
        ''' through the interface, and discards the response. A failed call surfaces as an
        ''' exception. For example, the arguments "M1" and 50 produce a request whose v_sMasterID is
        ''' "M1" and whose v_iRatio is 50.
        ''' </summary>
        Public Sub UpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
            Dim inValue As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest = New PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iRatio = v_iRatio
            ' The cast sends the call to the contract member that takes the request message, which
            ' here is the Function above with the same name.
            CType(Me,PelnoVik.RS_CashService.ICashService).UpdateMasterRatioFlagForProposeDeal(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface Begin member that hands the request straight to the channel. The IAsyncResult
        ''' it returns must be ended through the matching End member on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginUpdateMasterRatioFlagForProposeDeal
            Return MyBase.Channel.BeginUpdateMasterRatioFlagForProposeDeal(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Caller-facing Begin that packs the master ID and ratio the same way the blocking form
        ''' does, then starts the call through the interface Begin member above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest = New PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iRatio = v_iRatio
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginUpdateMasterRatioFlagForProposeDeal(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the End member under a prefixed name, so the plain
        ''' EndUpdateMasterRatioFlagForProposeDeal can be the Sub that hides the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndUpdateMasterRatioFlagForProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateMasterRatioFlagForProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.EndUpdateMasterRatioFlagForProposeDeal
            Return MyBase.Channel.EndUpdateMasterRatioFlagForProposeDeal(result)
        End Function
        
        ''' <summary>
        ''' Completes the ratio flag update and discards the response. The error of a failed call is
        ''' rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateMasterRatioFlagForProposeDeal(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_CashService.ICashService).EndUpdateMasterRatioFlagForProposeDeal(result)
        End Sub
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync with fixed positions: index 0 is the master ID and index
        ''' 1 is the boxed ratio, matching the array built in
        ''' UpdateMasterRatioFlagForProposeDealAsync.
        ''' </summary>
        Private Function OnBeginUpdateMasterRatioFlagForProposeDeal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sMasterID As String = CType(inValues(0),String)
            ' Slot 1 always holds an Integer boxed by UpdateMasterRatioFlagForProposeDealAsync, so
            ' this conversion is a straight unbox.
            Dim v_iRatio As Integer = CType(inValues(1),Integer)
            Return Me.BeginUpdateMasterRatioFlagForProposeDeal(v_sMasterID, v_iRatio, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because this operation carries no result. Errors still propagate out of
        ''' the End call to ClientBase.
        ''' </summary>
        Private Function OnEndUpdateMasterRatioFlagForProposeDeal(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateMasterRatioFlagForProposeDeal(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises UpdateMasterRatioFlagForProposeDealCompleted with plain AsyncCompletedEventArgs.
        ''' A failed call also ends here, so handlers must check e.Error before assuming the flag
        ''' was updated.
        ''' </summary>
        Private Sub OnUpdateMasterRatioFlagForProposeDealCompleted(ByVal state As Object)
            If (Not (Me.UpdateMasterRatioFlagForProposeDealCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateMasterRatioFlagForProposeDealCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the update with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub UpdateMasterRatioFlagForProposeDealAsync(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
            Me.UpdateMasterRatioFlagForProposeDealAsync(v_sMasterID, v_iRatio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form that caches the three delegates on first use and boxes the ID and ratio
        ''' into a two-element array, in the order OnBeginUpdateMasterRatioFlagForProposeDeal
        ''' expects. It returns before the service replies.
        ''' </summary>
        Public Overloads Sub UpdateMasterRatioFlagForProposeDealAsync(ByVal v_sMasterID As String, ByVal v_iRatio As Integer, ByVal userState As Object)
            If (Me.onBeginUpdateMasterRatioFlagForProposeDealDelegate Is Nothing) Then
                Me.onBeginUpdateMasterRatioFlagForProposeDealDelegate = AddressOf Me.OnBeginUpdateMasterRatioFlagForProposeDeal
            End If
            If (Me.onEndUpdateMasterRatioFlagForProposeDealDelegate Is Nothing) Then
                Me.onEndUpdateMasterRatioFlagForProposeDealDelegate = AddressOf Me.OnEndUpdateMasterRatioFlagForProposeDeal
            End If
            If (Me.onUpdateMasterRatioFlagForProposeDealCompletedDelegate Is Nothing) Then
                Me.onUpdateMasterRatioFlagForProposeDealCompletedDelegate = AddressOf Me.OnUpdateMasterRatioFlagForProposeDealCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUpdateMasterRatioFlagForProposeDealDelegate, New Object() {v_sMasterID, v_iRatio}, Me.onEndUpdateMasterRatioFlagForProposeDealDelegate, Me.onUpdateMasterRatioFlagForProposeDealCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the maturity download; it returns the whole response
        ''' message from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadMaturity(ByVal request As PelnoVik.RS_CashService.DownloadMaturityRequest) As PelnoVik.RS_CashService.DownloadMaturityResponse Implements PelnoVik.RS_CashService.ICashService.DownloadMaturity
            Return MyBase.Channel.DownloadMaturity(request)
        End Function
        
        ''' <summary>
        ''' Blocking download that copies all eight arguments into one request, calls through the
        ''' interface, and returns only the DownloadMaturityResult table from the response. If the
        ''' response's result field is Nothing, Nothing is passed on to the caller as is.
        ''' </summary>
        Public Function DownloadMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadMaturityDataTable
            Dim inValue As PelnoVik.RS_CashService.DownloadMaturityRequest = New PelnoVik.RS_CashService.DownloadMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_Trustee = v_Trustee
            inValue.v_sUser = v_sUser
            ' Calling through the interface rather than the channel keeps this overload and the
            ' request-taking one on the same path.
            Dim retVal As PelnoVik.RS_CashService.DownloadMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).DownloadMaturity(inValue)
            Return retVal.DownloadMaturityResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member; the request goes to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadMaturity(ByVal request As PelnoVik.RS_CashService.DownloadMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDownloadMaturity
            Return MyBase.Channel.BeginDownloadMaturity(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Caller-facing Begin that builds the same request as the blocking overload, field for
        ''' field, and starts it through the interface. Pair it with EndDownloadMaturity to get the
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DownloadMaturityRequest = New PelnoVik.RS_CashService.DownloadMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_Trustee = v_Trustee
            inValue.v_sUser = v_sUser
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDownloadMaturity(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed End implementation that returns the full response; the unprefixed
        ''' EndDownloadMaturity unwraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndDownloadMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadMaturityResponse Implements PelnoVik.RS_CashService.ICashService.EndDownloadMaturity
            Return MyBase.Channel.EndDownloadMaturity(result)
        End Function
        
        ''' <summary>
        ''' Ends the download and returns its table. A failed call throws here instead of returning
        ''' Nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDownloadMaturity(ByVal result As System.IAsyncResult) As DsProCshBo.pBoCshDownloadMaturityDataTable
            Dim retVal As PelnoVik.RS_CashService.DownloadMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndDownloadMaturity(result)
            Return retVal.DownloadMaturityResult
        End Function
        
        ''' <summary>
        ''' Unpacks the eight boxed arguments by position: 0 company ID, 1 maturity date, 2 business
        ''' date, 3 history date, 4 v_CPCode, 5 fund, 6 trustee, 7 user. Any reordering in
        ''' DownloadMaturityAsync must be mirrored here, or dates and strings would land in the
        ''' wrong request fields or fail to cast.
        ''' </summary>
        Private Function OnBeginDownloadMaturity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID As String = CType(inValues(0),String)
            Dim v_MaturityDate As Date = CType(inValues(1),Date)
            Dim v_dtBizDate As Date = CType(inValues(2),Date)
            Dim v_dtHistoryDate As Date = CType(inValues(3),Date)
            Dim v_CPCode As String = CType(inValues(4),String)
            Dim v_Fund As String = CType(inValues(5),String)
            Dim v_Trustee As String = CType(inValues(6),String)
            Dim v_sUser As String = CType(inValues(7),String)
            Return Me.BeginDownloadMaturity(v_CompanyID, v_MaturityDate, v_dtBizDate, v_dtHistoryDate, v_CPCode, v_Fund, v_Trustee, v_sUser, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as element 0 of the results array. ClientBase keeps this array and
        ''' OnDownloadMaturityCompleted passes it to DownloadMaturityCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDownloadMaturity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.pBoCshDownloadMaturityDataTable = Me.EndDownloadMaturity(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds DownloadMaturityCompletedEventArgs from the results array, the error, the cancel
        ''' flag and the user state. When the call failed, e.Error is set, because
        ''' OnEndDownloadMaturity threw before it could return a results array.
        ''' </summary>
        Private Sub OnDownloadMaturityCompleted(ByVal state As Object)
            If (Not (Me.DownloadMaturityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DownloadMaturityCompleted(Me, New PelnoVik.RS_CashService.DownloadMaturityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the download with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DownloadMaturityAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String)
            Me.DownloadMaturityAsync(v_CompanyID, v_MaturityDate, v_dtBizDate, v_dtHistoryDate, v_CPCode, v_Fund, v_Trustee, v_sUser, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based download: the first call creates the three delegates and later calls reuse
        ''' them. The eight arguments are boxed in the order OnBeginDownloadMaturity reads them,
        ''' with the Date values boxed as value types.
        ''' </summary>
        Public Overloads Sub DownloadMaturityAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String, ByVal userState As Object)
            If (Me.onBeginDownloadMaturityDelegate Is Nothing) Then
                Me.onBeginDownloadMaturityDelegate = AddressOf Me.OnBeginDownloadMaturity
            End If
            If (Me.onEndDownloadMaturityDelegate Is Nothing) Then
                Me.onEndDownloadMaturityDelegate = AddressOf Me.OnEndDownloadMaturity
            End If
            If (Me.onDownloadMaturityCompletedDelegate Is Nothing) Then
                Me.onDownloadMaturityCompletedDelegate = AddressOf Me.OnDownloadMaturityCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDownloadMaturityDelegate, New Object() {v_CompanyID, v_MaturityDate, v_dtBizDate, v_dtHistoryDate, v_CPCode, v_Fund, v_Trustee, v_sUser}, Me.onEndDownloadMaturityDelegate, Me.onDownloadMaturityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the propose-deal maturity download; it forwards the request
        ''' and returns the channel's response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest) As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.DownloadMaturityProposeDeal
            Return MyBase.Channel.DownloadMaturityProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' Blocking form that packs the company ID, maturity date and currency code into the
        ''' request. It returns the DownloadMaturityProposeDealResult table, whose type comes from
        ''' RS_JALVIVIK.DsProGenBo rather than from DsProCshBo.
        ''' </summary>
        Public Function DownloadMaturityProposeDeal(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Dim inValue As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest = New PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CurrencyCode = v_CurrencyCode
            Dim retVal As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ICashService).DownloadMaturityProposeDeal(inValue)
            Return retVal.DownloadMaturityProposeDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDownloadMaturityProposeDeal
            Return MyBase.Channel.BeginDownloadMaturityProposeDeal(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Caller-facing Begin with the same three request fields as the blocking form;
        ''' EndDownloadMaturityProposeDeal yields the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadMaturityProposeDeal(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest = New PelnoVik.RS_CashService.DownloadMaturityProposeDealRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CurrencyCode = v_CurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDownloadMaturityProposeDeal(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed End implementation that returns the full response for the unwrapping End below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndDownloadMaturityProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.EndDownloadMaturityProposeDeal
            Return MyBase.Channel.EndDownloadMaturityProposeDeal(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and unwraps the table. Any fault is rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDownloadMaturityProposeDeal(ByVal result As System.IAsyncResult) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Dim retVal As PelnoVik.RS_CashService.DownloadMaturityProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndDownloadMaturityProposeDeal(result)
            Return retVal.DownloadMaturityProposeDealResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the company ID, 1 the maturity date and 2 the currency code, the order built
        ''' in DownloadMaturityProposeDealAsync.
        ''' </summary>
        Private Function OnBeginDownloadMaturityProposeDeal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID As String = CType(inValues(0),String)
            Dim v_MaturityDate As Date = CType(inValues(1),Date)
            Dim v_CurrencyCode As String = CType(inValues(2),String)
            Return Me.BeginDownloadMaturityProposeDeal(v_CompanyID, v_MaturityDate, v_CurrencyCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the table at index 0 of the results array for
        ''' DownloadMaturityProposeDealCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDownloadMaturityProposeDeal(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable = Me.EndDownloadMaturityProposeDeal(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured when the call started, and raises nothing when no handler
        ''' is attached.
        ''' </summary>
        Private Sub OnDownloadMaturityProposeDealCompleted(ByVal state As Object)
            If (Not (Me.DownloadMaturityProposeDealCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DownloadMaturityProposeDealCompleted(Me, New PelnoVik.RS_CashService.DownloadMaturityProposeDealCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DownloadMaturityProposeDealAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String)
            Me.DownloadMaturityProposeDealAsync(v_CompanyID, v_MaturityDate, v_CurrencyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same delegate caching and argument packing as the other Async methods, here
        ''' with a three-element array.
        ''' </summary>
        Public Overloads Sub DownloadMaturityProposeDealAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String, ByVal userState As Object)
            If (Me.onBeginDownloadMaturityProposeDealDelegate Is Nothing) Then
                Me.onBeginDownloadMaturityProposeDealDelegate = AddressOf Me.OnBeginDownloadMaturityProposeDeal
            End If
            If (Me.onEndDownloadMaturityProposeDealDelegate Is Nothing) Then
                Me.onEndDownloadMaturityProposeDealDelegate = AddressOf Me.OnEndDownloadMaturityProposeDeal
            End If
            If (Me.onDownloadMaturityProposeDealCompletedDelegate Is Nothing) Then
                Me.onDownloadMaturityProposeDealCompletedDelegate = AddressOf Me.OnDownloadMaturityProposeDealCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDownloadMaturityProposeDealDelegate, New Object() {v_CompanyID, v_MaturityDate, v_CurrencyCode}, Me.onEndDownloadMaturityProposeDealDelegate, Me.onDownloadMaturityProposeDealCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the omnibus maturity download; it forwards the request to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest) As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse Implements PelnoVik.RS_CashService.ICashService.DownloadOmnibusMaturity
            Return MyBase.Channel.DownloadOmnibusMaturity(request)
        End Function
        
        ''' <summary>
        ''' Blocking omnibus download that copies four arguments into the request and returns the
        ''' DownloadOmnibusMaturityResult table. Unlike DownloadMaturity, it takes no business date,
        ''' history date, trustee or user arguments.
        ''' </summary>
        Public Function DownloadOmnibusMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String) As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
            Dim inValue As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest = New PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            Dim retVal As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).DownloadOmnibusMaturity(inValue)
            Return retVal.DownloadOmnibusMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadOmnibusMaturity(ByVal request As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDownloadOmnibusMaturity
            Return MyBase.Channel.BeginDownloadOmnibusMaturity(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form with the same four request fields; end it with EndDownloadOmnibusMaturity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadOmnibusMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest = New PelnoVik.RS_CashService.DownloadOmnibusMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDownloadOmnibusMaturity(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed End implementation that returns the raw response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndDownloadOmnibusMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse Implements PelnoVik.RS_CashService.ICashService.EndDownloadOmnibusMaturity
            Return MyBase.Channel.EndDownloadOmnibusMaturity(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the omnibus table from the response. Failures surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDownloadOmnibusMaturity(ByVal result As System.IAsyncResult) As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
            Dim retVal As PelnoVik.RS_CashService.DownloadOmnibusMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndDownloadOmnibusMaturity(result)
            Return retVal.DownloadOmnibusMaturityResult
        End Function
        
        ''' <summary>
        ''' Positions 0 to 3 are the company ID, maturity date, v_CPCode and fund, as packed by
        ''' DownloadOmnibusMaturityAsync.
        ''' </summary>
        Private Function OnBeginDownloadOmnibusMaturity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID As String = CType(inValues(0),String)
            Dim v_MaturityDate As Date = CType(inValues(1),Date)
            Dim v_CPCode As String = CType(inValues(2),String)
            Dim v_Fund As String = CType(inValues(3),String)
            Return Me.BeginDownloadOmnibusMaturity(v_CompanyID, v_MaturityDate, v_CPCode, v_Fund, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a single-element results array that carries the table.
        ''' </summary>
        Private Function OnEndDownloadOmnibusMaturity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable = Me.EndDownloadOmnibusMaturity(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' When a handler is attached, forwards the results array, error, cancel flag and user
        ''' state to DownloadOmnibusMaturityCompletedEventArgs.
        ''' </summary>
        Private Sub OnDownloadOmnibusMaturityCompleted(ByVal state As Object)
            If (Not (Me.DownloadOmnibusMaturityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DownloadOmnibusMaturityCompleted(Me, New PelnoVik.RS_CashService.DownloadOmnibusMaturityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DownloadOmnibusMaturityAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String)
            Me.DownloadOmnibusMaturityAsync(v_CompanyID, v_MaturityDate, v_CPCode, v_Fund, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three omnibus delegates on first use and starts the call with a four-element
        ''' argument array.
        ''' </summary>
        Public Overloads Sub DownloadOmnibusMaturityAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal userState As Object)
            If (Me.onBeginDownloadOmnibusMaturityDelegate Is Nothing) Then
                Me.onBeginDownloadOmnibusMaturityDelegate = AddressOf Me.OnBeginDownloadOmnibusMaturity
            End If
            If (Me.onEndDownloadOmnibusMaturityDelegate Is Nothing) Then
                Me.onEndDownloadOmnibusMaturityDelegate = AddressOf Me.OnEndDownloadOmnibusMaturity
            End If
            If (Me.onDownloadOmnibusMaturityCompletedDelegate Is Nothing) Then
                Me.onDownloadOmnibusMaturityCompletedDelegate = AddressOf Me.OnDownloadOmnibusMaturityCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDownloadOmnibusMaturityDelegate, New Object() {v_CompanyID, v_MaturityDate, v_CPCode, v_Fund}, Me.onEndDownloadOmnibusMaturityDelegate, Me.onDownloadOmnibusMaturityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for downloading all settled maturities; it forwards the request
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest) As PelnoVik.RS_CashService.DownloadAllSettledMaturityResponse Implements PelnoVik.RS_CashService.ICashService.DownloadAllSettledMaturity
            Return MyBase.Channel.DownloadAllSettledMaturity(request)
        End Function
        
        ''' <summary>
        ''' Blocking form whose parameter names match the request fields exactly, so v_sCompanyID,
        ''' v_dtMaturityDate, v_sFund and v_sUser are copied one to one. It returns
        ''' DownloadAllSettledMaturityResult from the response.
        ''' </summary>
        Public Function DownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
            Dim inValue As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest = New PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest()
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_CashService.DownloadAllSettledMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).DownloadAllSettledMaturity(inValue)
            Return retVal.DownloadAllSettledMaturityResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member that passes the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadAllSettledMaturity(ByVal request As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDownloadAllSettledMaturity
            Return MyBase.Channel.BeginDownloadAllSettledMaturity(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Caller-facing Begin that builds the same four-field request as the blocking form and
        ''' starts it through the interface Begin member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest = New PelnoVik.RS_CashService.DownloadAllSettledMaturityRequest()
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sUser = v_sUser
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDownloadAllSettledMaturity(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
