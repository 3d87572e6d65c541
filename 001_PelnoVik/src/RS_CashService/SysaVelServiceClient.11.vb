' Calls remote service operations that look up repo maturities by date and payment entity, check
' whether a cash flow exists for a fund and currency, read bank-detail tables and save bank-detail
' changes. Each operation can be called in up to three ways: blocking, as a Begin/End pair, or as
' an event-based Async call. Each convenience method builds a request message from plain arguments
' and sends it through the interface member, which forwards it to MyBase.Channel. It then takes
' the single result field out of the response message. The Async methods give
' ClientBase.InvokeAsync three delegates, created on first use: a begin adapter that unpacks
' positional arguments, an end adapter that boxes the result into an object array, and a
' completion handler that raises the matching Completed event. The order of values in each
' argument array must match the indexes its begin adapter reads.
Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService

        ''' <summary>
        ''' Blocking convenience overload that copies the business date and payment entity into a
        ''' new request message, so callers never build the message themselves. A Nothing payment
        ''' entity is passed on unchanged. There is no Try block, so any fault or communication
        ''' exception from the channel reaches the caller directly.
        ''' </summary>
        Public Function GetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String) As Global.DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest = New PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_PaymentEntity = v_PaymentEntity
            ' The cast to ISysaVelService dispatches to whichever method implements the
            ' interface member, so this wrapper keeps working whatever that method is named. The
            ' DataTable is then read out of the response wrapper.
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetRepoMaturityByPaymentEntity(inValue).GetRepoMaturityByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Interface implementation of the asynchronous start: passes the prepared request
        ''' unchanged to the channel. The IAsyncResult it returns must later go to the matching End
        ''' method to obtain the response and to observe any fault that occurred during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetRepoMaturityByPaymentEntity
            Return MyBase.Channel.BeginGetRepoMaturityByPaymentEntity(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request message from plain arguments and starts the call through the
        ''' interface member above. Callback and asyncState are passed along untouched, so the
        ''' callback sees the same asyncState on the IAsyncResult it receives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest = New PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_PaymentEntity = v_PaymentEntity
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetRepoMaturityByPaymentEntity(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Carries a prefixed name because the public End method below takes the same IAsyncResult
        ''' parameter and differs only in return type, which Visual Basic cannot overload. This one
        ''' returns the whole response message rather than the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetRepoMaturityByPaymentEntity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetRepoMaturityByPaymentEntity
            Return MyBase.Channel.EndGetRepoMaturityByPaymentEntity(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload and returns only the DataTable held in
        ''' the response. The interface cast reaches the prefixed implementation above; calling
        ''' Me.EndGetRepoMaturityByPaymentEntity here would resolve to this same method and recurse
        ''' without end.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRepoMaturityByPaymentEntity(ByVal result As System.IAsyncResult) As Global.DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetRepoMaturityByPaymentEntity(result).GetRepoMaturityByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Begin step used by InvokeAsync. It reads the date from slot 0 and the payment entity
        ''' from slot 1 of the array built in GetRepoMaturityByPaymentEntityAsync, so both places
        ''' must keep that order. The conversions are late-bound because the slots are typed Object.
        ''' </summary>
        Private Function OnBeginGetRepoMaturityByPaymentEntity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Dim v_PaymentEntity As String = CType(inValues(1),String)
            Return Me.BeginGetRepoMaturityByPaymentEntity(v_dtBizDate, v_PaymentEntity, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step used by InvokeAsync. It finishes the call and wraps the table in a one-element
        ''' array, which InvokeAsync later exposes as Results on the completion arguments. If the
        ''' End call throws, InvokeAsync catches the exception and reports it through Error instead.
        ''' </summary>
        Private Function OnEndGetRepoMaturityByPaymentEntity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable = Me.EndGetRepoMaturityByPaymentEntity(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after InvokeAsync completes and is posted through the operation context captured
        ''' when the call started, so handlers usually run on the caller's synchronization context,
        ''' such as a UI thread. The check reads the event's hidden backing field. With no handler
        ''' attached, the result and any Error are dropped.
        ''' </summary>
        Private Sub OnGetRepoMaturityByPaymentEntityCompleted(ByVal state As Object)
            If (Not (Me.GetRepoMaturityByPaymentEntityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRepoMaturityByPaymentEntityCompleted(Me, New GetRepoMaturityByPaymentEntityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState, so handlers cannot tell overlapping calls
        ''' apart by UserState.
        ''' </summary>
        Public Sub GetRepoMaturityByPaymentEntityAsync(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String)
            Me.GetRepoMaturityByPaymentEntityAsync(v_dtBizDate, v_PaymentEntity, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports through
        ''' GetRepoMaturityByPaymentEntityCompleted. The three delegates are created on first use
        ''' and kept in fields, so later calls reuse the same instances instead of creating new
        ''' ones.
        ''' </summary>
        Public Sub GetRepoMaturityByPaymentEntityAsync(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String, ByVal userState As Object)
            If (Me.onBeginGetRepoMaturityByPaymentEntityDelegate Is Nothing) Then
                Me.onBeginGetRepoMaturityByPaymentEntityDelegate = AddressOf Me.OnBeginGetRepoMaturityByPaymentEntity
            End If
            If (Me.onEndGetRepoMaturityByPaymentEntityDelegate Is Nothing) Then
                Me.onEndGetRepoMaturityByPaymentEntityDelegate = AddressOf Me.OnEndGetRepoMaturityByPaymentEntity
            End If
            If (Me.onGetRepoMaturityByPaymentEntityCompletedDelegate Is Nothing) Then
                Me.onGetRepoMaturityByPaymentEntityCompletedDelegate = AddressOf Me.OnGetRepoMaturityByPaymentEntityCompleted
            End If
            ' InvokeAsync calls the begin adapter with this array, then the end adapter when the
            ' call finishes, then posts the completion handler along with userState. The order of
            ' values in the array sets the indexes that the begin adapter reads.
            MyBase.InvokeAsync(Me.onBeginGetRepoMaturityByPaymentEntityDelegate, New Object() {v_dtBizDate, v_PaymentEntity}, Me.onEndGetRepoMaturityByPaymentEntityDelegate, Me.onGetRepoMaturityByPaymentEntityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation of the blocking check: sends the prepared request straight to
        ''' the channel and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckCashFlowExists(ByVal request As PelnoVik.RS_CashService.CheckCashFlowExistsRequest) As PelnoVik.RS_CashService.CheckCashFlowExistsResponse Implements PelnoVik.RS_CashService.ISysaVelService.CheckCashFlowExists
            Return MyBase.Channel.CheckCashFlowExists(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that puts the fund and currency codes into a new request and
        ''' returns only the Boolean from the response. It shares its name with the interface
        ''' implementation above, and the different parameter lists keep the two overloads apart.
        ''' </summary>
        Public Function CheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.CheckCashFlowExistsRequest = New PelnoVik.RS_CashService.CheckCashFlowExistsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).CheckCashFlowExists(inValue).CheckCashFlowExistsResult
        End Function
        
        ''' <summary>
        ''' Starts the check asynchronously with a request the caller has built. The returned
        ''' IAsyncResult must be passed to EndCheckCashFlowExists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCheckCashFlowExists(ByVal request As PelnoVik.RS_CashService.CheckCashFlowExistsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginCheckCashFlowExists
            Return MyBase.Channel.BeginCheckCashFlowExists(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same start as above, but built from plain codes. A new request is created on each call,
        ''' so concurrent calls share no message object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.CheckCashFlowExistsRequest = New PelnoVik.RS_CashService.CheckCashFlowExistsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginCheckCashFlowExists(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public EndCheckCashFlowExists takes the same IAsyncResult and
        ''' returns Boolean rather than the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndCheckCashFlowExists(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CheckCashFlowExistsResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndCheckCashFlowExists
            Return MyBase.Channel.EndCheckCashFlowExists(result)
        End Function
        
        ''' <summary>
        ''' Takes the Boolean out of the response. Going through the interface cast reaches the
        ''' prefixed method instead of calling this method again.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCheckCashFlowExists(ByVal result As System.IAsyncResult) As Boolean
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndCheckCashFlowExists(result).CheckCashFlowExistsResult
        End Function
        
        ''' <summary>
        ''' Begin adapter for CheckCashFlowExistsAsync: slot 0 holds the fund code and slot 1 the
        ''' currency code, matching the array built there.
        ''' </summary>
        Private Function OnBeginCheckCashFlowExists(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCurrencyCode As String = CType(inValues(1),String)
            Return Me.BeginCheckCashFlowExists(v_sFundCode, v_sCurrencyCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean into a one-element array; for example, a True answer becomes {True}.
        ''' InvokeAsync exposes this array as Results for the completed event.
        ''' </summary>
        Private Function OnEndCheckCashFlowExists(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndCheckCashFlowExists(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the generic completion arguments into CheckCashFlowExistsCompletedEventArgs,
        ''' passing Results, Error, Cancelled and UserState through unchanged. Nothing is raised
        ''' when no handler is subscribed.
        ''' </summary>
        Private Sub OnCheckCashFlowExistsCompleted(ByVal state As Object)
            If (Not (Me.CheckCashFlowExistsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CheckCashFlowExistsCompleted(Me, New CheckCashFlowExistsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without a user state; it passes Nothing as userState.
        ''' </summary>
        Public Sub CheckCashFlowExistsAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            Me.CheckCashFlowExistsAsync(v_sFundCode, v_sCurrencyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the answer arrives through CheckCashFlowExistsCompleted. The delegates
        ''' are stored in fields the first time, so each check-and-assign step only does work on the
        ''' first call.
        ''' </summary>
        Public Sub CheckCashFlowExistsAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal userState As Object)
            If (Me.onBeginCheckCashFlowExistsDelegate Is Nothing) Then
                Me.onBeginCheckCashFlowExistsDelegate = AddressOf Me.OnBeginCheckCashFlowExists
            End If
            If (Me.onEndCheckCashFlowExistsDelegate Is Nothing) Then
                Me.onEndCheckCashFlowExistsDelegate = AddressOf Me.OnEndCheckCashFlowExists
            End If
            If (Me.onCheckCashFlowExistsCompletedDelegate Is Nothing) Then
                Me.onCheckCashFlowExistsCompletedDelegate = AddressOf Me.OnCheckCashFlowExistsCompleted
            End If
            ' Packs the fund code, then the currency code. Swapping them here without changing
            ' OnBeginCheckCashFlowExists would send each value in the other's request field.
            MyBase.InvokeAsync(Me.onBeginCheckCashFlowExistsDelegate, New Object() {v_sFundCode, v_sCurrencyCode}, Me.onEndCheckCashFlowExistsDelegate, Me.onCheckCashFlowExistsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that takes a request message with no arguments set, because
        ''' this operation needs none. The channel call blocks until the response arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest) As PelnoVik.RS_CashService.GetAll_FoCshBankDetailResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetAll_FoCshBankDetail
            Return MyBase.Channel.GetAll_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Parameterless overload. A request object is still created because the contract method
        ''' takes a message, even though no fields are set on it.
        ''' </summary>
        Public Function GetAll_FoCshBankDetail() As Global.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest = New PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest()
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetAll_FoCshBankDetail(inValue).GetAll_FoCshBankDetailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetAll_FoCshBankDetail
            Return MyBase.Channel.BeginGetAll_FoCshBankDetail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload without arguments: builds the empty request and passes callback and
        ''' asyncState on unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetAll_FoCshBankDetail(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest = New PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest()
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetAll_FoCshBankDetail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed for the same reason as the other End pairs: the public End method below also
        ''' takes an IAsyncResult but returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetAll_FoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAll_FoCshBankDetailResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetAll_FoCshBankDetail
            Return MyBase.Channel.EndGetAll_FoCshBankDetail(result)
        End Function
        
        ''' <summary>
        ''' Returns the bank-detail table from the finished response. It must receive the
        ''' IAsyncResult returned by one of the BeginGetAll_FoCshBankDetail overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetAll_FoCshBankDetail(ByVal result As System.IAsyncResult) As Global.DsProCshFo._FoCshBankDetailDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetAll_FoCshBankDetail(result).GetAll_FoCshBankDetailResult
        End Function
        
        ''' <summary>
        ''' Ignores inValues entirely, which is why GetAll_FoCshBankDetailAsync can pass Nothing as
        ''' the argument array.
        ''' </summary>
        Private Function OnBeginGetAll_FoCshBankDetail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetAll_FoCshBankDetail(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned table as the single element of Results.
        ''' </summary>
        Private Function OnEndGetAll_FoCshBankDetail(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshFo._FoCshBankDetailDataTable = Me.EndGetAll_FoCshBankDetail(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetAll_FoCshBankDetailCompleted only when a handler is subscribed; otherwise the
        ''' finished call's table or error is not passed anywhere.
        ''' </summary>
        Private Sub OnGetAll_FoCshBankDetailCompleted(ByVal state As Object)
            If (Not (Me.GetAll_FoCshBankDetailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetAll_FoCshBankDetailCompleted(Me, New GetAll_FoCshBankDetailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the fetch with no user state.
        ''' </summary>
        Public Sub GetAll_FoCshBankDetailAsync()
            Me.GetAll_FoCshBankDetailAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and stores the three delegates on first use, then hands them to InvokeAsync. The
        ''' completion event carries either the table or the error.
        ''' </summary>
        Public Sub GetAll_FoCshBankDetailAsync(ByVal userState As Object)
            If (Me.onBeginGetAll_FoCshBankDetailDelegate Is Nothing) Then
                Me.onBeginGetAll_FoCshBankDetailDelegate = AddressOf Me.OnBeginGetAll_FoCshBankDetail
            End If
            If (Me.onEndGetAll_FoCshBankDetailDelegate Is Nothing) Then
                Me.onEndGetAll_FoCshBankDetailDelegate = AddressOf Me.OnEndGetAll_FoCshBankDetail
            End If
            If (Me.onGetAll_FoCshBankDetailCompletedDelegate Is Nothing) Then
                Me.onGetAll_FoCshBankDetailCompletedDelegate = AddressOf Me.OnGetAll_FoCshBankDetailCompleted
            End If
            ' Nothing is passed as the argument array because the begin adapter reads no slots.
            MyBase.InvokeAsync(Me.onBeginGetAll_FoCshBankDetailDelegate, Nothing, Me.onEndGetAll_FoCshBankDetailDelegate, Me.onGetAll_FoCshBankDetailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Channel-forwarding implementation of the fund-and-currency lookup; it takes and returns
        ''' whole message objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.Get_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_Currency(request)
        End Function
        
        ''' <summary>
        ''' Puts the fund and currency codes into a new request and returns only the table from the
        ''' response. Nothing codes are sent as they are, with no check on this side.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Global.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest = New PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).Get_FoCshBankDetailByFund_Currency(inValue).Get_FoCshBankDetailByFund_CurrencyResult
        End Function
        
        ''' <summary>
        ''' Starts the lookup with a request the caller has built. Finish it with
        ''' EndGet_FoCshBankDetailByFund_Currency, passing the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGet_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGet_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.BeginGet_FoCshBankDetailByFund_Currency(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the two codes and starts the call through the interface member,
        ''' keeping callback and asyncState as given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGet_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest = New PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGet_FoCshBankDetailByFund_Currency(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation, renamed because the public End method differs only in
        ''' returning the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGet_FoCshBankDetailByFund_Currency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGet_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.EndGet_FoCshBankDetailByFund_Currency(result)
        End Function
        
        ''' <summary>
        ''' Takes the table out of the response. The interface cast reaches the prefixed method, not
        ''' this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGet_FoCshBankDetailByFund_Currency(ByVal result As System.IAsyncResult) As Global.DsProCshFo._FoCshBankDetailDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGet_FoCshBankDetailByFund_Currency(result).Get_FoCshBankDetailByFund_CurrencyResult
        End Function
        
        ''' <summary>
        ''' Reads the fund code from slot 0 and the currency code from slot 1 of the array built by
        ''' Get_FoCshBankDetailByFund_CurrencyAsync.
        ''' </summary>
        Private Function OnBeginGet_FoCshBankDetailByFund_Currency(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCurrencyCode As String = CType(inValues(1),String)
            Return Me.BeginGet_FoCshBankDetailByFund_Currency(v_sFundCode, v_sCurrencyCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns {table}, which becomes Results on the completion
        ''' arguments.
        ''' </summary>
        Private Function OnEndGet_FoCshBankDetailByFund_Currency(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshFo._FoCshBankDetailDataTable = Me.EndGet_FoCshBankDetailByFund_Currency(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Copies the completion data into the arguments for this operation's event and raises the
        ''' event if any handler is attached.
        ''' </summary>
        Private Sub OnGet_FoCshBankDetailByFund_CurrencyCompleted(ByVal state As Object)
            If (Not (Me.Get_FoCshBankDetailByFund_CurrencyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent Get_FoCshBankDetailByFund_CurrencyCompleted(Me, New Get_FoCshBankDetailByFund_CurrencyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without a user state; it passes Nothing as userState.
        ''' </summary>
        Public Sub Get_FoCshBankDetailByFund_CurrencyAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            Me.Get_FoCshBankDetailByFund_CurrencyAsync(v_sFundCode, v_sCurrencyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based lookup. The delegates are created once and stored, and the result comes back
        ''' through Get_FoCshBankDetailByFund_CurrencyCompleted.
        ''' </summary>
        Public Sub Get_FoCshBankDetailByFund_CurrencyAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal userState As Object)
            If (Me.onBeginGet_FoCshBankDetailByFund_CurrencyDelegate Is Nothing) Then
                Me.onBeginGet_FoCshBankDetailByFund_CurrencyDelegate = AddressOf Me.OnBeginGet_FoCshBankDetailByFund_Currency
            End If
            If (Me.onEndGet_FoCshBankDetailByFund_CurrencyDelegate Is Nothing) Then
                Me.onEndGet_FoCshBankDetailByFund_CurrencyDelegate = AddressOf Me.OnEndGet_FoCshBankDetailByFund_Currency
            End If
            If (Me.onGet_FoCshBankDetailByFund_CurrencyCompletedDelegate Is Nothing) Then
                Me.onGet_FoCshBankDetailByFund_CurrencyCompletedDelegate = AddressOf Me.OnGet_FoCshBankDetailByFund_CurrencyCompleted
            End If
            ' The array order, fund code then currency code, must match the indexes read in
            ' OnBeginGet_FoCshBankDetailByFund_Currency.
            MyBase.InvokeAsync(Me.onBeginGet_FoCshBankDetailByFund_CurrencyDelegate, New Object() {v_sFundCode, v_sCurrencyCode}, Me.onEndGet_FoCshBankDetailByFund_CurrencyDelegate, Me.onGet_FoCshBankDetailByFund_CurrencyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the prepared request for the non-selected-currency lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.Get_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two codes as the per-currency lookup but sends them in a different
        ''' request type. Any row selection happens on the service side, and this method only takes
        ''' the table out of the response.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Global.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest = New PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).Get_FoCshBankDetailByFund_NonSelectedCurrency(inValue).Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' Begin step with a request the caller has built; the IAsyncResult goes to
        ''' EndGet_FoCshBankDetailByFund_NonSelectedCurrency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGet_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the fund and currency codes, then starts the call through the
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest = New PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed interface End implementation that returns the whole response message, so it does
        ''' not clash with the public End method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGet_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.EndGet_FoCshBankDetailByFund_NonSelectedCurrency(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns only the table from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal result As System.IAsyncResult) As Global.DsProCshFo._FoCshBankDetailDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGet_FoCshBankDetailByFund_NonSelectedCurrency(result).Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' Begin adapter: slot 0 is the fund code and slot 1 the currency code, as packed by the
        ''' Async method below.
        ''' </summary>
        Private Function OnBeginGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCurrencyCode As String = CType(inValues(1),String)
            Return Me.BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(v_sFundCode, v_sCurrencyCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array for InvokeAsync.
        ''' </summary>
        Private Function OnEndGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshFo._FoCshBankDetailDataTable = Me.EndGet_FoCshBankDetailByFund_NonSelectedCurrency(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Get_FoCshBankDetailByFund_NonSelectedCurrencyCompleted with the copied Results,
        ''' Error, Cancelled and UserState when a handler exists.
        ''' </summary>
        Private Sub OnGet_FoCshBankDetailByFund_NonSelectedCurrencyCompleted(ByVal state As Object)
            If (Not (Me.Get_FoCshBankDetailByFund_NonSelectedCurrencyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent Get_FoCshBankDetailByFund_NonSelectedCurrencyCompleted(Me, New Get_FoCshBankDetailByFund_NonSelectedCurrencyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Sub Get_FoCshBankDetailByFund_NonSelectedCurrencyAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            Me.Get_FoCshBankDetailByFund_NonSelectedCurrencyAsync(v_sFundCode, v_sCurrencyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores the three delegates on first use and starts the call through InvokeAsync. It
        ''' returns before the service answers.
        ''' </summary>
        Public Sub Get_FoCshBankDetailByFund_NonSelectedCurrencyAsync(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal userState As Object)
            If (Me.onBeginGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate Is Nothing) Then
                Me.onBeginGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate = AddressOf Me.OnBeginGet_FoCshBankDetailByFund_NonSelectedCurrency
            End If
            If (Me.onEndGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate Is Nothing) Then
                Me.onEndGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate = AddressOf Me.OnEndGet_FoCshBankDetailByFund_NonSelectedCurrency
            End If
            If (Me.onGet_FoCshBankDetailByFund_NonSelectedCurrencyCompletedDelegate Is Nothing) Then
                Me.onGet_FoCshBankDetailByFund_NonSelectedCurrencyCompletedDelegate = AddressOf Me.OnGet_FoCshBankDetailByFund_NonSelectedCurrencyCompleted
            End If
            ' OnBeginGet_FoCshBankDetailByFund_NonSelectedCurrency relies on the order the values
            ' are packed in here.
            MyBase.InvokeAsync(Me.onBeginGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate, New Object() {v_sFundCode, v_sCurrencyCode}, Me.onEndGet_FoCshBankDetailByFund_NonSelectedCurrencyDelegate, Me.onGet_FoCshBankDetailByFund_NonSelectedCurrencyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation of the save operation: passes the request message to the
        ''' channel and returns the response message. The public method below keeps the short name
        ''' and is a Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_Update_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest) As PelnoVik.RS_CashService.Update_FoCshBankDetailResponse Implements PelnoVik.RS_CashService.ISysaVelService.Update_FoCshBankDetail
            Return MyBase.Channel.Update_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Only a blocking form of the save is offered here. The caller's table is placed in the
        ''' request as it is, and no rows are filtered on this side.
        ''' </summary>
        Public Sub Update_FoCshBankDetail(ByVal v_DT As Global.DsProCshFo._FoCshBankDetailDataTable)
            Dim inValue As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest = New PelnoVik.RS_CashService.Update_FoCshBankDetailRequest()
            inValue.v_DT = v_DT
            ' The response message is thrown away, so the only sign of success is that the call
            ' returns without an exception.
            CType(Me,PelnoVik.RS_CashService.ISysaVelService).Update_FoCshBankDetail(inValue)
        End Sub
        
    End Class
    
End Namespace
