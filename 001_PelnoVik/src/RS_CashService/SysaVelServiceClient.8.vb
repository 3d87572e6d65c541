' Acts as a WCF client proxy for five remote operations of ISysaVelService, and offers each one in
' three calling styles. Each operation follows the same chain. A flat-argument method copies its
' parameters into a request message and calls itself through the ISysaVelService interface. The
' Implements member hands the message to ClientBase's Channel, and the wrapper then unwraps the
' result member of the response. Begin/End pairs do the same with IAsyncResult. The XxxAsync
' methods build on those pairs through ClientBase.InvokeAsync, using cached delegates that unpack
' positional object arrays, repack results and raise a per-operation completion event; Option
' Strict is why every boxed value is unpacked with an explicit CType.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Blocks until the service replies, then returns only the data table carried in the
        ''' response. A fault or channel failure during the remote call comes out of this method as
        ''' an exception.
        ''' </summary>
        Public Function GetCashProjectionSummaryByTodaySettFlag( _
                    ByVal v_sFundCode As String,  _
                    ByVal v_dtStartDate As Date,  _
                    ByVal v_dtEndDate As Date,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal v_sCurrency As String) As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
            ' The request object is what gets serialized, so each parameter must be copied to its
            ' matching member; a member left unset reaches the service with whatever value it held
            ' after construction.
            Dim inValue As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest = New PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            ' Casting Me to the interface dispatches to the member that implements the
            ' request-message form of the operation, not back to this flat-argument overload.
            Dim retVal As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashProjectionSummaryByTodaySettFlag(inValue)
            Return retVal.GetCashProjectionSummaryByTodaySettFlagResult
        End Function
        
        ''' <summary>
        ''' Implements the interface Begin member by passing the request message straight to the
        ''' channel. EditorBrowsable Advanced keeps it out of default IntelliSense lists, so callers
        ''' normally see the flat-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.BeginGetCashProjectionSummaryByTodaySettFlag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The returned IAsyncResult must later be passed to
        ''' EndGetCashProjectionSummaryByTodaySettFlag on this same client; callback, if given, runs
        ''' when the reply is ready, and asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashProjectionSummaryByTodaySettFlag(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest = New PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashProjectionSummaryByTodaySettFlag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this member apart from the public End overload below, which has
        ''' the same single IAsyncResult parameter and differs only in return type. VB cannot
        ''' overload on return type alone, so the interface member is mapped here by the Implements
        ''' clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCashProjectionSummaryByTodaySettFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.EndGetCashProjectionSummaryByTodaySettFlag(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload and unwraps the data table. An error
        ''' from the remote operation is thrown here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashProjectionSummaryByTodaySettFlag(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Dim retVal As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashProjectionSummaryByTodaySettFlag(result)
            Return retVal.GetCashProjectionSummaryByTodaySettFlagResult
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the object array built in
        ''' GetCashProjectionSummaryByTodaySettFlagAsync, so indexes 0 to 4 must keep that array's
        ''' order. For example, {"F1", d1, d2, 3, "C"} yields cycle 3 from index 3. Reordering the
        ''' array would put values in the wrong slots or make CType throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginGetCashProjectionSummaryByTodaySettFlag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtStartDate As Date = CType(inValues(1),Date)
            Dim v_dtEndDate As Date = CType(inValues(2),Date)
            Dim v_iCycle As Integer = CType(inValues(3),Integer)
            Dim v_sCurrency As String = CType(inValues(4),String)
            Return Me.BeginGetCashProjectionSummaryByTodaySettFlag(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iCycle, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the Begin callback fires. Calling End here lets InvokeAsync catch any remote
        ''' error and report it as Error on the completion args instead of throwing it to the
        ''' caller. The one-element array becomes e.Results, with the table at index 0.
        ''' </summary>
        Private Function OnEndGetCashProjectionSummaryByTodaySettFlag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable = Me.EndGetCashProjectionSummaryByTodaySettFlag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' This is the completion handler given to InvokeAsync. It receives the boxed
        ''' InvokeAsyncCompletedEventArgs and copies Results, Error, Cancelled and UserState into
        ''' the operation-specific args type.
        ''' </summary>
        Private Sub OnGetCashProjectionSummaryByTodaySettFlagCompleted(ByVal state As Object)
            ' GetCashProjectionSummaryByTodaySettFlagCompletedEvent is the hidden backing field VB
            ' creates for the event. When no handler is attached, the args object is never built.
            If (Not (Me.GetCashProjectionSummaryByTodaySettFlagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashProjectionSummaryByTodaySettFlagCompleted(Me, New GetCashProjectionSummaryByTodaySettFlagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so concurrent calls made this way
        ''' cannot be told apart by UserState in their completion args.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummaryByTodaySettFlagAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String)
            Me.GetCashProjectionSummaryByTodaySettFlagAsync(v_sFundCode, v_dtStartDate, v_dtEndDate, v_iCycle, v_sCurrency, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once. The table is delivered only through
        ''' GetCashProjectionSummaryByTodaySettFlagCompleted, never as a return value.
        ''' </summary>
        Public Overloads Sub GetCashProjectionSummaryByTodaySettFlagAsync(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field of this
            ' instance, so later calls reuse the same objects.
            If (Me.onBeginGetCashProjectionSummaryByTodaySettFlagDelegate Is Nothing) Then
                Me.onBeginGetCashProjectionSummaryByTodaySettFlagDelegate = AddressOf Me.OnBeginGetCashProjectionSummaryByTodaySettFlag
            End If
            If (Me.onEndGetCashProjectionSummaryByTodaySettFlagDelegate Is Nothing) Then
                Me.onEndGetCashProjectionSummaryByTodaySettFlagDelegate = AddressOf Me.OnEndGetCashProjectionSummaryByTodaySettFlag
            End If
            If (Me.onGetCashProjectionSummaryByTodaySettFlagCompletedDelegate Is Nothing) Then
                Me.onGetCashProjectionSummaryByTodaySettFlagCompletedDelegate = AddressOf Me.OnGetCashProjectionSummaryByTodaySettFlagCompleted
            End If
            ' This array's order is the contract with
            ' OnBeginGetCashProjectionSummaryByTodaySettFlag, which reads indexes 0 to 4. The Date
            ' and Integer values are boxed here and unboxed there, while userState travels
            ' separately and reappears as UserState.
            MyBase.InvokeAsync(Me.onBeginGetCashProjectionSummaryByTodaySettFlagDelegate, New Object() {v_sFundCode, v_dtStartDate, v_dtEndDate, v_iCycle, v_sCurrency}, Me.onEndGetCashProjectionSummaryByTodaySettFlagDelegate, Me.onGetCashProjectionSummaryByTodaySettFlagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the interface operation by handing the request message directly to the
        ''' channel. The flat-argument overload below reaches this member through its interface
        ''' cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest) As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetDataByFundAndValuedDate
            Return MyBase.Channel.GetDataByFundAndValuedDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the FoCshProposeTrnDataTable that the service puts in the response for the given
        ''' fund code, company ID and value date. The arguments are not checked before they are
        ''' sent.
        ''' </summary>
        Public Function GetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date) As DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest = New PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_CompanyID = v_CompanyID
            inValue.v_dtValueDate = v_dtValueDate
            ' The interface cast makes the request-message overload above perform the channel
            ' call; a direct call by name with a request object would resolve to that same member.
            Dim retVal As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetDataByFundAndValuedDate(inValue)
            Return retVal.GetDataByFundAndValuedDateResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member that only forwards the request message and callback to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetDataByFundAndValuedDate
            Return MyBase.Channel.BeginGetDataByFundAndValuedDate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-argument Begin. Pair it with EndGetDataByFundAndValuedDate on the same client,
        ''' passing the IAsyncResult it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest = New PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_CompanyID = v_CompanyID
            inValue.v_dtValueDate = v_dtValueDate
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetDataByFundAndValuedDate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed for the same reason as the other End mappings: the public End overload below
        ''' has an identical IAsyncResult parameter list and differs only in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetDataByFundAndValuedDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetDataByFundAndValuedDate
            Return MyBase.Channel.EndGetDataByFundAndValuedDate(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the table from the response of a pending call; exceptions from the remote
        ''' operation appear here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetDataByFundAndValuedDate(ByVal result As System.IAsyncResult) As DsProCshFo.FoCshProposeTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetDataByFundAndValuedDate(result)
            Return retVal.GetDataByFundAndValuedDateResult
        End Function
        
        ''' <summary>
        ''' Reads the array built by GetDataByFundAndValuedDateAsync in its fixed order: fund code
        ''' at index 0, company ID at index 1 and value date at index 2.
        ''' </summary>
        Private Function OnBeginGetDataByFundAndValuedDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_CompanyID As String = CType(inValues(1),String)
            Dim v_dtValueDate As Date = CType(inValues(2),Date)
            Return Me.BeginGetDataByFundAndValuedDate(v_sFundCode, v_CompanyID, v_dtValueDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array, so handlers of the completed event find it at
        ''' e.Results(0).
        ''' </summary>
        Private Function OnEndGetDataByFundAndValuedDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.FoCshProposeTrnDataTable = Me.EndGetDataByFundAndValuedDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetDataByFundAndValuedDateCompleted only when a handler is attached. Error and
        ''' cancellation status are passed through unchanged from InvokeAsync.
        ''' </summary>
        Private Sub OnGetDataByFundAndValuedDateCompleted(ByVal state As Object)
            If (Not (Me.GetDataByFundAndValuedDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetDataByFundAndValuedDateCompleted(Me, New GetDataByFundAndValuedDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetDataByFundAndValuedDateAsync(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date)
            Me.GetDataByFundAndValuedDateAsync(v_sFundCode, v_CompanyID, v_dtValueDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completion delegates on first use, then lets InvokeAsync run
        ''' the call. The method returns before the service replies.
        ''' </summary>
        Public Overloads Sub GetDataByFundAndValuedDateAsync(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date, ByVal userState As Object)
            If (Me.onBeginGetDataByFundAndValuedDateDelegate Is Nothing) Then
                Me.onBeginGetDataByFundAndValuedDateDelegate = AddressOf Me.OnBeginGetDataByFundAndValuedDate
            End If
            If (Me.onEndGetDataByFundAndValuedDateDelegate Is Nothing) Then
                Me.onEndGetDataByFundAndValuedDateDelegate = AddressOf Me.OnEndGetDataByFundAndValuedDate
            End If
            If (Me.onGetDataByFundAndValuedDateCompletedDelegate Is Nothing) Then
                Me.onGetDataByFundAndValuedDateCompletedDelegate = AddressOf Me.OnGetDataByFundAndValuedDateCompleted
            End If
            ' For example, ("F1", "C1", d) becomes {"F1", "C1", d}.
            ' OnBeginGetDataByFundAndValuedDate reads these three entries back by index.
            MyBase.InvokeAsync(Me.onBeginGetDataByFundAndValuedDateDelegate, New Object() {v_sFundCode, v_CompanyID, v_dtValueDate}, Me.onEndGetDataByFundAndValuedDateDelegate, Me.onGetDataByFundAndValuedDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The prefixed name keeps this member apart from the flat-argument
        ''' GetFoCshProposeTrnByCshTrnID. It is reached only through the interface, as the wrapper
        ''' below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_GetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest) As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.GetFoCshProposeTrnByCshTrnID(request)
        End Function
        
        ''' <summary>
        ''' Fetches the rows for one ID string, returned as a FoCshProposeTrnDataTable. v_ID is sent
        ''' as text without parsing or validation.
        ''' </summary>
        Public Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest = New PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetFoCshProposeTrnByCshTrnID(inValue)
            Return retVal.GetFoCshProposeTrnByCshTrnIDResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member for this operation; it forwards the request message to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginGetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.BeginGetFoCshProposeTrnByCshTrnID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps v_ID in a request message and starts the call. The IAsyncResult must go to
        ''' EndGetFoCshProposeTrnByCshTrnID on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshProposeTrnByCshTrnID(ByVal v_ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest = New PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest()
            inValue.v_ID = v_ID
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetFoCshProposeTrnByCshTrnID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member; it returns the whole response message and leaves unwrapping to the
        ''' public End below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetFoCshProposeTrnByCshTrnID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.EndGetFoCshProposeTrnByCshTrnID(result)
        End Function
        
        ''' <summary>
        ''' Completes the pending lookup and returns only the table from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoCshProposeTrnByCshTrnID(ByVal result As System.IAsyncResult) As DsProCshFo.FoCshProposeTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetFoCshProposeTrnByCshTrnID(result)
            Return retVal.GetFoCshProposeTrnByCshTrnIDResult
        End Function
        
        ''' <summary>
        ''' Takes the single ID from index 0 of the array that GetFoCshProposeTrnByCshTrnIDAsync
        ''' built.
        ''' </summary>
        Private Function OnBeginGetFoCshProposeTrnByCshTrnID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_ID As String = CType(inValues(0),String)
            Return Me.BeginGetFoCshProposeTrnByCshTrnID(v_ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is placed at index 0 of the array, where the completed event args read it.
        ''' </summary>
        Private Function OnEndGetFoCshProposeTrnByCshTrnID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.FoCshProposeTrnDataTable = Me.EndGetFoCshProposeTrnByCshTrnID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetFoCshProposeTrnByCshTrnIDCompleted only when a handler is attached; remote
        ''' errors arrive in e.Error rather than as exceptions.
        ''' </summary>
        Private Sub OnGetFoCshProposeTrnByCshTrnIDCompleted(ByVal state As Object)
            If (Not (Me.GetFoCshProposeTrnByCshTrnIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoCshProposeTrnByCshTrnIDCompleted(Me, New GetFoCshProposeTrnByCshTrnIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetFoCshProposeTrnByCshTrnIDAsync(ByVal v_ID As String)
            Me.GetFoCshProposeTrnByCshTrnIDAsync(v_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based lookup by ID. Delegates are cached on first use, and the result arrives only
        ''' through GetFoCshProposeTrnByCshTrnIDCompleted.
        ''' </summary>
        Public Overloads Sub GetFoCshProposeTrnByCshTrnIDAsync(ByVal v_ID As String, ByVal userState As Object)
            If (Me.onBeginGetFoCshProposeTrnByCshTrnIDDelegate Is Nothing) Then
                Me.onBeginGetFoCshProposeTrnByCshTrnIDDelegate = AddressOf Me.OnBeginGetFoCshProposeTrnByCshTrnID
            End If
            If (Me.onEndGetFoCshProposeTrnByCshTrnIDDelegate Is Nothing) Then
                Me.onEndGetFoCshProposeTrnByCshTrnIDDelegate = AddressOf Me.OnEndGetFoCshProposeTrnByCshTrnID
            End If
            If (Me.onGetFoCshProposeTrnByCshTrnIDCompletedDelegate Is Nothing) Then
                Me.onGetFoCshProposeTrnByCshTrnIDCompletedDelegate = AddressOf Me.OnGetFoCshProposeTrnByCshTrnIDCompleted
            End If
            ' The one-element array {v_ID} must match what OnBeginGetFoCshProposeTrnByCshTrnID
            ' reads at index 0.
            MyBase.InvokeAsync(Me.onBeginGetFoCshProposeTrnByCshTrnIDDelegate, New Object() {v_ID}, Me.onEndGetFoCshProposeTrnByCshTrnIDDelegate, Me.onGetFoCshProposeTrnByCshTrnIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the delete operation; the request message goes straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_DeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest) As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse Implements PelnoVik.RS_CashService.ISysaVelService.DeleteFoCshProposeDeal
            Return MyBase.Channel.DeleteFoCshProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' Sends the table to the service and returns the Boolean from
        ''' DeleteFoCshProposeDealResult. Because the parameter is ByRef, the caller's variable is
        ''' overwritten with the table the response carries. Any other reference to the original
        ''' table is not updated.
        ''' </summary>
        Public Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest = New PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).DeleteFoCshProposeDeal(inValue)
            ' The table is written back before the Boolean is returned. The ByRef variable
            ' therefore reflects the response whether the result is True or False.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            Return retVal.DeleteFoCshProposeDealResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member for the delete operation; it forwards the request message
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginDeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginDeleteFoCshProposeDeal
            Return MyBase.Channel.BeginDeleteFoCshProposeDeal(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the table ByVal. The table returned by the service can be read only through the
        ''' ByRef parameter of the matching End overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteFoCshProposeDeal(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest = New PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginDeleteFoCshProposeDeal(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface End member under its plain name. This works because the public
        ''' overload below takes an extra ByRef table and so has a different signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteFoCshProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndDeleteFoCshProposeDeal
            Return MyBase.Channel.EndDeleteFoCshProposeDeal(result)
        End Function
        
        ''' <summary>
        ''' Completes the delete, copies the returned table into r_DTProposeTrn, then returns the
        ''' Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteFoCshProposeDeal(ByVal result As System.IAsyncResult, ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim retVal As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndDeleteFoCshProposeDeal(result)
            r_DTProposeTrn = retVal.r_DTProposeTrn
            Return retVal.DeleteFoCshProposeDealResult
        End Function
        
        ''' <summary>
        ''' Unpacks the table that DeleteFoCshProposeDealAsync boxed at index 0 and starts the call.
        ''' </summary>
        Private Function OnBeginDeleteFoCshProposeDeal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable = CType(inValues(0),DsProCshFo.FoCshProposeTrnDataTable)
            Return Me.BeginDeleteFoCshProposeDeal(r_DTProposeTrn, callback, asyncState)
        End Function
        
        Private Function OnEndDeleteFoCshProposeDeal(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the local its type's default value so it can
            ' be passed ByRef; End then overwrites it with the returned table.
            Dim r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable = Me.GetDefaultValueForInitialization(Of DsProCshFo.FoCshProposeTrnDataTable)
            Dim retVal As Boolean = Me.EndDeleteFoCshProposeDeal(result, r_DTProposeTrn)
            ' Order matters here: index 0 is the returned table and index 1 is the Boolean, and
            ' the completed event args are built from this array as it stands.
            Return New Object() {r_DTProposeTrn, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DeleteFoCshProposeDealCompleted only when a handler is attached, passing along
        ''' both results and any error.
        ''' </summary>
        Private Sub OnDeleteFoCshProposeDealCompleted(ByVal state As Object)
            If (Not (Me.DeleteFoCshProposeDealCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteFoCshProposeDealCompleted(Me, New DeleteFoCshProposeDealCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteFoCshProposeDealAsync(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            Me.DeleteFoCshProposeDealAsync(r_DTProposeTrn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete. The updated table and the Boolean are delivered only through
        ''' DeleteFoCshProposeDealCompleted, not through the argument passed in.
        ''' </summary>
        Public Overloads Sub DeleteFoCshProposeDealAsync(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable, ByVal userState As Object)
            If (Me.onBeginDeleteFoCshProposeDealDelegate Is Nothing) Then
                Me.onBeginDeleteFoCshProposeDealDelegate = AddressOf Me.OnBeginDeleteFoCshProposeDeal
            End If
            If (Me.onEndDeleteFoCshProposeDealDelegate Is Nothing) Then
                Me.onEndDeleteFoCshProposeDealDelegate = AddressOf Me.OnEndDeleteFoCshProposeDeal
            End If
            If (Me.onDeleteFoCshProposeDealCompletedDelegate Is Nothing) Then
                Me.onDeleteFoCshProposeDealCompletedDelegate = AddressOf Me.OnDeleteFoCshProposeDealCompleted
            End If
            ' The single-entry array {r_DTProposeTrn} is what OnBeginDeleteFoCshProposeDeal reads
            ' at index 0.
            MyBase.InvokeAsync(Me.onBeginDeleteFoCshProposeDealDelegate, New Object() {r_DTProposeTrn}, Me.onEndDeleteFoCshProposeDealDelegate, Me.onDeleteFoCshProposeDealCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for adding the rows; the request message goes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_AddTBFundBankDetails(ByVal request As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest) As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.AddTBFundBankDetails
            Return MyBase.Channel.AddTBFundBankDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends a LorvoVexDailyTrialBalanceMstDataTable and returns only the service's Boolean.
        ''' Unlike the delete operation, the table is passed ByVal and nothing from the response is
        ''' copied back into it.
        ''' </summary>
        Public Function AddTBFundBankDetails(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest = New PelnoVik.RS_CashService.AddTBFundBankDetailsRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).AddTBFundBankDetails(inValue)
            Return retVal.AddTBFundBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member that forwards the request message and callback to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginAddTBFundBankDetails(ByVal request As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginAddTBFundBankDetails
            Return MyBase.Channel.BeginAddTBFundBankDetails(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps DT in a request message and starts the call; pair it with EndAddTBFundBankDetails
        ''' on the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddTBFundBankDetails(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest = New PelnoVik.RS_CashService.AddTBFundBankDetailsRequest()
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginAddTBFundBankDetails(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member; it returns the whole response and leaves unwrapping to the public
        ''' End below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndAddTBFundBankDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndAddTBFundBankDetails
            Return MyBase.Channel.EndAddTBFundBankDetails(result)
        End Function
        
        ''' <summary>
        ''' Completes the pending call and returns AddTBFundBankDetailsResult. Remote errors are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAddTBFundBankDetails(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndAddTBFundBankDetails(result)
            Return retVal.AddTBFundBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Reads the table from index 0 of the array built for InvokeAsync and starts the call.
        ''' </summary>
        Private Function OnBeginAddTBFundBankDetails(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable = CType(inValues(0),DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable)
            Return Me.BeginAddTBFundBankDetails(DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed into a one-element array, so completion handlers read it as
        ''' e.Results(0).
        ''' </summary>
        Private Function OnEndAddTBFundBankDetails(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndAddTBFundBankDetails(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddTBFundBankDetailsCompleted only when a handler is attached, copying results,
        ''' error, cancellation and user state.
        ''' </summary>
        Private Sub OnAddTBFundBankDetailsCompleted(ByVal state As Object)
            If (Not (Me.AddTBFundBankDetailsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent AddTBFundBankDetailsCompleted(Me, New AddTBFundBankDetailsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the user state to the two-argument overload, so the completion args
        ''' for this call carry no UserState.
        ''' </summary>
        Public Overloads Sub AddTBFundBankDetailsAsync(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable)
            Me.AddTBFundBankDetailsAsync(DT, Nothing)
        End Sub
        
    End Class
    
End Namespace
