Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Implements the interface member under a different name, so the plain name
        ''' BeginUpdate_FoCshBankDetail stays free for the overload that takes a bare data table. It
        ''' adds no logic: the request goes straight to the channel, and any exception thrown while
        ''' starting the call surfaces here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginUpdate_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdate_FoCshBankDetail
            Return MyBase.Channel.BeginUpdate_FoCshBankDetail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Convenience overload that wraps the table in a fresh request and starts the call. The
        ''' IAsyncResult it returns must later go to EndUpdate_FoCshBankDetail on this same client
        ''' to finish the call and to observe any service error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdate_FoCshBankDetail(ByVal v_DT As Global.DsProCshFo._FoCshBankDetailDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest = New PelnoVik.RS_CashService.Update_FoCshBankDetailRequest()
            inValue.v_DT = v_DT
            ' The cast to the interface is what selects the implementing method above. Under
            ' Option Strict On, the public name here only resolves to the data-table overload, so
            ' passing the request without the cast would not compile.
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdate_FoCshBankDetail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface implementation of the End half. It returns the raw response object, which only
        ''' the forwarding call below consumes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndUpdate_FoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Update_FoCshBankDetailResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdate_FoCshBankDetail
            Return MyBase.Channel.EndUpdate_FoCshBankDetail(result)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginUpdate_FoCshBankDetail. Following the IAsyncResult
        ''' pattern, it waits if the call is still running and rethrows any error raised during it.
        ''' The response is discarded, so a caller learns only whether the update threw.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdate_FoCshBankDetail(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdate_FoCshBankDetail(result)
        End Sub
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. Index 0 must hold the data table because
        ''' Update_FoCshBankDetailAsync packs it there. With Option Strict On the explicit CType is
        ''' required, and it throws InvalidCastException if the array is built with another element
        ''' type.
        ''' </summary>
        Private Function OnBeginUpdate_FoCshBankDetail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As Global.DsProCshFo._FoCshBankDetailDataTable = CType(inValues(0),Global.DsProCshFo._FoCshBankDetailDataTable)
            Return Me.BeginUpdate_FoCshBankDetail(v_DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. Because it returns Nothing instead of an array, the
        ''' completion handler below builds a plain AsyncCompletedEventArgs that carries no results.
        ''' </summary>
        Private Function OnEndUpdate_FoCshBankDetail(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdate_FoCshBankDetail(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts back through the synchronization context
        ''' captured when the call started. The state object is always the
        ''' InvokeAsyncCompletedEventArgs holding the outcome.
        ''' </summary>
        Private Sub OnUpdate_FoCshBankDetailCompleted(ByVal state As Object)
            ' The event is raised only when at least one handler is attached. Otherwise nothing
            ' observes the outcome, including an error from the End call.
            If (Not (Me.Update_FoCshBankDetailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across. A handler can therefore tell
                ' overlapping calls apart by the userState it passed to
                ' Update_FoCshBankDetailAsync.
                RaiseEvent Update_FoCshBankDetailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the update with no user state, so handlers see Nothing in UserState.
        ''' </summary>
        Public Overloads Sub Update_FoCshBankDetailAsync(ByVal v_DT As Global.DsProCshFo._FoCshBankDetailDataTable)
            Me.Update_FoCshBankDetailAsync(v_DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns as soon as InvokeAsync has queued the work, and the
        ''' outcome arrives only through Update_FoCshBankDetailCompleted.
        ''' </summary>
        Public Overloads Sub Update_FoCshBankDetailAsync(ByVal v_DT As Global.DsProCshFo._FoCshBankDetailDataTable, ByVal userState As Object)
            ' Each of the three delegates is built on the first call only and reused by later
            ' calls on this client instance.
            If (Me.onBeginUpdate_FoCshBankDetailDelegate Is Nothing) Then
                Me.onBeginUpdate_FoCshBankDetailDelegate = AddressOf Me.OnBeginUpdate_FoCshBankDetail
            End If
            If (Me.onEndUpdate_FoCshBankDetailDelegate Is Nothing) Then
                Me.onEndUpdate_FoCshBankDetailDelegate = AddressOf Me.OnEndUpdate_FoCshBankDetail
            End If
            If (Me.onUpdate_FoCshBankDetailCompletedDelegate Is Nothing) Then
                Me.onUpdate_FoCshBankDetailCompletedDelegate = AddressOf Me.OnUpdate_FoCshBankDetailCompleted
            End If
            ' The one-element array is the contract with OnBeginUpdate_FoCshBankDetail, which
            ' reads index 0. InvokeAsync runs the begin delegate, calls the end delegate when the
            ' channel completes, and then posts to the completed delegate.
            MyBase.InvokeAsync(Me.onBeginUpdate_FoCshBankDetailDelegate, New Object() {v_DT}, Me.onEndUpdate_FoCshBankDetailDelegate, Me.onUpdate_FoCshBankDetailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public interface implementation that shares its name with the four-argument overload
        ''' below. Overload resolution tells the two apart by the single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest) As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCshFlowByIDDateFundNType
            Return MyBase.Channel.GetCshFlowByIDDateFundNType(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that copies the four arguments into one request, sends it and waits for
        ''' the reply. For example, passing "A", a date, "F" and "T" fills v_sID, v_dtSetDate,
        ''' v_sFund and v_sType in that order.
        ''' </summary>
        Public Function GetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String) As Global.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest = New PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest()
            inValue.v_sID = v_sID
            inValue.v_dtSetDate = v_dtSetDate
            inValue.v_sFund = v_sFund
            inValue.v_sType = v_sType
            ' Routed through the interface so that the request-taking implementation above runs,
            ' not this overload.
            Dim retVal As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCshFlowByIDDateFundNType(inValue)
            ' Only the result table is handed back. Nothing else in the response object is exposed
            ' to the caller.
            Return retVal.GetCshFlowByIDDateFundNTypeResult
        End Function
        
        ''' <summary>
        ''' Starts the query from a prebuilt request. It is Public, so callers may bypass the
        ''' argument-packing overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCshFlowByIDDateFundNType
            Return MyBase.Channel.BeginGetCshFlowByIDDateFundNType(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the same four fields as the blocking overload and starts the call. Pair the
        ''' returned IAsyncResult with EndGetCshFlowByIDDateFundNType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest = New PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest()
            inValue.v_sID = v_sID
            inValue.v_dtSetDate = v_dtSetDate
            inValue.v_sFund = v_sFund
            inValue.v_sType = v_sType
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCshFlowByIDDateFundNType(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface implementation of the End half. It carries a distinct name so the typed End
        ''' overload below can return the table instead of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCshFlowByIDDateFundNType(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCshFlowByIDDateFundNType
            Return MyBase.Channel.EndGetCshFlowByIDDateFundNType(result)
        End Function
        
        ''' <summary>
        ''' Completes the query, waiting if needed, and unwraps the result table. Errors from the
        ''' service call are rethrown here, not in the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshFlowByIDDateFundNType(ByVal result As System.IAsyncResult) As Global.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCshFlowByIDDateFundNType(result)
            Return retVal.GetCshFlowByIDDateFundNTypeResult
        End Function
        
        ''' <summary>
        ''' Unpacks by position: 0 is the id, 1 the date, 2 the fund and 3 the type. This must match
        ''' the array built in GetCshFlowByIDDateFundNTypeAsync, because swapping elements would
        ''' make the Date cast at index 1 fail or silently send strings to the wrong fields.
        ''' </summary>
        Private Function OnBeginGetCshFlowByIDDateFundNType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sID As String = CType(inValues(0),String)
            Dim v_dtSetDate As Date = CType(inValues(1),Date)
            Dim v_sFund As String = CType(inValues(2),String)
            Dim v_sType As String = CType(inValues(3),String)
            Return Me.BeginGetCshFlowByIDDateFundNType(v_sID, v_dtSetDate, v_sFund, v_sType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is wrapped in a one-element array. That array is what InvokeAsync later
        ''' supplies to the completion handler as e.Results.
        ''' </summary>
        Private Function OnEndGetCshFlowByIDDateFundNType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = Me.EndGetCshFlowByIDDateFundNType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same guard as the other completion handlers: no attached handler means the result and
        ''' any error go unobserved.
        ''' </summary>
        Private Sub OnGetCshFlowByIDDateFundNTypeCompleted(ByVal state As Object)
            If (Not (Me.GetCshFlowByIDDateFundNTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                ' Unlike the update operations, this event carries e.Results, so handlers receive
                ' the returned table through GetCshFlowByIDDateFundNTypeCompletedEventArgs.
                RaiseEvent GetCshFlowByIDDateFundNTypeCompleted(Me, New PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetCshFlowByIDDateFundNTypeAsync(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String)
            Me.GetCshFlowByIDDateFundNTypeAsync(v_sID, v_dtSetDate, v_sFund, v_sType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking query whose four arguments travel to OnBeginGetCshFlowByIDDateFundNType
        ''' inside one Object() array.
        ''' </summary>
        Public Overloads Sub GetCshFlowByIDDateFundNTypeAsync(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String, ByVal userState As Object)
            If (Me.onBeginGetCshFlowByIDDateFundNTypeDelegate Is Nothing) Then
                Me.onBeginGetCshFlowByIDDateFundNTypeDelegate = AddressOf Me.OnBeginGetCshFlowByIDDateFundNType
            End If
            If (Me.onEndGetCshFlowByIDDateFundNTypeDelegate Is Nothing) Then
                Me.onEndGetCshFlowByIDDateFundNTypeDelegate = AddressOf Me.OnEndGetCshFlowByIDDateFundNType
            End If
            If (Me.onGetCshFlowByIDDateFundNTypeCompletedDelegate Is Nothing) Then
                Me.onGetCshFlowByIDDateFundNTypeCompletedDelegate = AddressOf Me.OnGetCshFlowByIDDateFundNTypeCompleted
            End If
            ' Array order id, date, fund, type is the positional contract that
            ' OnBeginGetCshFlowByIDDateFundNType relies on. The Date is boxed here and unboxed
            ' there.
            MyBase.InvokeAsync(Me.onBeginGetCshFlowByIDDateFundNTypeDelegate, New Object() {v_sID, v_dtSetDate, v_sFund, v_sType}, Me.onEndGetCshFlowByIDDateFundNTypeDelegate, Me.onGetCshFlowByIDDateFundNTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the request for a breach lookup to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_GetFoCshTranByBreachID(ByVal request As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest) As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetFoCshTranByBreachID
            Return MyBase.Channel.GetFoCshTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Blocking lookup by v_sBreachID. The id is passed through as is, with no check for
        ''' Nothing or empty here.
        ''' </summary>
        Public Function GetFoCshTranByBreachID(ByVal v_sBreachID As String) As Global.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest = New PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetFoCshTranByBreachID(inValue)
            ' Returns the FoCshPositionTrn table from the response. It is the same table type that
            ' UpdateFoCshPositionTrn and EditPlacementOmnibus accept.
            Return retVal.GetFoCshTranByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Interface implementation of the Begin half, renamed so the string-taking overload below
        ''' can use the plain name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginGetFoCshTranByBreachID(ByVal request As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetFoCshTranByBreachID
            Return MyBase.Channel.BeginGetFoCshTranByBreachID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the id in a request and starts the call. Finish it with EndGetFoCshTranByBreachID
        ''' using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshTranByBreachID(ByVal v_sBreachID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest = New PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetFoCshTranByBreachID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response, which the typed End overload below unwraps.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetFoCshTranByBreachID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetFoCshTranByBreachID
            Return MyBase.Channel.EndGetFoCshTranByBreachID(result)
        End Function
        
        ''' <summary>
        ''' Waits for completion, rethrows any call error and returns just the result table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoCshTranByBreachID(ByVal result As System.IAsyncResult) As Global.DsProCshFo.FoCshPositionTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetFoCshTranByBreachID(result)
            Return retVal.GetFoCshTranByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Reads the id from index 0, the only element GetFoCshTranByBreachIDAsync packs.
        ''' </summary>
        Private Function OnBeginGetFoCshTranByBreachID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sBreachID As String = CType(inValues(0),String)
            Return Me.BeginGetFoCshTranByBreachID(v_sBreachID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element array becomes e.Results for the completion handler.
        ''' </summary>
        Private Function OnEndGetFoCshTranByBreachID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshFo.FoCshPositionTrnDataTable = Me.EndGetFoCshTranByBreachID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetFoCshTranByBreachIDCompleted only when it has subscribers, and passes
        ''' e.Results along so handlers get the table.
        ''' </summary>
        Private Sub OnGetFoCshTranByBreachIDCompleted(ByVal state As Object)
            If (Not (Me.GetFoCshTranByBreachIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoCshTranByBreachIDCompleted(Me, New PelnoVik.RS_CashService.GetFoCshTranByBreachIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the lookup without a user state.
        ''' </summary>
        Public Overloads Sub GetFoCshTranByBreachIDAsync(ByVal v_sBreachID As String)
            Me.GetFoCshTranByBreachIDAsync(v_sBreachID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three breach-lookup delegates, then queues the call. It returns at
        ''' once.
        ''' </summary>
        Public Overloads Sub GetFoCshTranByBreachIDAsync(ByVal v_sBreachID As String, ByVal userState As Object)
            If (Me.onBeginGetFoCshTranByBreachIDDelegate Is Nothing) Then
                Me.onBeginGetFoCshTranByBreachIDDelegate = AddressOf Me.OnBeginGetFoCshTranByBreachID
            End If
            If (Me.onEndGetFoCshTranByBreachIDDelegate Is Nothing) Then
                Me.onEndGetFoCshTranByBreachIDDelegate = AddressOf Me.OnEndGetFoCshTranByBreachID
            End If
            If (Me.onGetFoCshTranByBreachIDCompletedDelegate Is Nothing) Then
                Me.onGetFoCshTranByBreachIDCompletedDelegate = AddressOf Me.OnGetFoCshTranByBreachIDCompleted
            End If
            ' Packs the id at index 0 for OnBeginGetFoCshTranByBreachID.
            MyBase.InvokeAsync(Me.onBeginGetFoCshTranByBreachIDDelegate, New Object() {v_sBreachID}, Me.onEndGetFoCshTranByBreachIDDelegate, Me.onGetFoCshTranByBreachIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the update request to the channel and returns its response to the caller of the
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_UpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest) As PelnoVik.RS_CashService.UpdateFoCshPositionTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.UpdateFoCshPositionTrn
            Return MyBase.Channel.UpdateFoCshPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Blocking update. The response is not read, so success shows only as the absence of an
        ''' exception.
        ''' </summary>
        Public Sub UpdateFoCshPositionTrn(ByVal v_DT As Global.DsProCshFo.FoCshPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest = New PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest()
            inValue.v_DT = v_DT
            ' The interface call's return value is ignored on purpose in this Sub.
            CType(Me,PelnoVik.RS_CashService.ISysaVelService).UpdateFoCshPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed Begin implementation that leaves the plain name to the table-taking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginUpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdateFoCshPositionTrn
            Return MyBase.Channel.BeginUpdateFoCshPositionTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table and starts the update. The returned IAsyncResult must be passed to
        ''' EndUpdateFoCshPositionTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoCshPositionTrn(ByVal v_DT As Global.DsProCshFo.FoCshPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest = New PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest()
            inValue.v_DT = v_DT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdateFoCshPositionTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw update response, which the Sub below discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndUpdateFoCshPositionTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFoCshPositionTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdateFoCshPositionTrn
            Return MyBase.Channel.EndUpdateFoCshPositionTrn(result)
        End Function
        
        ''' <summary>
        ''' Completes the update, waiting if still running, and surfaces any error. There is no
        ''' return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateFoCshPositionTrn(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdateFoCshPositionTrn(result)
        End Sub
        
        ''' <summary>
        ''' Expects the table at index 0, as packed by UpdateFoCshPositionTrnAsync.
        ''' </summary>
        Private Function OnBeginUpdateFoCshPositionTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As Global.DsProCshFo.FoCshPositionTrnDataTable = CType(inValues(0),Global.DsProCshFo.FoCshPositionTrnDataTable)
            Return Me.BeginUpdateFoCshPositionTrn(v_DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing, so the completion event for this update carries no results.
        ''' </summary>
        Private Function OnEndUpdateFoCshPositionTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateFoCshPositionTrn(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Fires UpdateFoCshPositionTrnCompleted only for attached handlers. Check Error in the
        ''' handler, because failures arrive there and are not thrown.
        ''' </summary>
        Private Sub OnUpdateFoCshPositionTrnCompleted(ByVal state As Object)
            If (Not (Me.UpdateFoCshPositionTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs is enough because OnEndUpdateFoCshPositionTrn
                ' produced no results.
                RaiseEvent UpdateFoCshPositionTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the update without a user state.
        ''' </summary>
        Public Overloads Sub UpdateFoCshPositionTrnAsync(ByVal v_DT As Global.DsProCshFo.FoCshPositionTrnDataTable)
            Me.UpdateFoCshPositionTrnAsync(v_DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three update delegates on first use, then hands the work to InvokeAsync and
        ''' returns immediately.
        ''' </summary>
        Public Overloads Sub UpdateFoCshPositionTrnAsync(ByVal v_DT As Global.DsProCshFo.FoCshPositionTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateFoCshPositionTrnDelegate Is Nothing) Then
                Me.onBeginUpdateFoCshPositionTrnDelegate = AddressOf Me.OnBeginUpdateFoCshPositionTrn
            End If
            If (Me.onEndUpdateFoCshPositionTrnDelegate Is Nothing) Then
                Me.onEndUpdateFoCshPositionTrnDelegate = AddressOf Me.OnEndUpdateFoCshPositionTrn
            End If
            If (Me.onUpdateFoCshPositionTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateFoCshPositionTrnCompletedDelegate = AddressOf Me.OnUpdateFoCshPositionTrnCompleted
            End If
            ' The table sits alone at index 0 of the argument array.
            MyBase.InvokeAsync(Me.onBeginUpdateFoCshPositionTrnDelegate, New Object() {v_DT}, Me.onEndUpdateFoCshPositionTrnDelegate, Me.onUpdateFoCshPositionTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public interface implementation sharing its name with the two-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest) As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetFoCshPositionTrnTranApproval
            Return MyBase.Channel.GetFoCshPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Blocking query keyed by v_sCAClass and v_dtTradeDate. It returns the FoCshPositionTrn
        ''' table from the response.
        ''' </summary>
        Public Function GetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As Global.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest = New PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            ' Casting to the interface selects the request-taking implementation, not this
            ' overload.
            Dim retVal As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetFoCshPositionTrnTranApproval(inValue)
            Return retVal.GetFoCshPositionTrnTranApprovalResult
        End Function
        
        ''' <summary>
        ''' Starts the query from a prebuilt request, forwarding directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetFoCshPositionTrnTranApproval
            Return MyBase.Channel.BeginGetFoCshPositionTrnTranApproval(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies class and trade date into a request and starts the call. Complete it with
        ''' EndGetFoCshPositionTrnTranApproval.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest = New PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetFoCshPositionTrnTranApproval(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the raw response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetFoCshPositionTrnTranApproval(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetFoCshPositionTrnTranApproval
            Return MyBase.Channel.EndGetFoCshPositionTrnTranApproval(result)
        End Function
        
        ''' <summary>
        ''' Waits for the query, rethrows any error, and unwraps the result table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoCshPositionTrnTranApproval(ByVal result As System.IAsyncResult) As Global.DsProCshFo.FoCshPositionTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetFoCshPositionTrnTranApproval(result)
            Return retVal.GetFoCshPositionTrnTranApprovalResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the class string and index 1 the trade date, matching
        ''' GetFoCshPositionTrnTranApprovalAsync. A different order makes the Date cast throw.
        ''' </summary>
        Private Function OnBeginGetFoCshPositionTrnTranApproval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sCAClass As String = CType(inValues(0),String)
            Dim v_dtTradeDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetFoCshPositionTrnTranApproval(v_sCAClass, v_dtTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is returned in a one-element array that InvokeAsync passes on as e.Results.
        ''' </summary>
        Private Function OnEndGetFoCshPositionTrnTranApproval(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.DsProCshFo.FoCshPositionTrnDataTable = Me.EndGetFoCshPositionTrnTranApproval(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetFoCshPositionTrnTranApprovalCompleted with the results, error, cancellation
        ''' flag and user state, and only when subscribed.
        ''' </summary>
        Private Sub OnGetFoCshPositionTrnTranApprovalCompleted(ByVal state As Object)
            If (Not (Me.GetFoCshPositionTrnTranApprovalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoCshPositionTrnTranApprovalCompleted(Me, New PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the query with no user state.
        ''' </summary>
        Public Overloads Sub GetFoCshPositionTrnTranApprovalAsync(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date)
            Me.GetFoCshPositionTrnTranApprovalAsync(v_sCAClass, v_dtTradeDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then queues the query without blocking.
        ''' </summary>
        Public Overloads Sub GetFoCshPositionTrnTranApprovalAsync(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginGetFoCshPositionTrnTranApprovalDelegate Is Nothing) Then
                Me.onBeginGetFoCshPositionTrnTranApprovalDelegate = AddressOf Me.OnBeginGetFoCshPositionTrnTranApproval
            End If
            If (Me.onEndGetFoCshPositionTrnTranApprovalDelegate Is Nothing) Then
                Me.onEndGetFoCshPositionTrnTranApprovalDelegate = AddressOf Me.OnEndGetFoCshPositionTrnTranApproval
            End If
            If (Me.onGetFoCshPositionTrnTranApprovalCompletedDelegate Is Nothing) Then
                Me.onGetFoCshPositionTrnTranApprovalCompletedDelegate = AddressOf Me.OnGetFoCshPositionTrnTranApprovalCompleted
            End If
            ' Array order class then date is the positional contract read by
            ' OnBeginGetFoCshPositionTrnTranApproval.
            MyBase.InvokeAsync(Me.onBeginGetFoCshPositionTrnTranApprovalDelegate, New Object() {v_sCAClass, v_dtTradeDate}, Me.onEndGetFoCshPositionTrnTranApprovalDelegate, Me.onGetFoCshPositionTrnTranApprovalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the edit request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EditPlacementOmnibus(ByVal request As PelnoVik.RS_CashService.EditPlacementOmnibusRequest) As PelnoVik.RS_CashService.EditPlacementOmnibusResponse Implements PelnoVik.RS_CashService.ISysaVelService.EditPlacementOmnibus
            Return MyBase.Channel.EditPlacementOmnibus(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that wraps the table in a request whose field is DT rather than v_DT. It
        ''' returns the Boolean the service reports.
        ''' </summary>
        Public Function EditPlacementOmnibus(ByVal DT As Global.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.EditPlacementOmnibusRequest = New PelnoVik.RS_CashService.EditPlacementOmnibusRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CashService.EditPlacementOmnibusResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EditPlacementOmnibus(inValue)
            ' The Boolean comes straight from the response's result member. This overload adds no
            ' meaning to True or False beyond passing it on.
            Return retVal.EditPlacementOmnibusResult
        End Function
        
        ''' <summary>
        ''' Begin implementation for the edit, renamed like the other Begin members and forwarding
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginEditPlacementOmnibus(ByVal request As PelnoVik.RS_CashService.EditPlacementOmnibusRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginEditPlacementOmnibus
            Return MyBase.Channel.BeginEditPlacementOmnibus(request, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
