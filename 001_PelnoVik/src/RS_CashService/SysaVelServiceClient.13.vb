' Wraps a cash-service contract over a WCF ClientBase channel and offers each operation in up to
' three call styles that all go through the same contract members. The members marked Implements
' take and return typed request and response messages and pass them straight to the channel. The
' friendlier overloads copy loose arguments into a new request object, call through the interface,
' and unwrap the single result field. The event-based *Async methods give ClientBase.InvokeAsync a
' begin, an end and a completed delegate, each cached on first use, so Begin*, then End*, then the
' *Completed event run in that order. The positional Object array built in each *Async method is
' the only link to its OnBegin* unpacker, so both must list the arguments in the same order.
Option Strict On
Option Explicit On


Namespace RS_CashService
	
	Partial Public Class SysaVelServiceClient
		Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
		Implements PelnoVik.RS_CashService.ISysaVelService
		
		''' <summary>
		''' Starts the placement edit without blocking. The returned IAsyncResult must later go to
		''' EndEditPlacementOmnibus on this same client to collect the Boolean outcome. callback and
		''' asyncState are passed unchanged to the contract member.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginEditPlacementOmnibus(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			' A fresh request object is built for every call, so two overlapping calls never write
			' into the same message.
			Dim inValue As PelnoVik.RS_CashService.EditPlacementOmnibusRequest = New PelnoVik.RS_CashService.EditPlacementOmnibusRequest()
			inValue.DT = DT
			' Calling through ISysaVelService reaches the member that implements the contract.
			' The table travels inside the request message, not as a bare argument.
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginEditPlacementOmnibus(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Contract side of the end call: it returns the whole response message from the channel.
		''' Me.Channel here and MyBase.Channel elsewhere name the same ClientBase channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndEditPlacementOmnibus(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EditPlacementOmnibusResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndEditPlacementOmnibus
			Return Me.Channel.EndEditPlacementOmnibus(result)
		End Function
		
		''' <summary>
		''' Ends the edit and returns only the Boolean result field of the response. The argument
		''' must be the IAsyncResult returned by BeginEditPlacementOmnibus.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EndEditPlacementOmnibus(ByVal result As System.IAsyncResult) As Boolean
			' If the operation failed, the contract End call raises the exception here, before the
			' result field is read, so callers get an exception instead of a False.
			Dim retVal As PelnoVik.RS_CashService.EditPlacementOmnibusResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndEditPlacementOmnibus(result)
			Return retVal.EditPlacementOmnibusResult
		End Function
		
		''' <summary>
		''' Begin delegate given to InvokeAsync. inValues is the array built in
		''' EditPlacementOmnibusAsync, so index 0 holds the table. A Nothing table passes the cast
		''' unchanged, but an object of another type fails the cast.
		''' </summary>
		Private Function OnBeginEditPlacementOmnibus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim DT As DsProCshFo.FoCshPositionTrnDataTable = CType(inValues(0),DsProCshFo.FoCshPositionTrnDataTable)
			Return Me.BeginEditPlacementOmnibus(DT,callback,asyncState)
		End Function
		
		''' <summary>
		''' End delegate for InvokeAsync. It boxes the Boolean into a one-element array, which
		''' ClientBase then supplies as e.Results to the completed delegate.
		''' </summary>
		Private Function OnEndEditPlacementOmnibus(ByVal result As System.IAsyncResult) As Object()
			Dim retVal As Boolean = Me.EndEditPlacementOmnibus(result)
			Return New Object() {retVal}
		End Function
		
		''' <summary>
		''' Completed delegate, called with the InvokeAsyncCompletedEventArgs from ClientBase as
		''' state. EditPlacementOmnibusCompletedEvent is the hidden backing field VB creates for the
		''' event, so the check skips the cast and the args allocation when no handler is attached.
		''' </summary>
		Private Sub OnEditPlacementOmnibusCompleted(ByVal state As Object)
			If (Not (Me.EditPlacementOmnibusCompletedEvent) Is Nothing) Then
				Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
				' Results, Error, Cancelled and UserState are copied into the operation-specific
				' args. When the call failed, e.Error carries the exception captured by
				' InvokeAsync, and nothing is thrown on this path.
				RaiseEvent EditPlacementOmnibusCompleted(Me, New EditPlacementOmnibusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
			End If
		End Sub
		
		''' <summary>
		''' Overload without user state. It passes Nothing, so handlers see UserState as Nothing.
		''' </summary>
		Public Overloads Sub EditPlacementOmnibusAsync(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable)
			Me.EditPlacementOmnibusAsync(DT, Nothing)
		End Sub
		
		''' <summary>
		''' Each of the three delegates is created on the first call and kept in a field, so later
		''' calls on the same client reuse them instead of allocating new ones.
		''' </summary>
		Public Overloads Sub EditPlacementOmnibusAsync(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable, ByVal userState As Object)
			If (Me.onBeginEditPlacementOmnibusDelegate Is Nothing) Then
				Me.onBeginEditPlacementOmnibusDelegate = AddressOf Me.OnBeginEditPlacementOmnibus
			End If
			If (Me.onEndEditPlacementOmnibusDelegate Is Nothing) Then
				Me.onEndEditPlacementOmnibusDelegate = AddressOf Me.OnEndEditPlacementOmnibus
			End If
			If (Me.onEditPlacementOmnibusCompletedDelegate Is Nothing) Then
				Me.onEditPlacementOmnibusCompletedDelegate = AddressOf Me.OnEditPlacementOmnibusCompleted
			End If
			' OnBeginEditPlacementOmnibus reads this one-element array at index 0. userState
			' travels to the completed event so a caller can tell overlapping calls apart.
			Me.InvokeAsync(Me.onBeginEditPlacementOmnibusDelegate, New Object() {DT}, Me.onEndEditPlacementOmnibusDelegate, Me.onEditPlacementOmnibusCompletedDelegate, userState)
		End Sub
		
		''' <summary>
		''' Contract member for the upload. It forwards the request message to the channel
		''' unchanged, and the loose-argument overload below reaches it through the interface cast.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UploadCashPoolFund(ByVal request As PelnoVik.RS_CashService.UploadCashPoolFundRequest) As PelnoVik.RS_CashService.UploadCashPoolFundResponse Implements PelnoVik.RS_CashService.ISysaVelService.UploadCashPoolFund
			Return MyBase.Channel.UploadCashPoolFund(request)
		End Function
		
		''' <summary>
		''' Synchronous upload. It copies the six arguments one-to-one into request fields, blocks
		''' on the service call, and returns only the Boolean result field of the response.
		''' </summary>
		Public Function UploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable) As Boolean
			Dim inValue As PelnoVik.RS_CashService.UploadCashPoolFundRequest = New PelnoVik.RS_CashService.UploadCashPoolFundRequest()
			inValue.v_totalCashAvailable = v_totalCashAvailable
			inValue.v_totalUnit = v_totalUnit
			inValue.v_poolFundCode = v_poolFundCode
			inValue.v_FundPrice = v_FundPrice
			inValue.v_PricingCurrency = v_PricingCurrency
			inValue.v_DT = v_DT
			' The cast to the interface selects the Implements member, not this overload, so the
			' call goes to the channel and does not recurse.
			Dim retVal As PelnoVik.RS_CashService.UploadCashPoolFundResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UploadCashPoolFund(inValue)
			Return retVal.UploadCashPoolFundResult
		End Function
		
		''' <summary>
		''' Contract Begin member. It hands request, callback and asyncState to the channel and
		''' returns the channel's IAsyncResult unchanged.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginUploadCashPoolFund(ByVal request As PelnoVik.RS_CashService.UploadCashPoolFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUploadCashPoolFund
			Return MyBase.Channel.BeginUploadCashPoolFund(request, callback, asyncState)
		End Function
		
		''' <summary>
		''' Non-blocking form of the upload. It fills the same six request fields as the synchronous
		''' overload, then starts the contract call; its result must be paired with
		''' EndUploadCashPoolFund.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginUploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim inValue As PelnoVik.RS_CashService.UploadCashPoolFundRequest = New PelnoVik.RS_CashService.UploadCashPoolFundRequest()
			inValue.v_totalCashAvailable = v_totalCashAvailable
			inValue.v_totalUnit = v_totalUnit
			inValue.v_poolFundCode = v_poolFundCode
			inValue.v_FundPrice = v_FundPrice
			inValue.v_PricingCurrency = v_PricingCurrency
			inValue.v_DT = v_DT
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUploadCashPoolFund(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Returns the full response message; EndUploadCashPoolFund below extracts the Boolean from
		''' it.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndUploadCashPoolFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadCashPoolFundResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUploadCashPoolFund
			Return MyBase.Channel.EndUploadCashPoolFund(result)
		End Function
		
		''' <summary>
		''' Ends the upload and returns just the Boolean result field. The IAsyncResult must come
		''' from BeginUploadCashPoolFund on this client, and a failed operation raises its exception
		''' here.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EndUploadCashPoolFund(ByVal result As System.IAsyncResult) As Boolean
			Dim retVal As PelnoVik.RS_CashService.UploadCashPoolFundResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUploadCashPoolFund(result)
			Return retVal.UploadCashPoolFundResult
		End Function
		
		''' <summary>
		''' Reads the argument array by position, in the order UploadCashPoolFundAsync builds it: 0
		''' v_totalCashAvailable, 1 v_totalUnit, 2 v_poolFundCode, 3 v_FundPrice, 4
		''' v_PricingCurrency, 5 v_DT.
		''' </summary>
		Private Function OnBeginUploadCashPoolFund(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			' Example: UploadCashPoolFundAsync(1000.0, 40.0, code, 25.0, currency, table) builds
			' {1000.0, 40.0, code, 25.0, currency, table}. This line then reads 1000.0, the next
			' reads 40.0, and inValues(3) gives v_FundPrice 25.0. Swapping two entries in either
			' place passes the wrong values or fails at a cast.
			Dim v_totalCashAvailable As Double = CType(inValues(0),Double)
			Dim v_totalUnit As Double = CType(inValues(1),Double)
			Dim v_poolFundCode As String = CType(inValues(2),String)
			Dim v_FundPrice As Double = CType(inValues(3),Double)
			Dim v_PricingCurrency As String = CType(inValues(4),String)
			Dim v_DT As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
			Return Me.BeginUploadCashPoolFund(v_totalCashAvailable, v_totalUnit, v_poolFundCode, v_FundPrice, v_PricingCurrency, v_DT, callback, asyncState)
		End Function
		
		''' <summary>
		''' Boxes the Boolean result into a one-element array, which InvokeAsync passes to the
		''' completed delegate as Results.
		''' </summary>
		Private Function OnEndUploadCashPoolFund(ByVal result As System.IAsyncResult) As Object()
			Dim retVal As Boolean = Me.EndUploadCashPoolFund(result)
			Return New Object() {retVal}
		End Function
		
		''' <summary>
		''' Raises UploadCashPoolFundCompleted only when a handler is attached. The state object is
		''' cast to the InvokeAsyncCompletedEventArgs that InvokeAsync produces.
		''' </summary>
		Private Sub OnUploadCashPoolFundCompleted(ByVal state As Object)
			If (Not (Me.UploadCashPoolFundCompletedEvent) Is Nothing) Then
				Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
				RaiseEvent UploadCashPoolFundCompleted(Me, New UploadCashPoolFundCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
			End If
		End Sub
		
		''' <summary>
		''' Overload without user state; it forwards Nothing as userState.
		''' </summary>
		Public Overloads Sub UploadCashPoolFundAsync(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable)
			Me.UploadCashPoolFundAsync(v_totalCashAvailable, v_totalUnit, v_poolFundCode, v_FundPrice, v_PricingCurrency, v_DT, Nothing)
		End Sub
		
		''' <summary>
		''' Creates and caches the begin, end and completed delegates on first use, then starts the
		''' call. The Sub returns nothing; the outcome arrives through the
		''' UploadCashPoolFundCompleted event.
		''' </summary>
		Public Overloads Sub UploadCashPoolFundAsync(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable, ByVal userState As Object)
			If (Me.onBeginUploadCashPoolFundDelegate Is Nothing) Then
				Me.onBeginUploadCashPoolFundDelegate = AddressOf Me.OnBeginUploadCashPoolFund
			End If
			If (Me.onEndUploadCashPoolFundDelegate Is Nothing) Then
				Me.onEndUploadCashPoolFundDelegate = AddressOf Me.OnEndUploadCashPoolFund
			End If
			If (Me.onUploadCashPoolFundCompletedDelegate Is Nothing) Then
				Me.onUploadCashPoolFundCompletedDelegate = AddressOf Me.OnUploadCashPoolFundCompleted
			End If
			' The order of this array must stay in step with the indexes read in
			' OnBeginUploadCashPoolFund.
			Me.InvokeAsync(Me.onBeginUploadCashPoolFundDelegate, New Object() {v_totalCashAvailable, v_totalUnit, v_poolFundCode, v_FundPrice, v_PricingCurrency, v_DT}, Me.onEndUploadCashPoolFundDelegate, Me.onUploadCashPoolFundCompletedDelegate, userState)
		End Sub
		
		''' <summary>
		''' Contract member for the placement query. It forwards the request message to the channel
		''' and returns the response message.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_GetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest) As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetAllPlacementExceptCbyFundGrpCode
			Return MyBase.Channel.GetAllPlacementExceptCbyFundGrpCode(request)
		End Function
		
		''' <summary>
		''' Synchronous query by fund group code. It wraps v_sFundGrpCode in a request, calls the
		''' contract, and returns the typed table held in the result field.
		''' </summary>
		Public Function GetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String) As DsProCshFo.FoCshPositionTrnDataTable
			Dim inValue As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest = New PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest()
			inValue.v_sFundGrpCode = v_sFundGrpCode
			Dim retVal As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetAllPlacementExceptCbyFundGrpCode(inValue)
			Return retVal.GetAllPlacementExceptCbyFundGrpCodeResult
		End Function
		
		''' <summary>
		''' Contract Begin member for the query. It passes request, callback and asyncState straight
		''' to the channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_BeginGetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetAllPlacementExceptCbyFundGrpCode
			Return MyBase.Channel.BeginGetAllPlacementExceptCbyFundGrpCode(request, callback, asyncState)
		End Function
		
		''' <summary>
		''' Starts the query without blocking; collect the table with
		''' EndGetAllPlacementExceptCbyFundGrpCode on the returned IAsyncResult.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginGetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim inValue As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest = New PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest()
			inValue.v_sFundGrpCode = v_sFundGrpCode
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetAllPlacementExceptCbyFundGrpCode(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Returns the whole response message; the overload below pulls the table out of it.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndGetAllPlacementExceptCbyFundGrpCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetAllPlacementExceptCbyFundGrpCode
			Return MyBase.Channel.EndGetAllPlacementExceptCbyFundGrpCode(result)
		End Function
		
		''' <summary>
		''' Returns only the table from the response message. A failed operation raises its
		''' exception here, not at Begin.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EndGetAllPlacementExceptCbyFundGrpCode(ByVal result As System.IAsyncResult) As DsProCshFo.FoCshPositionTrnDataTable
			Dim retVal As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetAllPlacementExceptCbyFundGrpCode(result)
			Return retVal.GetAllPlacementExceptCbyFundGrpCodeResult
		End Function
		
		''' <summary>
		''' Index 0 holds the v_sFundGrpCode value placed there by
		''' GetAllPlacementExceptCbyFundGrpCodeAsync.
		''' </summary>
		Private Function OnBeginGetAllPlacementExceptCbyFundGrpCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim v_sFundGrpCode As String = CType(inValues(0),String)
			Return Me.BeginGetAllPlacementExceptCbyFundGrpCode(v_sFundGrpCode, callback, asyncState)
		End Function
		
		''' <summary>
		''' The table becomes the single entry of Results, which the completed delegate copies into
		''' its event args.
		''' </summary>
		Private Function OnEndGetAllPlacementExceptCbyFundGrpCode(ByVal result As System.IAsyncResult) As Object()
			Dim retVal As DsProCshFo.FoCshPositionTrnDataTable = Me.EndGetAllPlacementExceptCbyFundGrpCode(result)
			Return New Object() {retVal}
		End Function
		
		''' <summary>
		''' Fires the completed event only if a handler is attached. The args copy Results, Error,
		''' Cancelled and UserState from the InvokeAsync completion.
		''' </summary>
		Private Sub OnGetAllPlacementExceptCbyFundGrpCodeCompleted(ByVal state As Object)
			If (Not (Me.GetAllPlacementExceptCbyFundGrpCodeCompletedEvent) Is Nothing) Then
				Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
				RaiseEvent GetAllPlacementExceptCbyFundGrpCodeCompleted(Me, New GetAllPlacementExceptCbyFundGrpCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
			End If
		End Sub
		
		''' <summary>
		''' Overload without user state; it forwards Nothing.
		''' </summary>
		Public Overloads Sub GetAllPlacementExceptCbyFundGrpCodeAsync(ByVal v_sFundGrpCode As String)
			Me.GetAllPlacementExceptCbyFundGrpCodeAsync(v_sFundGrpCode, Nothing)
		End Sub
		
		''' <summary>
		''' The delegates are created once per client and reused. The code travels as the only
		''' element of the argument array.
		''' </summary>
		Public Overloads Sub GetAllPlacementExceptCbyFundGrpCodeAsync(ByVal v_sFundGrpCode As String, ByVal userState As Object)
			If (Me.onBeginGetAllPlacementExceptCbyFundGrpCodeDelegate Is Nothing) Then
				Me.onBeginGetAllPlacementExceptCbyFundGrpCodeDelegate = AddressOf Me.OnBeginGetAllPlacementExceptCbyFundGrpCode
			End If
			If (Me.onEndGetAllPlacementExceptCbyFundGrpCodeDelegate Is Nothing) Then
				Me.onEndGetAllPlacementExceptCbyFundGrpCodeDelegate = AddressOf Me.OnEndGetAllPlacementExceptCbyFundGrpCode
			End If
			If (Me.onGetAllPlacementExceptCbyFundGrpCodeCompletedDelegate Is Nothing) Then
				Me.onGetAllPlacementExceptCbyFundGrpCodeCompletedDelegate = AddressOf Me.OnGetAllPlacementExceptCbyFundGrpCodeCompleted
			End If
			Me.InvokeAsync(Me.onBeginGetAllPlacementExceptCbyFundGrpCodeDelegate, New Object() {v_sFundGrpCode}, Me.onEndGetAllPlacementExceptCbyFundGrpCodeDelegate, Me.onGetAllPlacementExceptCbyFundGrpCodeCompletedDelegate, userState)
		End Sub
		
		''' <summary>
		''' Contract member for reading buffer settings. It forwards the request message to the
		''' channel as given.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetFoCshBufferSetting(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest) As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetFoCshBufferSetting
			Return MyBase.Channel.GetFoCshBufferSetting(request)
		End Function
		
		''' <summary>
		''' Parameterless synchronous read. It sends a new request with no fields assigned and
		''' returns the typed table from the result field.
		''' </summary>
		Public Function GetFoCshBufferSetting() As DsProCshFo.FoCshBufferSettingCalsavoDataTable
			Dim inValue As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest = New PelnoVik.RS_CashService.GetFoCshBufferSettingRequest()
			Dim retVal As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetFoCshBufferSetting(inValue)
			Return retVal.GetFoCshBufferSettingResult
		End Function
		
		''' <summary>
		''' Contract Begin member for the read. It passes request, callback and asyncState to the
		''' channel unchanged.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginGetFoCshBufferSetting(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetFoCshBufferSetting
			Return MyBase.Channel.BeginGetFoCshBufferSetting(request, callback, asyncState)
		End Function
		
		''' <summary>
		''' Begin overload without operation arguments: only callback and asyncState are supplied,
		''' and a fresh request is sent with no fields set.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginGetFoCshBufferSetting(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim inValue As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest = New PelnoVik.RS_CashService.GetFoCshBufferSettingRequest()
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetFoCshBufferSetting(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Returns the whole response message for the read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndGetFoCshBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetFoCshBufferSetting
			Return MyBase.Channel.EndGetFoCshBufferSetting(result)
		End Function
		
		''' <summary>
		''' Unwraps the buffer-setting table from the response. It must be given the IAsyncResult
		''' returned by BeginGetFoCshBufferSetting.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EndGetFoCshBufferSetting(ByVal result As System.IAsyncResult) As DsProCshFo.FoCshBufferSettingCalsavoDataTable
			Dim retVal As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetFoCshBufferSetting(result)
			Return retVal.GetFoCshBufferSettingResult
		End Function
		
		''' <summary>
		''' inValues is never read here, which is why GetFoCshBufferSettingAsync can pass Nothing
		''' instead of an array.
		''' </summary>
		Private Function OnBeginGetFoCshBufferSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Return Me.BeginGetFoCshBufferSetting(callback, asyncState)
		End Function
		
		''' <summary>
		''' Wraps the table as the single element of Results for the completed delegate.
		''' </summary>
		Private Function OnEndGetFoCshBufferSetting(ByVal result As System.IAsyncResult) As Object()
			Dim retVal As DsProCshFo.FoCshBufferSettingCalsavoDataTable = Me.EndGetFoCshBufferSetting(result)
			Return New Object() {retVal}
		End Function
		
		''' <summary>
		''' Raises GetFoCshBufferSettingCompleted only when a handler is attached, copying Results,
		''' Error, Cancelled and UserState into its args.
		''' </summary>
		Private Sub OnGetFoCshBufferSettingCompleted(ByVal state As Object)
			If (Not (Me.GetFoCshBufferSettingCompletedEvent) Is Nothing) Then
				Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
				RaiseEvent GetFoCshBufferSettingCompleted(Me, New GetFoCshBufferSettingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
			End If
		End Sub
		
		''' <summary>
		''' Overload without user state; it forwards Nothing.
		''' </summary>
		Public Overloads Sub GetFoCshBufferSettingAsync()
			Me.GetFoCshBufferSettingAsync(Nothing)
		End Sub
		
		''' <summary>
		''' Caches the three delegates on first use, like the other *Async methods, so repeated
		''' reads reuse them.
		''' </summary>
		Public Overloads Sub GetFoCshBufferSettingAsync(ByVal userState As Object)
			If (Me.onBeginGetFoCshBufferSettingDelegate Is Nothing) Then
				Me.onBeginGetFoCshBufferSettingDelegate = AddressOf Me.OnBeginGetFoCshBufferSetting
			End If
			If (Me.onEndGetFoCshBufferSettingDelegate Is Nothing) Then
				Me.onEndGetFoCshBufferSettingDelegate = AddressOf Me.OnEndGetFoCshBufferSetting
			End If
			If (Me.onGetFoCshBufferSettingCompletedDelegate Is Nothing) Then
				Me.onGetFoCshBufferSettingCompletedDelegate = AddressOf Me.OnGetFoCshBufferSettingCompleted
			End If
			' Nothing is passed for the argument array because the begin delegate reads no
			' arguments.
			Me.InvokeAsync(Me.onBeginGetFoCshBufferSettingDelegate, Nothing, Me.onEndGetFoCshBufferSettingDelegate, Me.onGetFoCshBufferSettingCompletedDelegate, userState)
		End Sub
		
		''' <summary>
		''' Contract member for deleting a buffer setting. It forwards the request message to the
		''' channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_DeleteBufferSetting(ByVal request As PelnoVik.RS_CashService.DeleteBufferSettingRequest) As PelnoVik.RS_CashService.DeleteBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.DeleteBufferSetting
			Return MyBase.Channel.DeleteBufferSetting(request)
		End Function
		
		''' <summary>
		''' Synchronous delete keyed by v_sqFundCode. The response is assigned but never read, so
		''' callers learn only whether the call returned or threw.
		''' </summary>
		Public Sub DeleteBufferSetting(ByVal v_sqFundCode As String)
			Dim inValue As PelnoVik.RS_CashService.DeleteBufferSettingRequest = New PelnoVik.RS_CashService.DeleteBufferSettingRequest()
			inValue.v_sqFundCode = v_sqFundCode
			Dim retVal As PelnoVik.RS_CashService.DeleteBufferSettingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).DeleteBufferSetting(inValue)
		End Sub
		
		''' <summary>
		''' Contract Begin member for the delete. It passes request, callback and asyncState to the
		''' channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_BeginDeleteBufferSetting(ByVal request As PelnoVik.RS_CashService.DeleteBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginDeleteBufferSetting
			Return MyBase.Channel.BeginDeleteBufferSetting(request, callback, asyncState)
		End Function
		
		''' <summary>
		''' Starts the delete without blocking. It wraps v_sqFundCode in a new request, and the
		''' returned IAsyncResult must go to EndDeleteBufferSetting.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginDeleteBufferSetting(ByVal v_sqFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim inValue As PelnoVik.RS_CashService.DeleteBufferSettingRequest = New PelnoVik.RS_CashService.DeleteBufferSettingRequest()
			inValue.v_sqFundCode = v_sqFundCode
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginDeleteBufferSetting(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Returns the response message of the delete from the channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndDeleteBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndDeleteBufferSetting
			Return MyBase.Channel.EndDeleteBufferSetting(result)
		End Function
		
		''' <summary>
		''' Ends the delete and discards the response, so it is a Sub. Exceptions from the operation
		''' are raised by the contract End call it makes.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Sub EndDeleteBufferSetting(ByVal result As System.IAsyncResult)
			CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndDeleteBufferSetting(result)
		End Sub
		
		''' <summary>
		''' Index 0 holds the v_sqFundCode value put in the array by DeleteBufferSettingAsync.
		''' </summary>
		Private Function OnBeginDeleteBufferSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim v_sqFundCode As String = CType(inValues(0),String)
			Return Me.BeginDeleteBufferSetting(v_sqFundCode, callback, asyncState)
		End Function
		
		''' <summary>
		''' Returns Nothing instead of an array because there is no result value. The end call still
		''' runs so that any error reaches InvokeAsync, and OnDeleteBufferSettingCompleted never
		''' reads Results.
		''' </summary>
		Private Function OnEndDeleteBufferSetting(ByVal result As System.IAsyncResult) As Object()
			Me.EndDeleteBufferSetting(result)
			Return Nothing
		End Function
		
		''' <summary>
		''' Raises DeleteBufferSettingCompleted only when a handler is attached.
		''' </summary>
		Private Sub OnDeleteBufferSettingCompleted(ByVal state As Object)
			If (Not (Me.DeleteBufferSettingCompletedEvent) Is Nothing) Then
				Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
				' Plain AsyncCompletedEventArgs is enough here because there are no results to
				' pass on, only Error, Cancelled and UserState.
				RaiseEvent DeleteBufferSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
			End If
		End Sub
		
		''' <summary>
		''' Overload without user state; it forwards Nothing.
		''' </summary>
		Public Overloads Sub DeleteBufferSettingAsync(ByVal v_sqFundCode As String)
			Me.DeleteBufferSettingAsync(v_sqFundCode, Nothing)
		End Sub
		
		''' <summary>
		''' Caches the begin, end and completed delegates on first use. The fund code is sent as the
		''' only element of the argument array.
		''' </summary>
		Public Overloads Sub DeleteBufferSettingAsync(ByVal v_sqFundCode As String, ByVal userState As Object)
			If (Me.onBeginDeleteBufferSettingDelegate Is Nothing) Then
				Me.onBeginDeleteBufferSettingDelegate = AddressOf Me.OnBeginDeleteBufferSetting
			End If
			If (Me.onEndDeleteBufferSettingDelegate Is Nothing) Then
				Me.onEndDeleteBufferSettingDelegate = AddressOf Me.OnEndDeleteBufferSetting
			End If
			If (Me.onDeleteBufferSettingCompletedDelegate Is Nothing) Then
				Me.onDeleteBufferSettingCompletedDelegate = AddressOf Me.OnDeleteBufferSettingCompleted
			End If
			Me.InvokeAsync(Me.onBeginDeleteBufferSettingDelegate, New Object() {v_sqFundCode}, Me.onEndDeleteBufferSettingDelegate, Me.onDeleteBufferSettingCompletedDelegate, userState)
		End Sub
		
		''' <summary>
		''' Contract member for updating a buffer setting. It forwards the request message to the
		''' channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateBufferSetting(ByVal request As PelnoVik.RS_CashService.UpdateBufferSettingRequest) As PelnoVik.RS_CashService.UpdateBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.UpdateBufferSetting
			Return MyBase.Channel.UpdateBufferSetting(request)
		End Function
		
		''' <summary>
		''' Synchronous update. v_sqFundCode and the two Double values are copied into the request,
		''' and the response is assigned but not read.
		''' </summary>
		Public Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
			Dim inValue As PelnoVik.RS_CashService.UpdateBufferSettingRequest = New PelnoVik.RS_CashService.UpdateBufferSettingRequest()
			inValue.v_sqFundCode = v_sqFundCode
			inValue.v_sBufferPert = v_sBufferPert
			inValue.v_sBufferAbso = v_sBufferAbso
			Dim retVal As PelnoVik.RS_CashService.UpdateBufferSettingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UpdateBufferSetting(inValue)
		End Sub
		
		''' <summary>
		''' Contract Begin member for the update. It passes request, callback and asyncState to the
		''' channel unchanged.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginUpdateBufferSetting(ByVal request As PelnoVik.RS_CashService.UpdateBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdateBufferSetting
			Return MyBase.Channel.BeginUpdateBufferSetting(request, callback, asyncState)
		End Function
		
		''' <summary>
		''' Starts the update without blocking. It fills the same three request fields as the
		''' synchronous overload and returns the IAsyncResult for EndUpdateBufferSetting.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function BeginUpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim inValue As PelnoVik.RS_CashService.UpdateBufferSettingRequest = New PelnoVik.RS_CashService.UpdateBufferSettingRequest()
			inValue.v_sqFundCode = v_sqFundCode
			inValue.v_sBufferPert = v_sBufferPert
			inValue.v_sBufferAbso = v_sBufferAbso
			Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdateBufferSetting(inValue,callback,asyncState)
		End Function
		
		''' <summary>
		''' Returns the response message of the update from the channel.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RS_CashService_ISysaVelService_EndUpdateBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateBufferSettingResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdateBufferSetting
			Return MyBase.Channel.EndUpdateBufferSetting(result)
		End Function
		
		''' <summary>
		''' Ends the update and discards the response. Exceptions from the operation come out of
		''' this call.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Sub EndUpdateBufferSetting(ByVal result As System.IAsyncResult)
			CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdateBufferSetting(result)
		End Sub
		
		''' <summary>
		''' Reads the array by position: 0 v_sqFundCode, 1 v_sBufferPert, 2 v_sBufferAbso. Any code
		''' that builds this array must use that order, or values land in the wrong request fields
		''' or fail at a cast.
		''' </summary>
		Private Function OnBeginUpdateBufferSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
			Dim v_sqFundCode As String = CType(inValues(0),String)
			Dim v_sBufferPert As Double = CType(inValues(1),Double)
			Dim v_sBufferAbso As Double = CType(inValues(2),Double)
			Return Me.BeginUpdateBufferSetting(v_sqFundCode, v_sBufferPert, v_sBufferAbso, callback, asyncState)
		End Function
		
		''' <summary>
		''' There is no result value, so Nothing is returned in place of the Results array; the end
		''' call still runs so that InvokeAsync can capture any error.
		''' </summary>
		Private Function OnEndUpdateBufferSetting(ByVal result As System.IAsyncResult) As Object()
			Me.EndUpdateBufferSetting(result)
			Return Nothing
		End Function
		
	End Class
End Namespace
