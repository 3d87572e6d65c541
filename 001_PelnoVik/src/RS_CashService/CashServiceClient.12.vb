' Client proxy for the cash service contract. Each operation can be called in three ways: a
' blocking call, a Begin/End pair, or an event-based Async call, and all three end up on
' MyBase.Channel. The convenience overloads put loose arguments into a request message and call
' back through a cast to ICashService. The contract implementations behind that cast forward the
' request to the channel and return the whole response, and the convenience method then returns
' only the result field it needs. The Async path sends its arguments as an Object array through
' ClientBase.InvokeAsync, which calls the cached OnBegin, OnEnd and OnCompleted delegates in that
' order, so the array positions written and read must agree.
Option Strict On
Option Explicit On

Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Contract-side End for GetFRXTrnListing. It carries its own name because the public
        ''' EndGetFRXTrnListing below also takes only an IAsyncResult and differs just in return
        ''' type, which Visual Basic cannot overload. The EditorBrowsable Advanced attribute here
        ''' and on the other Begin/End members keeps them out of the default IntelliSense list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetFRXTrnListing(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFRXTrnListingResponse Implements PelnoVik.RS_CashService.ICashService.EndGetFRXTrnListing
            ' The result passed in must be the IAsyncResult returned by the matching Begin call on
            ' this same client's channel; the channel returns the full response message.
            Return MyBase.Channel.EndGetFRXTrnListing(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response to its data table. Casting Me to ICashService reaches the contract
        ''' method above, so the reply still comes from the channel, and any fault from the call is
        ''' thrown here rather than at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFRXTrnListing(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndGetFRXTrnListing(result).GetFRXTrnListingResult
        End Function
        
        ''' <summary>
        ''' Begin delegate that InvokeAsync calls with the array built in GetFRXTrnListingAsync.
        ''' callback and asyncState belong to ClientBase and must be passed on unchanged, or the
        ''' OnEnd and OnCompleted steps never run.
        ''' </summary>
        Private Function OnBeginGetFRXTrnListing(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forbids implicit narrowing from Object, so each element is
            ' converted with an explicit CType. Index 0 is the fund code and index 1 the trade
            ' date, in the order the Async method stored them.
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtTradeDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetFRXTrnListing(v_sFundCode, v_dtTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It finishes the call and wraps the table in a one-element array, which
        ''' InvokeAsync hands to the completion step as the results, so index 0 is the table. An
        ''' exception thrown here is reported through the completion's error rather than to the
        ''' original caller.
        ''' </summary>
        Private Function OnEndGetFRXTrnListing(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetFRXTrnListing(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate that ClientBase runs after the End delegate. state is the
        ''' InvokeAsyncCompletedEventArgs that ClientBase built; its results, error, cancelled flag
        ''' and userState are copied into the operation-specific event args.
        ''' </summary>
        Private Sub OnGetFRXTrnListingCompleted(ByVal state As Object)
            ' GetFRXTrnListingCompletedEvent is the backing field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and then the cast and the new
            ' args object are skipped.
            If (Not (Me.GetFRXTrnListingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFRXTrnListingCompleted(Me, New GetFRXTrnListingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers receive Nothing in UserState and cannot use it
        ''' to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub GetFRXTrnListingAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            Me.GetFRXTrnListingAsync(v_sFundCode, v_dtTradeDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once and reports through
        ''' GetFRXTrnListingCompleted. Each of the three delegates is created on the first call and
        ''' stored in a field, so later calls on this client reuse the same instances.
        ''' </summary>
        Public Overloads Sub GetFRXTrnListingAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginGetFRXTrnListingDelegate Is Nothing) Then
                Me.onBeginGetFRXTrnListingDelegate = AddressOf Me.OnBeginGetFRXTrnListing
            End If
            If (Me.onEndGetFRXTrnListingDelegate Is Nothing) Then
                Me.onEndGetFRXTrnListingDelegate = AddressOf Me.OnEndGetFRXTrnListing
            End If
            If (Me.onGetFRXTrnListingCompletedDelegate Is Nothing) Then
                Me.onGetFRXTrnListingCompletedDelegate = AddressOf Me.OnGetFRXTrnListingCompleted
            End If
            ' This array layout is the contract with OnBeginGetFRXTrnListing: index 0 is the fund
            ' code and index 1 the trade date. Adding or reordering a parameter means changing
            ' both places.
            MyBase.InvokeAsync(Me.onBeginGetFRXTrnListingDelegate, New Object() {v_sFundCode, v_dtTradeDate}, Me.onEndGetFRXTrnListingDelegate, Me.onGetFRXTrnListingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-side blocking call. It sends the request over the channel and returns the full
        ''' response. It keeps the name ReverseFRXEvent because the convenience overload below takes
        ''' different parameters, so the two overload cleanly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_CashService.ReverseFRXEventRequest) As PelnoVik.RS_CashService.ReverseFRXEventResponse Implements PelnoVik.RS_CashService.ICashService.ReverseFRXEvent
            Return MyBase.Channel.ReverseFRXEvent(request)
        End Function
        
        ''' <summary>
        ''' Copies the table and both dates into a request, sends it, and returns only
        ''' ReverseFRXEventResult. No other value is read back from the response.
        ''' </summary>
        Public Function ReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseFRXEventRequest = New PelnoVik.RS_CashService.ReverseFRXEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            ' The cast routes the call to the contract member, which forwards it to the channel.
            ' The call blocks until a reply or a fault arrives.
            Dim retVal As PelnoVik.RS_CashService.ReverseFRXEventResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseFRXEvent(inValue)
            Return retVal.ReverseFRXEventResult
        End Function
        
        ''' <summary>
        ''' Request-object Begin that implements the contract directly. The loose-argument overload
        ''' below builds the request and calls into it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseFRXEvent(ByVal request As PelnoVik.RS_CashService.ReverseFRXEventRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseFRXEvent
            Return MyBase.Channel.BeginReverseFRXEvent(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts ReverseFRXEvent without blocking. The returned IAsyncResult must later go to
        ''' EndReverseFRXEvent on this client to get the Boolean and to surface any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseFRXEventRequest = New PelnoVik.RS_CashService.ReverseFRXEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseFRXEvent(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason as the GetFRXTrnListing End: the public Boolean-returning
        ''' EndReverseFRXEvent has the same single IAsyncResult parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndReverseFRXEvent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseFRXEventResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseFRXEvent
            Return MyBase.Channel.EndReverseFRXEvent(result)
        End Function
        
        ''' <summary>
        ''' Reads only ReverseFRXEventResult from the response. A fault from the service is thrown
        ''' here, not when Begin was called.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseFRXEvent(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseFRXEventResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseFRXEvent(result)
            Return retVal.ReverseFRXEventResult
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as v_DT, index 1 as v_dtRevAccDate and index 2 as v_dtRevDate, matching
        ''' the array built in ReverseFRXEventAsync. Both dates have the same type, so swapping them
        ''' in either place would go unnoticed by the casts.
        ''' </summary>
        Private Function OnBeginReverseFRXEvent(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_dtRevAccDate As Date = CType(inValues(1),Date)
            Dim v_dtRevDate As Date = CType(inValues(2),Date)
            Return Me.BeginReverseFRXEvent(v_DT, v_dtRevAccDate, v_dtRevDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean into a one-element array, so the completion's results hold it at index
        ''' 0.
        ''' </summary>
        Private Function OnEndReverseFRXEvent(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseFRXEvent(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Follows the same completion pattern as GetFRXTrnListing and raises
        ''' ReverseFRXEventCompleted only while a handler is attached.
        ''' </summary>
        Private Sub OnReverseFRXEventCompleted(ByVal state As Object)
            If (Not (Me.ReverseFRXEventCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseFRXEventCompleted(Me, New ReverseFRXEventCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ReverseFRXEventAsync(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date)
            Me.ReverseFRXEventAsync(v_DT, v_dtRevAccDate, v_dtRevDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are cached in fields that belong to this operation only, so a completed
        ''' ReverseFRXEvent call raises only ReverseFRXEventCompleted, even when other operations
        ''' are running on the same client.
        ''' </summary>
        Public Overloads Sub ReverseFRXEventAsync(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal userState As Object)
            If (Me.onBeginReverseFRXEventDelegate Is Nothing) Then
                Me.onBeginReverseFRXEventDelegate = AddressOf Me.OnBeginReverseFRXEvent
            End If
            If (Me.onEndReverseFRXEventDelegate Is Nothing) Then
                Me.onEndReverseFRXEventDelegate = AddressOf Me.OnEndReverseFRXEvent
            End If
            If (Me.onReverseFRXEventCompletedDelegate Is Nothing) Then
                Me.onReverseFRXEventCompletedDelegate = AddressOf Me.OnReverseFRXEventCompleted
            End If
            ' Both dates are boxed into the Object array, and OnBeginReverseFRXEvent unboxes them
            ' by position.
            MyBase.InvokeAsync(Me.onBeginReverseFRXEventDelegate, New Object() {v_DT, v_dtRevAccDate, v_dtRevDate}, Me.onEndReverseFRXEventDelegate, Me.onReverseFRXEventCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method for ReverseReverseRepoRecord. It overloads by parameter list with the
        ''' four-argument convenience method below and simply forwards the request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest) As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse Implements PelnoVik.RS_CashService.ICashService.ReverseReverseRepoRecord
            Return MyBase.Channel.ReverseReverseRepoRecord(request)
        End Function
        
        ''' <summary>
        ''' Puts the two ids and the two Boolean flags into one request exactly as given, with no
        ''' local checks, and returns the service's Boolean result.
        ''' </summary>
        Public Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest = New PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sFacilityID = v_sFacilityID
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Dim retVal As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseReverseRepoRecord(inValue)
            Return retVal.ReverseReverseRepoRecordResult
        End Function
        
        ''' <summary>
        ''' Contract Begin that forwards the request message and the ClientBase callback and state
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseReverseRepoRecord(ByVal request As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseReverseRepoRecord
            Return MyBase.Channel.BeginReverseReverseRepoRecord(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload and starts it without waiting. The
        ''' matching EndReverseReverseRepoRecord gives back the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest = New PelnoVik.RS_CashService.ReverseReverseRepoRecordRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sFacilityID = v_sFacilityID
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseReverseRepoRecord(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndReverseReverseRepoRecord also takes only an IAsyncResult
        ''' and differs only in returning Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndReverseReverseRepoRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseReverseRepoRecord
            Return MyBase.Channel.EndReverseReverseRepoRecord(result)
        End Function
        
        ''' <summary>
        ''' Takes the Boolean out of the response. Faults from the service surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseReverseRepoRecord(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseReverseRepoRecordResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseReverseRepoRecord(result)
            Return retVal.ReverseReverseRepoRecordResult
        End Function
        
        ''' <summary>
        ''' Indices 0 and 1 are the two strings, and indices 2 and 3 are the place and mature flags.
        ''' Because both flags are Boolean, swapping them here or in ReverseReverseRepoRecordAsync
        ''' would exchange their meaning with no cast error.
        ''' </summary>
        Private Function OnBeginReverseReverseRepoRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTranID As String = CType(inValues(0),String)
            Dim v_sFacilityID As String = CType(inValues(1),String)
            Dim v_bBackAccDatePlace As Boolean = CType(inValues(2),Boolean)
            Dim v_bBackAccDateMature As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginReverseReverseRepoRecord(v_sTranID, v_sFacilityID, v_bBackAccDatePlace, v_bBackAccDateMature, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element results array with the Boolean at index 0.
        ''' </summary>
        Private Function OnEndReverseReverseRepoRecord(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseReverseRepoRecord(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ReverseReverseRepoRecordCompleted with the copied results, error, cancelled flag
        ''' and userState, and only while a handler is attached.
        ''' </summary>
        Private Sub OnReverseReverseRepoRecordCompleted(ByVal state As Object)
            If (Not (Me.ReverseReverseRepoRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseReverseRepoRecordCompleted(Me, New ReverseReverseRepoRecordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience form with no userState; Nothing is passed through.
        ''' </summary>
        Public Overloads Sub ReverseReverseRepoRecordAsync(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean)
            Me.ReverseReverseRepoRecordAsync(v_sTranID, v_sFacilityID, v_bBackAccDatePlace, v_bBackAccDateMature, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three ReverseReverseRepoRecord delegates on the first call. InvokeAsync then
        ''' runs Begin, End and the completion through them.
        ''' </summary>
        Public Overloads Sub ReverseReverseRepoRecordAsync(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal userState As Object)
            If (Me.onBeginReverseReverseRepoRecordDelegate Is Nothing) Then
                Me.onBeginReverseReverseRepoRecordDelegate = AddressOf Me.OnBeginReverseReverseRepoRecord
            End If
            If (Me.onEndReverseReverseRepoRecordDelegate Is Nothing) Then
                Me.onEndReverseReverseRepoRecordDelegate = AddressOf Me.OnEndReverseReverseRepoRecord
            End If
            If (Me.onReverseReverseRepoRecordCompletedDelegate Is Nothing) Then
                Me.onReverseReverseRepoRecordCompletedDelegate = AddressOf Me.OnReverseReverseRepoRecordCompleted
            End If
            ' The element order of this array (TranID, FacilityID, place flag, mature flag) must
            ' match the indices read in OnBeginReverseReverseRepoRecord.
            MyBase.InvokeAsync(Me.onBeginReverseReverseRepoRecordDelegate, New Object() {v_sTranID, v_sFacilityID, v_bBackAccDatePlace, v_bBackAccDateMature}, Me.onEndReverseReverseRepoRecordDelegate, Me.onReverseReverseRepoRecordCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method for ReverseReverseBondView; it forwards the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_CashService.ReverseReverseBondViewRequest) As PelnoVik.RS_CashService.ReverseReverseBondViewResponse Implements PelnoVik.RS_CashService.ICashService.ReverseReverseBondView
            Return MyBase.Channel.ReverseReverseBondView(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations here, this returns a typed table from the response instead
        ''' of a Boolean, so callers get the rows directly. The fund code and the placement and
        ''' maturity dates are sent as given.
        ''' </summary>
        Public Function ReverseReverseBondView(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date) As DsProCshBo.sp_GetReverseRepoBondViewDataTable
            Dim inValue As PelnoVik.RS_CashService.ReverseReverseBondViewRequest = New PelnoVik.RS_CashService.ReverseReverseBondViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            Dim retVal As PelnoVik.RS_CashService.ReverseReverseBondViewResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseReverseBondView(inValue)
            Return retVal.ReverseReverseBondViewResult
        End Function
        
        ''' <summary>
        ''' Contract Begin for the bond view, forwarded straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseReverseBondView(ByVal request As PelnoVik.RS_CashService.ReverseReverseBondViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseReverseBondView
            Return MyBase.Channel.BeginReverseReverseBondView(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the bond-view request from loose arguments and starts it.
        ''' EndReverseReverseBondView returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseReverseBondView(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseReverseBondViewRequest = New PelnoVik.RS_CashService.ReverseReverseBondViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseReverseBondView(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndReverseReverseBondView has the same parameter list and
        ''' differs only in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndReverseReverseBondView(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseReverseBondViewResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseReverseBondView
            Return MyBase.Channel.EndReverseReverseBondView(result)
        End Function
        
        ''' <summary>
        ''' Unwraps ReverseReverseBondViewResult from the response; a fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseReverseBondView(ByVal result As System.IAsyncResult) As DsProCshBo.sp_GetReverseRepoBondViewDataTable
            Dim retVal As PelnoVik.RS_CashService.ReverseReverseBondViewResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseReverseBondView(result)
            Return retVal.ReverseReverseBondViewResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the fund code, index 1 the placement date and index 2 the maturity date. The
        ''' two dates share a type, so only the positions keep them apart.
        ''' </summary>
        Private Function OnBeginReverseReverseBondView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFundCode As String = CType(inValues(0),String)
            Dim v_PlacementDate As Date = CType(inValues(1),Date)
            Dim v_MaturityDate As Date = CType(inValues(2),Date)
            Return Me.BeginReverseReverseBondView(v_qFundCode, v_PlacementDate, v_MaturityDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table so the completion's results hold it at index 0.
        ''' </summary>
        Private Function OnEndReverseReverseBondView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.sp_GetReverseRepoBondViewDataTable = Me.EndReverseReverseBondView(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ReverseReverseBondViewCompleted only while a handler is attached.
        ''' </summary>
        Private Sub OnReverseReverseBondViewCompleted(ByVal state As Object)
            If (Not (Me.ReverseReverseBondViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseReverseBondViewCompleted(Me, New ReverseReverseBondViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ReverseReverseBondViewAsync(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date)
            Me.ReverseReverseBondViewAsync(v_qFundCode, v_PlacementDate, v_MaturityDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other operations, using fields dedicated to the bond
        ''' view.
        ''' </summary>
        Public Overloads Sub ReverseReverseBondViewAsync(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal userState As Object)
            If (Me.onBeginReverseReverseBondViewDelegate Is Nothing) Then
                Me.onBeginReverseReverseBondViewDelegate = AddressOf Me.OnBeginReverseReverseBondView
            End If
            If (Me.onEndReverseReverseBondViewDelegate Is Nothing) Then
                Me.onEndReverseReverseBondViewDelegate = AddressOf Me.OnEndReverseReverseBondView
            End If
            If (Me.onReverseReverseBondViewCompletedDelegate Is Nothing) Then
                Me.onReverseReverseBondViewCompletedDelegate = AddressOf Me.OnReverseReverseBondViewCompleted
            End If
            ' The positions in this array must stay in step with OnBeginReverseReverseBondView.
            MyBase.InvokeAsync(Me.onBeginReverseReverseBondViewDelegate, New Object() {v_qFundCode, v_PlacementDate, v_MaturityDate}, Me.onEndReverseReverseBondViewDelegate, Me.onReverseReverseBondViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method for ReverseRepoCreateBBBC. Its response carries both a Boolean result
        ''' and a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse Implements PelnoVik.RS_CashService.ICashService.ReverseRepoCreateBBBC
            Return MyBase.Channel.ReverseRepoCreateBBBC(request)
        End Function
        
        ''' <summary>
        ''' The table parameter is ByRef. The caller's table goes out in the request, and after the
        ''' reply the caller's variable is set to the response's v_sDTCol, so the caller ends up
        ''' holding whatever table the response carries, alongside the Boolean.
        ''' </summary>
        Public Function ReverseRepoCreateBBBC(ByRef v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest = New PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest()
            inValue.v_sDTCol = v_sDTCol
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sPlaceDate = v_sPlaceDate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sMaturityDate = v_sMaturityDate
            Dim retVal As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseRepoCreateBBBC(inValue)
            ' This assignment runs only after a reply has been received. If the call throws, the
            ' caller's variable still holds the table that was passed in.
            v_sDTCol = retVal.v_sDTCol
            Return retVal.ReverseRepoCreateBBBCResult
        End Function
        
        ''' <summary>
        ''' Contract Begin for ReverseRepoCreateBBBC, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseRepoCreateBBBC
            Return MyBase.Channel.BeginReverseRepoCreateBBBC(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is taken ByVal here, so the updated table can only be obtained through the
        ''' two-argument EndReverseRepoCreateBBBC.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseRepoCreateBBBC(ByVal v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest = New PelnoVik.RS_CashService.ReverseRepoCreateBBBCRequest()
            inValue.v_sDTCol = v_sDTCol
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sPlaceDate = v_sPlaceDate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sMaturityDate = v_sMaturityDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseRepoCreateBBBC(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This contract End keeps its plain name because the convenience End below takes an extra
        ''' ByRef parameter, so the two differ by parameter list and overload normally.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseRepoCreateBBBC(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseRepoCreateBBBC
            Return MyBase.Channel.EndReverseRepoCreateBBBC(result)
        End Function
        
        ''' <summary>
        ''' The Out-marked ByRef parameter receives the response's table and the Boolean result is
        ''' returned. Both come from one response read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseRepoCreateBBBC(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef v_sDTCol As System.Data.DataTable) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseRepoCreateBBBCResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseRepoCreateBBBC(result)
            v_sDTCol = retVal.v_sDTCol
            Return retVal.ReverseRepoCreateBBBCResult
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as the table, index 1 as the fund code, and indices 2, 3 and 4 as the
        ''' place, value and maturity dates. The three dates share a type, so their positions must
        ''' match ReverseRepoCreateBBBCAsync exactly.
        ''' </summary>
        Private Function OnBeginReverseRepoCreateBBBC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sDTCol As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sqFundCode As String = CType(inValues(1),String)
            Dim v_sPlaceDate As Date = CType(inValues(2),Date)
            Dim v_sValueDate As Date = CType(inValues(3),Date)
            Dim v_sMaturityDate As Date = CType(inValues(4),Date)
            Return Me.BeginReverseRepoCreateBBBC(v_sDTCol, v_sqFundCode, v_sPlaceDate, v_sValueDate, v_sMaturityDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' GetDefaultValueForInitialization gives the local a default value before it is passed
        ''' ByRef. The End overload then overwrites it with the response table.
        ''' </summary>
        Private Function OnEndReverseRepoCreateBBBC(ByVal result As System.IAsyncResult) As Object()
            Dim v_sDTCol As System.Data.DataTable = Me.GetDefaultValueForInitialization(Of System.Data.DataTable)()
            Dim retVal As Boolean = Me.EndReverseRepoCreateBBBC(result, v_sDTCol)
            ' The results order is the table first, then the Boolean, so index 0 is v_sDTCol and
            ' index 1 the result. Completion handlers depend on this order.
            Return New Object() {v_sDTCol, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ReverseRepoCreateBBBCCompleted with the two-element results array, and only while
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnReverseRepoCreateBBBCCompleted(ByVal state As Object)
            If (Not (Me.ReverseRepoCreateBBBCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseRepoCreateBBBCCompleted(Me, New ReverseRepoCreateBBBCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience form that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReverseRepoCreateBBBCAsync(ByVal v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date)
            Me.ReverseRepoCreateBBBCAsync(v_sDTCol, v_sqFundCode, v_sPlaceDate, v_sValueDate, v_sMaturityDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' The updated table from the service reaches the caller only through the completion
        ''' event's results, because this method returns nothing and takes the table ByVal.
        ''' </summary>
        Public Overloads Sub ReverseRepoCreateBBBCAsync(ByVal v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date, ByVal userState As Object)
            If (Me.onBeginReverseRepoCreateBBBCDelegate Is Nothing) Then
                Me.onBeginReverseRepoCreateBBBCDelegate = AddressOf Me.OnBeginReverseRepoCreateBBBC
            End If
            If (Me.onEndReverseRepoCreateBBBCDelegate Is Nothing) Then
                Me.onEndReverseRepoCreateBBBCDelegate = AddressOf Me.OnEndReverseRepoCreateBBBC
            End If
            If (Me.onReverseRepoCreateBBBCCompletedDelegate Is Nothing) Then
                Me.onReverseRepoCreateBBBCCompletedDelegate = AddressOf Me.OnReverseRepoCreateBBBCCompleted
            End If
            ' The five arguments are boxed in this order for OnBeginReverseRepoCreateBBBC, which
            ' reads them back by index.
            MyBase.InvokeAsync(Me.onBeginReverseRepoCreateBBBCDelegate, New Object() {v_sDTCol, v_sqFundCode, v_sPlaceDate, v_sValueDate, v_sMaturityDate}, Me.onEndReverseRepoCreateBBBCDelegate, Me.onReverseRepoCreateBBBCCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method for ReverseRepoUpdateThreshold, reached through the ICashService cast in
        ''' the convenience overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse Implements PelnoVik.RS_CashService.ICashService.ReverseRepoUpdateThreshold
            Return MyBase.Channel.ReverseRepoUpdateThreshold(request)
        End Function
        
        ''' <summary>
        ''' Sends only the table and returns the Boolean. Unlike ReverseRepoCreateBBBC, no table is
        ''' read back from the response.
        ''' </summary>
        Public Function ReverseRepoUpdateThreshold(ByVal v_sDTCol As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest = New PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest()
            inValue.v_sDTCol = v_sDTCol
            Dim retVal As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseRepoUpdateThreshold(inValue)
            Return retVal.ReverseRepoUpdateThresholdResult
        End Function
        
        ''' <summary>
        ''' Contract Begin for ReverseRepoUpdateThreshold; it forwards the request and the
        ''' ClientBase callback and state to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseRepoUpdateThreshold
            Return MyBase.Channel.BeginReverseRepoUpdateThreshold(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a request and starts the call. EndReverseRepoUpdateThreshold must be
        ''' given the returned IAsyncResult to get the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseRepoUpdateThreshold(ByVal v_sDTCol As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest = New PelnoVik.RS_CashService.ReverseRepoUpdateThresholdRequest()
            inValue.v_sDTCol = v_sDTCol
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseRepoUpdateThreshold(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndReverseRepoUpdateThreshold also takes only an
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndReverseRepoUpdateThreshold(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseRepoUpdateThreshold
            Return MyBase.Channel.EndReverseRepoUpdateThreshold(result)
        End Function
        
        ''' <summary>
        ''' Returns only ReverseRepoUpdateThresholdResult; a service fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseRepoUpdateThreshold(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseRepoUpdateThresholdResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseRepoUpdateThreshold(result)
            Return retVal.ReverseRepoUpdateThresholdResult
        End Function
        
        ''' <summary>
        ''' Begin delegate: index 0 of the argument array is the table, which is cast back from
        ''' Object and passed on with ClientBase's callback and state.
        ''' </summary>
        Private Function OnBeginReverseRepoUpdateThreshold(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sDTCol As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Return Me.BeginReverseRepoUpdateThreshold(v_sDTCol, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: wraps the Boolean as a one-element array, so it sits at index 0 of the
        ''' results.
        ''' </summary>
        Private Function OnEndReverseRepoUpdateThreshold(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseRepoUpdateThreshold(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
