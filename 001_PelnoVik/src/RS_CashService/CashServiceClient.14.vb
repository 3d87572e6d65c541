' Client proxy for the cash service contract that turns loose parameters into request messages and
' unwraps response messages, offering each operation as a blocking call, a Begin/End pair, or an
' event-based Async call over one channel. Each explicit ICashService member only forwards a
' request message to MyBase.Channel. The public overloads build that message, call through
' CType(Me, ICashService) so the call reaches the interface member, and return the single result
' field. The Async methods hand ClientBase.InvokeAsync three cached delegates: OnBegin unpacks an
' Object array in the order the Async method packed it, OnEnd wraps the result back into an array,
' and OnCompleted raises the matching Completed event. Each Begin needs a matching End on the
' IAsyncResult it returned, because the response is only read there.
Option Strict Off
Option Explicit On

Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Interface implementation of the begin half. It passes the request message, the caller's
        ''' callback and the caller's state straight to the channel, which starts the send and
        ''' returns the IAsyncResult that EndGetUpliftmentListing needs later.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetUpliftmentListing(ByVal request As PelnoVik.RS_CashService.GetUpliftmentListingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetUpliftmentListing
            Return MyBase.Channel.BeginGetUpliftmentListing(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument overload of the begin call. It shares its name with the interface member
        ''' above, and the compiler picks between them by parameter list, so callers never build
        ''' GetUpliftmentListingRequest themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A new request object is built for each call, so two begins in flight do not share
            ' message state.
            Dim inValue As PelnoVik.RS_CashService.GetUpliftmentListingRequest = New PelnoVik.RS_CashService.GetUpliftmentListingRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_sPrematureDate = v_sPrematureDate
            inValue.v_sLastMaturityDate = v_sLastMaturityDate
            ' Casting Me to ICashService routes the call to the interface member, which forwards
            ' to the channel. The callback and asyncState pass through unchanged and come back
            ' inside the IAsyncResult.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetUpliftmentListing(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface end member. It has its own name because it differs from the public
        ''' EndGetUpliftmentListing only in return type. It returns the whole response message, and
        ''' a service fault surfaces as an exception from this channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetUpliftmentListing(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetUpliftmentListingResponse Implements PelnoVik.RS_CashService.ICashService.EndGetUpliftmentListing
            Return MyBase.Channel.EndGetUpliftmentListing(result)
        End Function
        
        ''' <summary>
        ''' Public end call that returns only the data table. Give it the IAsyncResult from
        ''' BeginGetUpliftmentListing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUpliftmentListing(ByVal result As System.IAsyncResult) As DsProCshBo.LorvoVexPositionMstHstDataTable
            ' The cast is required here. Calling EndGetUpliftmentListing by name would resolve to
            ' this same public function and recurse, so only the interface path reaches the
            ' channel.
            Dim retVal As PelnoVik.RS_CashService.GetUpliftmentListingResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetUpliftmentListing(result)
            ' Only the result field is taken from the response. If that field holds Nothing,
            ' Nothing is what the caller gets.
            Return retVal.GetUpliftmentListingResult
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls to start the exchange. It receives the Object array
        ''' packed by GetUpliftmentListingAsync and must read the same positions: 0 is the fund
        ''' code, 1 the premature date, 2 the last maturity date.
        ''' </summary>
        Private Function OnBeginGetUpliftmentListing(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_FundCode As String = CType(inValues(0),String)
            ' The Async overload boxed these values as Date, so this CType only unboxes them. A
            ' value of another type in this slot would be converted under Option Strict Off rules
            ' or throw.
            Dim v_sPrematureDate As Date = CType(inValues(1),Date)
            Dim v_sLastMaturityDate As Date = CType(inValues(2),Date)
            ' Delegates to the loose-argument begin overload, so the async path builds its request
            ' exactly as a direct begin call does.
            Return Me.BeginGetUpliftmentListing(v_FundCode, v_sPrematureDate, v_sLastMaturityDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapter for the end half. InvokeAsync expects results as an Object array, so the table
        ''' is wrapped as element 0, and that one-element array becomes e.Results in the completed
        ''' handler.
        ''' </summary>
        Private Function OnEndGetUpliftmentListing(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.LorvoVexPositionMstHstDataTable = Me.EndGetUpliftmentListing(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync runs once the exchange has finished or failed. Its
        ''' state argument is the InvokeAsyncCompletedEventArgs that ClientBase built.
        ''' </summary>
        Private Sub OnGetUpliftmentListingCompleted(ByVal state As Object)
            ' GetUpliftmentListingCompletedEvent is the event's backing field. The args are
            ' converted and the event raised only when at least one handler is attached.
            If (Not (Me.GetUpliftmentListingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across, so a handler can tell a fault
                ' from a result and gets back the userState passed to GetUpliftmentListingAsync.
                RaiseEvent GetUpliftmentListingCompleted(Me, New GetUpliftmentListingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing, so handlers cannot tell overlapping
        ''' calls apart by state.
        ''' </summary>
        Public Overloads Sub GetUpliftmentListingAsync(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date)
            Me.GetUpliftmentListingAsync(v_FundCode, v_sPrematureDate, v_sLastMaturityDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The outcome arrives only through
        ''' GetUpliftmentListingCompleted.
        ''' </summary>
        Public Overloads Sub GetUpliftmentListingAsync(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date, ByVal userState As Object)
            ' The three delegates are created on first use and kept in fields, so later calls
            ' reuse the same delegate instances.
            If (Me.onBeginGetUpliftmentListingDelegate Is Nothing) Then
                Me.onBeginGetUpliftmentListingDelegate = AddressOf Me.OnBeginGetUpliftmentListing
            End If
            If (Me.onEndGetUpliftmentListingDelegate Is Nothing) Then
                Me.onEndGetUpliftmentListingDelegate = AddressOf Me.OnEndGetUpliftmentListing
            End If
            If (Me.onGetUpliftmentListingCompletedDelegate Is Nothing) Then
                Me.onGetUpliftmentListingCompletedDelegate = AddressOf Me.OnGetUpliftmentListingCompleted
            End If
            ' Example: GetUpliftmentListingAsync("F1", d1, d2, s) packs {"F1", d1, d2}, OnBegin
            ' reads those three back by index, OnEnd returns {table}, and the handler sees
            ' UserState s. Reordering this array without changing OnBegin would put codes and
            ' dates in the wrong slots.
            MyBase.InvokeAsync(Me.onBeginGetUpliftmentListingDelegate, New Object() {v_FundCode, v_sPrematureDate, v_sLastMaturityDate}, Me.onEndGetUpliftmentListingDelegate, Me.onGetUpliftmentListingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the blocking call. It forwards the request message to the channel
        ''' and waits until the response or a fault comes back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse Implements PelnoVik.RS_CashService.ICashService.GetTransactionbyqEventTrxID
            Return MyBase.Channel.GetTransactionbyqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that wraps the id in a request message and returns only the result table.
        ''' </summary>
        Public Function GetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest = New PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            ' Routed through the interface because the name GetTransactionbyqEventTrxID with a
            ' String argument is this function itself. Calling it directly would recurse.
            Dim retVal As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetTransactionbyqEventTrxID(inValue)
            Return retVal.GetTransactionbyqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' Interface begin member. It forwards the message, callback and state to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginGetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetTransactionbyqEventTrxID
            Return MyBase.Channel.BeginGetTransactionbyqEventTrxID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument begin overload. The IAsyncResult it returns must go to
        ''' EndGetTransactionbyqEventTrxID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest = New PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetTransactionbyqEventTrxID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetTransactionbyqEventTrxID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetTransactionbyqEventTrxID
            ' Finishes the channel exchange for this IAsyncResult and returns the response message
            ' as received.
            Return MyBase.Channel.EndGetTransactionbyqEventTrxID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTransactionbyqEventTrxID(ByVal result As System.IAsyncResult) As DsProCshBo.LorvoVexPositionTrnDataTable
            ' The cast picks the interface end member, which returns the response message. Only
            ' its result table is handed back.
            Dim retVal As PelnoVik.RS_CashService.GetTransactionbyqEventTrxIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetTransactionbyqEventTrxID(result)
            Return retVal.GetTransactionbyqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' Reads the id from slot 0, the only element that GetTransactionbyqEventTrxIDAsync packs.
        ''' </summary>
        Private Function OnBeginGetTransactionbyqEventTrxID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sqEventTrxID As String = CType(inValues(0),String)
            Return Me.BeginGetTransactionbyqEventTrxID(v_sqEventTrxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as the single element that the completed handler receives in e.Results.
        ''' </summary>
        Private Function OnEndGetTransactionbyqEventTrxID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.LorvoVexPositionTrnDataTable = Me.EndGetTransactionbyqEventTrxID(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetTransactionbyqEventTrxIDCompleted(ByVal state As Object)
            ' Event args are built only when GetTransactionbyqEventTrxIDCompleted has a handler
            ' attached.
            If (Not (Me.GetTransactionbyqEventTrxIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTransactionbyqEventTrxIDCompleted(Me, New GetTransactionbyqEventTrxIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state to the full overload.
        ''' </summary>
        Public Overloads Sub GetTransactionbyqEventTrxIDAsync(ByVal v_sqEventTrxID As String)
            Me.GetTransactionbyqEventTrxIDAsync(v_sqEventTrxID, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionbyqEventTrxIDAsync(ByVal v_sqEventTrxID As String, ByVal userState As Object)
            ' Creates the begin, end and completion delegates on the first call only and caches
            ' them in fields.
            If (Me.onBeginGetTransactionbyqEventTrxIDDelegate Is Nothing) Then
                Me.onBeginGetTransactionbyqEventTrxIDDelegate = AddressOf Me.OnBeginGetTransactionbyqEventTrxID
            End If
            If (Me.onEndGetTransactionbyqEventTrxIDDelegate Is Nothing) Then
                Me.onEndGetTransactionbyqEventTrxIDDelegate = AddressOf Me.OnEndGetTransactionbyqEventTrxID
            End If
            If (Me.onGetTransactionbyqEventTrxIDCompletedDelegate Is Nothing) Then
                Me.onGetTransactionbyqEventTrxIDCompletedDelegate = AddressOf Me.OnGetTransactionbyqEventTrxIDCompleted
            End If
            ' InvokeAsync starts the call through OnBegin, finishes it through OnEnd, then raises
            ' the event through OnGetTransactionbyqEventTrxIDCompleted, carrying userState into
            ' the event args.
            MyBase.InvokeAsync(Me.onBeginGetTransactionbyqEventTrxIDDelegate, New Object() {v_sqEventTrxID}, Me.onEndGetTransactionbyqEventTrxIDDelegate, Me.onGetTransactionbyqEventTrxIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the group lookup. It forwards the request message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_GetTransactionbyGroupID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest) As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse Implements PelnoVik.RS_CashService.ICashService.GetTransactionbyGroupID
            Return MyBase.Channel.GetTransactionbyGroupID(request)
        End Function
        
        ''' <summary>
        ''' The argument is named v_sqEventTrxID and goes into the request field of the same name,
        ''' just as in GetTransactionbyqEventTrxID. The two calls differ only in the operation
        ''' invoked, and both return LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Function GetTransactionbyGroupID(ByVal v_sqEventTrxID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest = New PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            ' The cast is needed so this reaches the interface member instead of recursing into
            ' this same overload.
            Dim retVal As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetTransactionbyGroupID(inValue)
            Return retVal.GetTransactionbyGroupIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginGetTransactionbyGroupID(ByVal request As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetTransactionbyGroupID
            ' Channel begin for the group lookup. Pair it with EndGetTransactionbyGroupID.
            Return MyBase.Channel.BeginGetTransactionbyGroupID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload that builds the request from the single id argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetTransactionbyGroupID(ByVal v_sqEventTrxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest = New PelnoVik.RS_CashService.GetTransactionbyGroupIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetTransactionbyGroupID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetTransactionbyGroupID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetTransactionbyGroupID
            ' Completes the group lookup exchange and returns the raw response message.
            Return MyBase.Channel.EndGetTransactionbyGroupID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTransactionbyGroupID(ByVal result As System.IAsyncResult) As DsProCshBo.LorvoVexPositionTrnDataTable
            ' Goes through the interface end member, then unwraps the result table.
            Dim retVal As PelnoVik.RS_CashService.GetTransactionbyGroupIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetTransactionbyGroupID(result)
            Return retVal.GetTransactionbyGroupIDResult
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the id packed by GetTransactionbyGroupIDAsync.
        ''' </summary>
        Private Function OnBeginGetTransactionbyGroupID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sqEventTrxID As String = CType(inValues(0),String)
            Return Me.BeginGetTransactionbyGroupID(v_sqEventTrxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table as a one-element array for e.Results.
        ''' </summary>
        Private Function OnEndGetTransactionbyGroupID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.LorvoVexPositionTrnDataTable = Me.EndGetTransactionbyGroupID(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetTransactionbyGroupIDCompleted(ByVal state As Object)
            ' Without a handler attached, completion is dropped here and no args object is built.
            If (Not (Me.GetTransactionbyGroupIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTransactionbyGroupIDCompleted(Me, New GetTransactionbyGroupIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetTransactionbyGroupIDAsync(ByVal v_sqEventTrxID As String)
            ' Overload that supplies Nothing as user state.
            Me.GetTransactionbyGroupIDAsync(v_sqEventTrxID, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionbyGroupIDAsync(ByVal v_sqEventTrxID As String, ByVal userState As Object)
            ' Delegates are cached on first use, as in the other Async methods.
            If (Me.onBeginGetTransactionbyGroupIDDelegate Is Nothing) Then
                Me.onBeginGetTransactionbyGroupIDDelegate = AddressOf Me.OnBeginGetTransactionbyGroupID
            End If
            If (Me.onEndGetTransactionbyGroupIDDelegate Is Nothing) Then
                Me.onEndGetTransactionbyGroupIDDelegate = AddressOf Me.OnEndGetTransactionbyGroupID
            End If
            If (Me.onGetTransactionbyGroupIDCompletedDelegate Is Nothing) Then
                Me.onGetTransactionbyGroupIDCompletedDelegate = AddressOf Me.OnGetTransactionbyGroupIDCompleted
            End If
            ' Example: GetTransactionbyGroupIDAsync("G1") packs {"G1"} with userState Nothing.
            ' OnBegin reads "G1" from slot 0, and the handler later gets the table in e.Results.
            MyBase.InvokeAsync(Me.onBeginGetTransactionbyGroupIDDelegate, New Object() {v_sqEventTrxID}, Me.onEndGetTransactionbyGroupIDDelegate, Me.onGetTransactionbyGroupIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the update. Its response message carries nothing that the wrappers
        ''' below read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_UpdateFacilityTrn(ByVal request As PelnoVik.RS_CashService.UpdateFacilityTrnRequest) As PelnoVik.RS_CashService.UpdateFacilityTrnResponse Implements PelnoVik.RS_CashService.ICashService.UpdateFacilityTrn
            Return MyBase.Channel.UpdateFacilityTrn(request)
        End Function
        
        ''' <summary>
        ''' Blocking update that sends the table in a request and returns once the service answers.
        ''' The response is discarded, so success is shown only by the absence of an exception.
        ''' </summary>
        Public Sub UpdateFacilityTrn(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)
            Dim inValue As PelnoVik.RS_CashService.UpdateFacilityTrnRequest = New PelnoVik.RS_CashService.UpdateFacilityTrnRequest()
            ' The caller's table is assigned to the request as given. No rows are selected or
            ' filtered here.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CashService.ICashService).UpdateFacilityTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginUpdateFacilityTrn(ByVal request As PelnoVik.RS_CashService.UpdateFacilityTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginUpdateFacilityTrn
            ' Channel begin for the update. The returned IAsyncResult must reach
            ' EndUpdateFacilityTrn.
            Return MyBase.Channel.BeginUpdateFacilityTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload that wraps the table in an UpdateFacilityTrnRequest before starting the
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateFacilityTrn(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdateFacilityTrnRequest = New PelnoVik.RS_CashService.UpdateFacilityTrnRequest()
            inValue.v_DT = v_DT
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginUpdateFacilityTrn(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndUpdateFacilityTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFacilityTrnResponse Implements PelnoVik.RS_CashService.ICashService.EndUpdateFacilityTrn
            ' Completes the update exchange and returns the response message.
            Return MyBase.Channel.EndUpdateFacilityTrn(result)
        End Function
        
        ''' <summary>
        ''' The end call for the update returns nothing. It must still be called, because that is
        ''' where the exchange completes and any fault is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateFacilityTrn(ByVal result As System.IAsyncResult)
            ' Goes through the interface end member and drops its response.
            CType(Me,PelnoVik.RS_CashService.ICashService).EndUpdateFacilityTrn(result)
        End Sub
        
        ''' <summary>
        ''' Slot 0 holds the table packed by UpdateFacilityTrnAsync. CType only changes the static
        ''' type, so a different object in that slot would throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginUpdateFacilityTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As DsProCshBo.BoCshFacilityTrnDataTable = CType(inValues(0),DsProCshBo.BoCshFacilityTrnDataTable)
            Return Me.BeginUpdateFacilityTrn(v_DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the update has no result, and the completed handler below never
        ''' reads Results.
        ''' </summary>
        Private Function OnEndUpdateFacilityTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateFacilityTrn(result)
            Return Nothing
        End Function
        
        Private Sub OnUpdateFacilityTrnCompleted(ByVal state As Object)
            If (Not (Me.UpdateFacilityTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs, which carries only error, cancellation and
                ' user state, because there is no result to deliver.
                RaiseEvent UpdateFacilityTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub UpdateFacilityTrnAsync(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)
            ' Overload that passes Nothing as user state.
            Me.UpdateFacilityTrnAsync(v_DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update without blocking. Success or failure is reported only through
        ''' UpdateFacilityTrnCompleted and its Error property.
        ''' </summary>
        Public Overloads Sub UpdateFacilityTrnAsync(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateFacilityTrnDelegate Is Nothing) Then
                Me.onBeginUpdateFacilityTrnDelegate = AddressOf Me.OnBeginUpdateFacilityTrn
            End If
            If (Me.onEndUpdateFacilityTrnDelegate Is Nothing) Then
                Me.onEndUpdateFacilityTrnDelegate = AddressOf Me.OnEndUpdateFacilityTrn
            End If
            If (Me.onUpdateFacilityTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateFacilityTrnCompletedDelegate = AddressOf Me.OnUpdateFacilityTrnCompleted
            End If
            ' The table is packed as the sole element of the Object array, matching what
            ' OnBeginUpdateFacilityTrn reads from slot 0.
            MyBase.InvokeAsync(Me.onBeginUpdateFacilityTrnDelegate, New Object() {v_DT}, Me.onEndUpdateFacilityTrnDelegate, Me.onUpdateFacilityTrnCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.GetFacilitybyFacilityID
            ' Forwards the facility lookup message to the channel and blocks for the reply.
            Return MyBase.Channel.GetFacilitybyFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Blocking lookup by facility id. It returns BoCshFacilityTrnDataTable, the same table
        ''' type that UpdateFacilityTrn accepts.
        ''' </summary>
        Public Function GetFacilitybyFacilityID(ByVal v_sqFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest = New PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest()
            inValue.v_sqFacilityID = v_sqFacilityID
            ' The interface cast reaches the message-form member, and the table is then read from
            ' the response.
            Dim retVal As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetFacilitybyFacilityID(inValue)
            Return retVal.GetFacilitybyFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Interface begin member for the facility lookup. It forwards the message, callback and
        ''' state unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginGetFacilitybyFacilityID(ByVal request As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetFacilitybyFacilityID
            Return MyBase.Channel.BeginGetFacilitybyFacilityID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload that wraps the facility id in a request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetFacilitybyFacilityID(ByVal v_sqFacilityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest = New PelnoVik.RS_CashService.GetFacilitybyFacilityIDRequest()
            inValue.v_sqFacilityID = v_sqFacilityID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetFacilitybyFacilityID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetFacilitybyFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetFacilitybyFacilityID
            ' Completes the facility lookup exchange and returns the response message.
            Return MyBase.Channel.EndGetFacilitybyFacilityID(result)
        End Function
        
        ''' <summary>
        ''' Public end call that returns only the facility table. Give it the IAsyncResult from
        ''' BeginGetFacilitybyFacilityID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFacilitybyFacilityID(ByVal result As System.IAsyncResult) As DsProCshBo.BoCshFacilityTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFacilitybyFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetFacilitybyFacilityID(result)
            Return retVal.GetFacilitybyFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Reads the facility id from slot 0, as packed by GetFacilitybyFacilityIDAsync.
        ''' </summary>
        Private Function OnBeginGetFacilitybyFacilityID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sqFacilityID As String = CType(inValues(0),String)
            Return Me.BeginGetFacilitybyFacilityID(v_sqFacilityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as element 0 of the results array.
        ''' </summary>
        Private Function OnEndGetFacilitybyFacilityID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.BoCshFacilityTrnDataTable = Me.EndGetFacilitybyFacilityID(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetFacilitybyFacilityIDCompleted(ByVal state As Object)
            ' Converts the state and raises GetFacilitybyFacilityIDCompleted only when a handler
            ' is attached.
            If (Not (Me.GetFacilitybyFacilityIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFacilitybyFacilityIDCompleted(Me, New GetFacilitybyFacilityIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetFacilitybyFacilityIDAsync(ByVal v_sqFacilityID As String)
            ' Overload that passes Nothing as user state.
            Me.GetFacilitybyFacilityIDAsync(v_sqFacilityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based lookup. The delegates are cached on the first call, and the table arrives in
        ''' the completed event's results.
        ''' </summary>
        Public Overloads Sub GetFacilitybyFacilityIDAsync(ByVal v_sqFacilityID As String, ByVal userState As Object)
            If (Me.onBeginGetFacilitybyFacilityIDDelegate Is Nothing) Then
                Me.onBeginGetFacilitybyFacilityIDDelegate = AddressOf Me.OnBeginGetFacilitybyFacilityID
            End If
            If (Me.onEndGetFacilitybyFacilityIDDelegate Is Nothing) Then
                Me.onEndGetFacilitybyFacilityIDDelegate = AddressOf Me.OnEndGetFacilitybyFacilityID
            End If
            If (Me.onGetFacilitybyFacilityIDCompletedDelegate Is Nothing) Then
                Me.onGetFacilitybyFacilityIDCompletedDelegate = AddressOf Me.OnGetFacilitybyFacilityIDCompleted
            End If
            ' Packs the id as a one-element array. OnBegin, OnEnd and
            ' OnGetFacilitybyFacilityIDCompleted then run in that order under InvokeAsync.
            MyBase.InvokeAsync(Me.onBeginGetFacilitybyFacilityIDDelegate, New Object() {v_sqFacilityID}, Me.onEndGetFacilitybyFacilityIDDelegate, Me.onGetFacilitybyFacilityIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the message form. It shares its name with the overload below and is
        ''' chosen only when a GetCshMaturityForNorrotorRequest is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_CashService.GetCshMaturityForNorrotorResponse Implements PelnoVik.RS_CashService.ICashService.GetCshMaturityForNorrotor
            ' Hands the message straight to the channel. No request field is checked or defaulted
            ' here.
            Return MyBase.Channel.GetCshMaturityForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' Blocking overload taking seven loose arguments. Unlike the other lookups, it returns a
        ''' table type from RS_JALVIVIK.DsProGenBo rather than DsProCshBo, so callers must declare
        ''' that type.
        ''' </summary>
        Public Function GetCshMaturityForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            ' Each argument is copied into the request field of the same name. The Double values
            ' are sent as given, with no rounding or range check.
            Dim inValue As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest = New PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTradeDate = v_sTradeDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sInterestRate = v_sInterestRate
            inValue.v_sCurrency = v_sCurrency
            ' Calling through the interface with the request object reaches the message-form
            ' member, and the table is then read from the response.
            Dim retVal As PelnoVik.RS_CashService.GetCshMaturityForNorrotorResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetCshMaturityForNorrotor(inValue)
            Return retVal.GetCshMaturityForNorrotorResult
        End Function
        
        ''' <summary>
        ''' Interface begin member. It forwards the message, callback and state to the channel and
        ''' returns the IAsyncResult used by the end member below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCshMaturityForNorrotor
            Return MyBase.Channel.BeginGetCshMaturityForNorrotor(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload taking the seven loose arguments followed by the callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetCshMaturityForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Fields are filled in the same order and from the same arguments as the blocking
            ' overload, so both paths send the same message for the same inputs.
            Dim inValue As PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest = New PelnoVik.RS_CashService.GetCshMaturityForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTradeDate = v_sTradeDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sInterestRate = v_sInterestRate
            inValue.v_sCurrency = v_sCurrency
            ' The interface cast selects the message-form begin member rather than this
            ' nine-argument overload.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCshMaturityForNorrotor(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response message, so the table has to be read from
        ''' GetCshMaturityForNorrotorResult. Call this once with the IAsyncResult from the matching
        ''' BeginGetCshMaturityForNorrotor; a server fault is rethrown here, not at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetCshMaturityForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshMaturityForNorrotorResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCshMaturityForNorrotor
            ' MyBase.Channel is the ClientBase channel proxy, so this call finishes the exchange
            ' that BeginGetCshMaturityForNorrotor started on the same client.
            Return MyBase.Channel.EndGetCshMaturityForNorrotor(result)
        End Function
        
    End Class
    
End Namespace
