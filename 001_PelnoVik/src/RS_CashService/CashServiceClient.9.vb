' Wraps the cash service contract in a client proxy that offers each operation three ways: a
' blocking call, a Begin/End pair, and an event-based Async method. Overloads that take plain
' parameters build the matching request message, send it through this class's own interface
' implementation to the base channel, and return the single result field of the response. The
' event-based path hands an object array of arguments to the base InvokeAsync. Its begin delegate
' unpacks that array into a Begin call, its end delegate packs the unwrapped result into a
' one-element array, and its completion delegate raises the operation's Completed event. Those
' delegates are created on the first Async call and then kept in instance fields for reuse.
Option Strict On
Option Explicit On

Imports System


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Implements the contract's End member under a separate name, so the public name
        ''' EndDownloadAllSettledMaturity stays free for the overload below that returns the data
        ''' table instead of the response message; this one only forwards the async result to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndDownloadAllSettledMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadAllSettledMaturityResponse Implements PelnoVik.RS_CashService.ICashService.EndDownloadAllSettledMaturity
            Return MyBase.Channel.EndDownloadAllSettledMaturity(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started with BeginDownloadAllSettledMaturity. The cast to ICashService
        ''' routes through the forwarding member above, so the IAsyncResult passed in must be the
        ''' one returned by the matching Begin on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDownloadAllSettledMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndDownloadAllSettledMaturity(result).DownloadAllSettledMaturityResult
        End Function
        
        ''' <summary>
        ''' Begin delegate handed to InvokeAsync: receives the argument array built in
        ''' DownloadAllSettledMaturityAsync and turns it back into typed arguments for the
        ''' parameter-list Begin overload.
        ''' </summary>
        Private Function OnBeginDownloadAllSettledMaturity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict on, Object cannot narrow implicitly, so each boxed argument is
            ' converted with CType; the indexes 0 to 3 must follow the order company ID, maturity
            ' date, fund, user used when the array is built, or the values land in the wrong
            ' parameters.
            Dim v_sCompanyID_cast As String = CType(inValues(0),String)
            Dim v_dtMaturityDate_cast As Date = CType(inValues(1),Date)
            Dim v_sFund_cast As String = CType(inValues(2),String)
            Dim v_sUser_cast As String = CType(inValues(3),String)
            ' The callback and asyncState come from InvokeAsync itself, not from the caller, so
            ' the caller's userState only reappears on the Completed event, not here.
            Return Me.BeginDownloadAllSettledMaturity(v_sCompanyID_cast, v_dtMaturityDate_cast, v_sFund_cast, v_sUser_cast, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: unwraps the response to the transaction table and returns it as element 0
        ''' of the array that InvokeAsync later exposes as Results on the completion arguments; if
        ''' the End call throws, InvokeAsync reports the exception as Error rather than letting it
        ''' escape.
        ''' </summary>
        Private Function OnEndDownloadAllSettledMaturity(ByVal result As System.IAsyncResult) As Object()
            Dim pBoCshDownloadAllSettledMaturityTransactionTable As PelnoVik.RS_CashService.DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable = Me.EndDownloadAllSettledMaturity(result)
            Return New Object() {pBoCshDownloadAllSettledMaturityTransactionTable}
        End Function
        
        ''' <summary>
        ''' Completion delegate, posted by InvokeAsync once the end delegate has run, with an
        ''' InvokeAsyncCompletedEventArgs boxed in state.
        ''' </summary>
        Private Sub OnDownloadAllSettledMaturityCompleted(ByVal state As Object)
            ' DownloadAllSettledMaturityCompletedEvent is the hidden field Visual Basic creates
            ' for the event; when nobody has subscribed it is Nothing, and the outcome, including
            ' any error, is dropped without notice.
            If (Not (Me.DownloadAllSettledMaturityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Copies results, error, cancel flag and user state into the operation-specific
                ' event arguments, so handlers must check Error before reading the result.
                RaiseEvent DownloadAllSettledMaturityCompleted(Me, New DownloadAllSettledMaturityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownloadAllSettledMaturityAsync(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String)
            ' Same as the overload below with no user state; callers that start several
            ' overlapping calls cannot tell their Completed events apart this way.
            Me.DownloadAllSettledMaturityAsync(v_sCompanyID, v_dtMaturityDate, v_sFund, v_sUser, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownloadAllSettledMaturityAsync(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String, ByVal userState As Object)
            ' Each of the three delegates is built only when its field is still Nothing, so
            ' repeated Async calls reuse one delegate instance per role.
            If (Me.onBeginDownloadAllSettledMaturityDelegate Is Nothing) Then
                Me.onBeginDownloadAllSettledMaturityDelegate = AddressOf Me.OnBeginDownloadAllSettledMaturity
            End If
            If (Me.onEndDownloadAllSettledMaturityDelegate Is Nothing) Then
                Me.onEndDownloadAllSettledMaturityDelegate = AddressOf Me.OnEndDownloadAllSettledMaturity
            End If
            If (Me.onDownloadAllSettledMaturityCompletedDelegate Is Nothing) Then
                Me.onDownloadAllSettledMaturityCompletedDelegate = AddressOf Me.OnDownloadAllSettledMaturityCompleted
            End If
            ' The argument order in this array is the contract that
            ' OnBeginDownloadAllSettledMaturity reads by index; the Date is boxed here and unboxed
            ' there.
            MyBase.InvokeAsync(Me.onBeginDownloadAllSettledMaturityDelegate, New Object() {v_sCompanyID, v_dtMaturityDate, v_sFund, v_sUser}, Me.onEndDownloadAllSettledMaturityDelegate, Me.onDownloadAllSettledMaturityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the contract member; the public name is overloaded so the
        ''' parameterless GetAllFoCash below can return the table directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function GetAllFoCash(ByVal request As PelnoVik.RS_CashService.GetAllFoCashRequest) As PelnoVik.RS_CashService.GetAllFoCashResponse Implements PelnoVik.RS_CashService.ICashService.GetAllFoCash
            Return MyBase.Channel.GetAllFoCash(request)
        End Function
        
        '''<remarks/>
        Public Overloads Function GetAllFoCash() As PelnoVik.RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable
            ' The request carries no fields, so an empty message is sent and only the
            ' GetAllFoCashResult field of the response is returned.
            Dim inValue As PelnoVik.RS_CashService.GetAllFoCashRequest = New PelnoVik.RS_CashService.GetAllFoCashRequest()
            Return CType(Me,PelnoVik.RS_CashService.ICashService).GetAllFoCash(inValue).GetAllFoCashResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetAllFoCash(ByVal request As PelnoVik.RS_CashService.GetAllFoCashRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetAllFoCash
            Return MyBase.Channel.BeginGetAllFoCash(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Parameterless Begin overload: builds the same empty request and starts the call through
        ''' the interface member; finish it with EndGetAllFoCash to get the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetAllFoCash(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetAllFoCashRequest = New PelnoVik.RS_CashService.GetAllFoCashRequest()
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetAllFoCash(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetAllFoCash(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAllFoCashResponse Implements PelnoVik.RS_CashService.ICashService.EndGetAllFoCash
            Return MyBase.Channel.EndGetAllFoCash(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetAllFoCash(ByVal result As System.IAsyncResult) As PelnoVik.RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndGetAllFoCash(result).GetAllFoCashResult
        End Function
        
        ''' <summary>
        ''' The operation takes no arguments, so inValues is ignored; GetAllFoCashAsync passes
        ''' Nothing for it.
        ''' </summary>
        Private Function OnBeginGetAllFoCash(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetAllFoCash(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the unwrapped table as the only element of the result array for the completion
        ''' event.
        ''' </summary>
        Private Function OnEndGetAllFoCash(ByVal result As System.IAsyncResult) As Object()
            Dim sp_GetPlacementandProposeDealDataTable As PelnoVik.RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable = Me.EndGetAllFoCash(result)
            Return New Object() {sp_GetPlacementandProposeDealDataTable}
        End Function
        
        ''' <summary>
        ''' Raises GetAllFoCashCompleted only when a handler is attached; otherwise the fetched
        ''' table is discarded.
        ''' </summary>
        Private Sub OnGetAllFoCashCompleted(ByVal state As Object)
            If (Not (Me.GetAllFoCashCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetAllFoCashCompleted(Me, New GetAllFoCashCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllFoCashAsync()
            ' Forwards with a Nothing user state.
            Me.GetAllFoCashAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllFoCashAsync(ByVal userState As Object)
            If (Me.onBeginGetAllFoCashDelegate Is Nothing) Then
                Me.onBeginGetAllFoCashDelegate = AddressOf Me.OnBeginGetAllFoCash
            End If
            If (Me.onEndGetAllFoCashDelegate Is Nothing) Then
                Me.onEndGetAllFoCashDelegate = AddressOf Me.OnEndGetAllFoCash
            End If
            If (Me.onGetAllFoCashCompletedDelegate Is Nothing) Then
                Me.onGetAllFoCashCompletedDelegate = AddressOf Me.OnGetAllFoCashCompleted
            End If
            ' Nothing is passed as the argument array because OnBeginGetAllFoCash never reads it.
            MyBase.InvokeAsync(Me.onBeginGetAllFoCashDelegate, Nothing, Me.onEndGetAllFoCashDelegate, Me.onGetAllFoCashCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a prepared DownloadPlacementRequest straight to the channel and returns the whole
        ''' response message; the seven-parameter overload below fills that message for the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function DownloadPlacement(ByVal request As PelnoVik.RS_CashService.DownloadPlacementRequest) As PelnoVik.RS_CashService.DownloadPlacementResponse Implements PelnoVik.RS_CashService.ICashService.DownloadPlacement
            Return MyBase.Channel.DownloadPlacement(request)
        End Function
        
        '''<remarks/>
        Public Overloads Function DownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String) As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable
            ' Each parameter is copied into the request field of the same name; a field left unset
            ' would be sent with its default value, such as Nothing for strings or 0 for the
            ' omnibus flag.
            Dim inValue As PelnoVik.RS_CashService.DownloadPlacementRequest = New PelnoVik.RS_CashService.DownloadPlacementRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_PlaceDate = v_PlaceDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_OmnibusFlag = v_OmnibusFlag
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sUser = v_sUser
            ' Returns only DownloadPlacementResult, the position table, from the response.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).DownloadPlacement(inValue).DownloadPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadPlacement(ByVal request As PelnoVik.RS_CashService.DownloadPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDownloadPlacement
            Return MyBase.Channel.BeginDownloadPlacement(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload and starts the call; the result is read
        ''' later with EndDownloadPlacement, which returns the position table rather than the
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DownloadPlacementRequest = New PelnoVik.RS_CashService.DownloadPlacementRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_PlaceDate = v_PlaceDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_OmnibusFlag = v_OmnibusFlag
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sUser = v_sUser
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDownloadPlacement(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndDownloadPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DownloadPlacementResponse Implements PelnoVik.RS_CashService.ICashService.EndDownloadPlacement
            Return MyBase.Channel.EndDownloadPlacement(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDownloadPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndDownloadPlacement(result).DownloadPlacementResult
        End Function
        
        ''' <summary>
        ''' Unpacks the seven arguments that DownloadPlacementAsync placed in its array, in the same
        ''' order as the parameter list.
        ''' </summary>
        Private Function OnBeginDownloadPlacement(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID_cast As String = CType(inValues(0),String)
            Dim v_PlaceDate_cast As Date = CType(inValues(1),Date)
            Dim v_CPCode_cast As String = CType(inValues(2),String)
            Dim v_Fund_cast As String = CType(inValues(3),String)
            ' The omnibus flag travels boxed as an Integer at index 4; for example, a call with
            ' v_OmnibusFlag = 1 is stored as a boxed 1 and converted back to 1 here before the
            ' Begin overload is called.
            Dim v_OmnibusFlag_cast As Integer = CType(inValues(4),Integer)
            Dim v_sCurrency_cast As String = CType(inValues(5),String)
            Dim v_sUser_cast As String = CType(inValues(6),String)
            Return Me.BeginDownloadPlacement(v_CompanyID_cast, v_PlaceDate_cast, v_CPCode_cast, v_Fund_cast, v_OmnibusFlag_cast, v_sCurrency_cast, v_sUser_cast, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the position table returned by EndDownloadPlacement as Results(0) for the
        ''' completion event.
        ''' </summary>
        Private Function OnEndDownloadPlacement(ByVal result As System.IAsyncResult) As Object()
            Dim fO_DealingSheetDataTable As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable = Me.EndDownloadPlacement(result)
            Return New Object() {fO_DealingSheetDataTable}
        End Function
        
        ''' <summary>
        ''' Builds DownloadPlacementCompletedEventArgs from the base completion arguments and raises
        ''' the event, but only if a handler is subscribed.
        ''' </summary>
        Private Sub OnDownloadPlacementCompleted(ByVal state As Object)
            If (Not (Me.DownloadPlacementCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DownloadPlacementCompleted(Me, New DownloadPlacementCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownloadPlacementAsync(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String)
            ' Forwards all seven arguments with a Nothing user state.
            Me.DownloadPlacementAsync(v_CompanyID, v_PlaceDate, v_CPCode, v_Fund, v_OmnibusFlag, v_sCurrency, v_sUser, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownloadPlacementAsync(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String, ByVal userState As Object)
            If (Me.onBeginDownloadPlacementDelegate Is Nothing) Then
                Me.onBeginDownloadPlacementDelegate = AddressOf Me.OnBeginDownloadPlacement
            End If
            If (Me.onEndDownloadPlacementDelegate Is Nothing) Then
                Me.onEndDownloadPlacementDelegate = AddressOf Me.OnEndDownloadPlacement
            End If
            If (Me.onDownloadPlacementCompletedDelegate Is Nothing) Then
                Me.onDownloadPlacementCompletedDelegate = AddressOf Me.OnDownloadPlacementCompleted
            End If
            ' The array here must list the seven values in the order OnBeginDownloadPlacement
            ' reads them, index 0 for the company ID through index 6 for the user; reordering one
            ' side alone would swap arguments.
            MyBase.InvokeAsync(Me.onBeginDownloadPlacementDelegate, New Object() {v_CompanyID, v_PlaceDate, v_CPCode, v_Fund, v_OmnibusFlag, v_sCurrency, v_sUser}, Me.onEndDownloadPlacementDelegate, Me.onDownloadPlacementCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Carries the contract's DeleteFoCshPositionTrnByID under a separate name, because the
        ''' public DeleteFoCshPositionTrnByID below takes an ID string and returns a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDResponse Implements PelnoVik.RS_CashService.ICashService.DeleteFoCshPositionTrnByID
            Return MyBase.Channel.DeleteFoCshPositionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Blocking delete by cash transaction ID; the Boolean is whatever the service puts in
        ''' DeleteFoCshPositionTrnByIDResult, and transport failures surface as exceptions, not as
        ''' False.
        ''' </summary>
        Public Function DeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest = New PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            ' Calls through the interface cast so the request reaches the channel through the
            ' forwarding member above.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).DeleteFoCshPositionTrnByID(inValue).DeleteFoCshPositionTrnByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginDeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginDeleteFoCshPositionTrnByID
            Return MyBase.Channel.BeginDeleteFoCshPositionTrnByID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the delete for one transaction ID; pair it with EndDeleteFoCshPositionTrnByID on
        ''' the same client to read the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest = New PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginDeleteFoCshPositionTrnByID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndDeleteFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteFoCshPositionTrnByIDResponse Implements PelnoVik.RS_CashService.ICashService.EndDeleteFoCshPositionTrnByID
            Return MyBase.Channel.EndDeleteFoCshPositionTrnByID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As Boolean
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndDeleteFoCshPositionTrnByID(result).DeleteFoCshPositionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Reads the single transaction ID at index 0 of the argument array.
        ''' </summary>
        Private Function OnBeginDeleteFoCshPositionTrnByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CashTrnID_cast As String = CType(inValues(0),String)
            Return Me.BeginDeleteFoCshPositionTrnByID(v_CashTrnID_cast, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean result is boxed into a one-element array, so handlers read it as element 0
        ''' of the results.
        ''' </summary>
        Private Function OnEndDeleteFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As Object()
            Dim deleteFoCshPositionTrnByIDResult As Boolean = Me.EndDeleteFoCshPositionTrnByID(result)
            Return New Object() {deleteFoCshPositionTrnByIDResult}
        End Function
        
        ''' <summary>
        ''' Raises DeleteFoCshPositionTrnByIDCompleted when subscribed; with no handler the delete
        ''' still runs on the service but its outcome is not reported.
        ''' </summary>
        Private Sub OnDeleteFoCshPositionTrnByIDCompleted(ByVal state As Object)
            If (Not (Me.DeleteFoCshPositionTrnByIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteFoCshPositionTrnByIDCompleted(Me, New DeleteFoCshPositionTrnByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFoCshPositionTrnByIDAsync(ByVal v_CashTrnID As String)
            ' Forwards with a Nothing user state.
            Me.DeleteFoCshPositionTrnByIDAsync(v_CashTrnID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFoCshPositionTrnByIDAsync(ByVal v_CashTrnID As String, ByVal userState As Object)
            If (Me.onBeginDeleteFoCshPositionTrnByIDDelegate Is Nothing) Then
                Me.onBeginDeleteFoCshPositionTrnByIDDelegate = AddressOf Me.OnBeginDeleteFoCshPositionTrnByID
            End If
            If (Me.onEndDeleteFoCshPositionTrnByIDDelegate Is Nothing) Then
                Me.onEndDeleteFoCshPositionTrnByIDDelegate = AddressOf Me.OnEndDeleteFoCshPositionTrnByID
            End If
            If (Me.onDeleteFoCshPositionTrnByIDCompletedDelegate Is Nothing) Then
                Me.onDeleteFoCshPositionTrnByIDCompletedDelegate = AddressOf Me.OnDeleteFoCshPositionTrnByIDCompleted
            End If
            ' Passes the ID as a one-element array matching the index read by
            ' OnBeginDeleteFoCshPositionTrnByID.
            MyBase.InvokeAsync(Me.onBeginDeleteFoCshPositionTrnByIDDelegate, New Object() {v_CashTrnID}, Me.onEndDeleteFoCshPositionTrnByIDDelegate, Me.onDeleteFoCshPositionTrnByIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the cancel operation; the overload below fills the message from
        ''' three plain values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDResponse Implements PelnoVik.RS_CashService.ICashService.CancelTradeFoCshPositionTrnByID
            Return MyBase.Channel.CancelTradeFoCshPositionTrnByID(request)
        End Function
        
        '''<remarks/>
        Public Overloads Function CancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date) As Boolean
            ' The cancel request carries the transaction ID plus who keyed the cancel and when,
            ' each copied into its matching field.
            Dim inValue As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest = New PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtkeyintime = v_dtkeyintime
            Return CType(Me,PelnoVik.RS_CashService.ICashService).CancelTradeFoCshPositionTrnByID(inValue).CancelTradeFoCshPositionTrnByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginCancelTradeFoCshPositionTrnByID
            Return MyBase.Channel.BeginCancelTradeFoCshPositionTrnByID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form of the three-value cancel; the Boolean is obtained later from
        ''' EndCancelTradeFoCshPositionTrnByID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest = New PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtkeyintime = v_dtkeyintime
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginCancelTradeFoCshPositionTrnByID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndCancelTradeFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CancelTradeFoCshPositionTrnByIDResponse Implements PelnoVik.RS_CashService.ICashService.EndCancelTradeFoCshPositionTrnByID
            Return MyBase.Channel.EndCancelTradeFoCshPositionTrnByID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCancelTradeFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As Boolean
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndCancelTradeFoCshPositionTrnByID(result).CancelTradeFoCshPositionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the transaction ID, 1 the key-in user, 2 the key-in time, matching the array
        ''' built in CancelTradeFoCshPositionTrnByIDAsync.
        ''' </summary>
        Private Function OnBeginCancelTradeFoCshPositionTrnByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CashTrnID_cast As String = CType(inValues(0),String)
            Dim v_sKeyInBy_cast As String = CType(inValues(1),String)
            Dim v_dtkeyintime_cast As Date = CType(inValues(2),Date)
            Return Me.BeginCancelTradeFoCshPositionTrnByID(v_CashTrnID_cast, v_sKeyInBy_cast, v_dtkeyintime_cast, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the cancel result as the only element for the completion event.
        ''' </summary>
        Private Function OnEndCancelTradeFoCshPositionTrnByID(ByVal result As System.IAsyncResult) As Object()
            Dim cancelTradeFoCshPositionTrnByIDResult As Boolean = Me.EndCancelTradeFoCshPositionTrnByID(result)
            Return New Object() {cancelTradeFoCshPositionTrnByIDResult}
        End Function
        
        ''' <summary>
        ''' Completion callback for the cancel path; it does nothing unless
        ''' CancelTradeFoCshPositionTrnByIDCompleted has a handler.
        ''' </summary>
        Private Sub OnCancelTradeFoCshPositionTrnByIDCompleted(ByVal state As Object)
            If (Not (Me.CancelTradeFoCshPositionTrnByIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CancelTradeFoCshPositionTrnByIDCompleted(Me, New CancelTradeFoCshPositionTrnByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelTradeFoCshPositionTrnByIDAsync(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date)
            ' Forwards with a Nothing user state.
            Me.CancelTradeFoCshPositionTrnByIDAsync(v_CashTrnID, v_sKeyInBy, v_dtkeyintime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelTradeFoCshPositionTrnByIDAsync(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date, ByVal userState As Object)
            If (Me.onBeginCancelTradeFoCshPositionTrnByIDDelegate Is Nothing) Then
                Me.onBeginCancelTradeFoCshPositionTrnByIDDelegate = AddressOf Me.OnBeginCancelTradeFoCshPositionTrnByID
            End If
            If (Me.onEndCancelTradeFoCshPositionTrnByIDDelegate Is Nothing) Then
                Me.onEndCancelTradeFoCshPositionTrnByIDDelegate = AddressOf Me.OnEndCancelTradeFoCshPositionTrnByID
            End If
            If (Me.onCancelTradeFoCshPositionTrnByIDCompletedDelegate Is Nothing) Then
                Me.onCancelTradeFoCshPositionTrnByIDCompletedDelegate = AddressOf Me.OnCancelTradeFoCshPositionTrnByIDCompleted
            End If
            ' The delegates are built on first use and reused; the three values are boxed in the
            ' order the begin delegate reads them.
            MyBase.InvokeAsync(Me.onBeginCancelTradeFoCshPositionTrnByIDDelegate, New Object() {v_CashTrnID, v_sKeyInBy, v_dtkeyintime}, Me.onEndCancelTradeFoCshPositionTrnByIDDelegate, Me.onCancelTradeFoCshPositionTrnByIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's EditPlacement under a separate name so the public
        ''' EditPlacement can accept the table itself and return a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EditPlacement(ByVal request As PelnoVik.RS_CashService.EditPlacementRequest) As PelnoVik.RS_CashService.EditPlacementResponse Implements PelnoVik.RS_CashService.ICashService.EditPlacement
            Return MyBase.Channel.EditPlacement(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole position table to the service in one request and returns the service's
        ''' Boolean result.
        ''' </summary>
        Public Function EditPlacement(ByVal DT As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.EditPlacementRequest = New PelnoVik.RS_CashService.EditPlacementRequest()
            ' The caller's table instance is placed in the request as given, so it should not be
            ' changed while the call is in progress.
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EditPlacement(inValue).EditPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginEditPlacement(ByVal request As PelnoVik.RS_CashService.EditPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginEditPlacement
            Return MyBase.Channel.BeginEditPlacement(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form of the table edit; finish with EndEditPlacement on this client to read the
        ''' Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEditPlacement(ByVal DT As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.EditPlacementRequest = New PelnoVik.RS_CashService.EditPlacementRequest()
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginEditPlacement(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndEditPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EditPlacementResponse Implements PelnoVik.RS_CashService.ICashService.EndEditPlacement
            Return MyBase.Channel.EndEditPlacement(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEditPlacement(ByVal result As System.IAsyncResult) As Boolean
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndEditPlacement(result).EditPlacementResult
        End Function
        
        ''' <summary>
        ''' The table arrives boxed at index 0 and is cast back to FoCshPositionTrnDataTable before
        ''' the Begin call.
        ''' </summary>
        Private Function OnBeginEditPlacement(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DT_cast As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable = CType(inValues(0),PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable)
            Return Me.BeginEditPlacement(DT_cast, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the Boolean edit result as element 0 of the result array.
        ''' </summary>
        Private Function OnEndEditPlacement(ByVal result As System.IAsyncResult) As Object()
            Dim editPlacementResult As Boolean = Me.EndEditPlacement(result)
            Return New Object() {editPlacementResult}
        End Function
        
        ''' <summary>
        ''' Raises EditPlacementCompleted with the result, error, cancel flag and user state, only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnEditPlacementCompleted(ByVal state As Object)
            If (Not (Me.EditPlacementCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent EditPlacementCompleted(Me, New EditPlacementCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditPlacementAsync(ByVal DT As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable)
            ' Forwards the table with a Nothing user state to the two-argument EditPlacementAsync
            ' overload.
            Me.EditPlacementAsync(DT, Nothing)
        End Sub
        
    End Class
    
End Namespace
