' Lets callers reach remote cash-service operations over a WCF channel in three styles: a blocking
' call, a Begin/End pair built on IAsyncResult, and an event-based ...Async call that raises a
' ...Completed event. For each operation, the plain-argument overloads pack their arguments into a
' request message object. They route it through the interface implementation, reached by casting
' Me to ISysaVelService, to MyBase.Channel, then unwrap the typed DataTable from the response
' message. The event-based path hands three delegates to ClientBase.InvokeAsync: OnBegin unpacks
' an Object array back into arguments and calls Begin, OnEnd calls End and boxes the result, and
' On...Completed turns the base completion args into the operation's own event args. The delegate
' fields are shared per client instance and filled lazily on first use, and each argument's
' position in the Object array must match the index its OnBegin method reads.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        '''<remarks/>
        Public Overloads Sub GetGLBankBalanceAsync(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String, ByVal userState As Object)
            ' Each delegate is created only on the first async call for this client and reused
            ' afterwards, so later calls skip all three assignments.
            If (Me.onBeginGetGLBankBalanceDelegate Is Nothing) Then
                Me.onBeginGetGLBankBalanceDelegate = AddressOf Me.OnBeginGetGLBankBalance
            End If
            If (Me.onEndGetGLBankBalanceDelegate Is Nothing) Then
                Me.onEndGetGLBankBalanceDelegate = AddressOf Me.OnEndGetGLBankBalance
            End If
            If (Me.onGetGLBankBalanceCompletedDelegate Is Nothing) Then
                Me.onGetGLBankBalanceCompletedDelegate = AddressOf Me.OnGetGLBankBalanceCompleted
            End If
            ' InvokeAsync runs the begin delegate with the three packed values, then the end
            ' delegate when the reply arrives, then posts the completed delegate along with
            ' userState; the array order fund code, date, currency is what the begin handler reads
            ' back by index.
            Me.InvokeAsync(Me.onBeginGetGLBankBalanceDelegate, New Object() {v_sFundCode, v_dtTBDate, v_sCurrency}, Me.onEndGetGLBankBalanceDelegate, Me.onGetGLBankBalanceCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest) As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetGLBankBalance_NonSelectedCurrency
            ' Message-level contract member that forwards the whole request object to the channel
            ' unchanged, so the wire call happens here both for the blocking overload below and
            ' for any caller holding the interface.
            Return MyBase.Channel.GetGLBankBalance_NonSelectedCurrency(request)
        End Function
        
        '''<remarks/>
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_CashService.DsProCshFo.sp_GetGLBankBalanceDataTable
            ' Builds the request message field by field; a Nothing fund code or currency is copied
            ' as is with no check here, so any validation is left to the service.
            Dim inValue As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest = New PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            ' The cast to ISysaVelService is needed to reach the message-typed member above; the
            ' call blocks until the reply arrives, and a fault from the channel propagates to the
            ' caller as an exception.
            Dim retVal As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetGLBankBalance_NonSelectedCurrency(inValue)
            ' Only the result DataTable is taken from the response message, so callers never
            ' handle the response wrapper.
            Return retVal.GetGLBankBalance_NonSelectedCurrencyResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetGLBankBalance_NonSelectedCurrency
            ' Starts the call on the channel without blocking; the returned IAsyncResult must
            ' later be passed to an End method of this same operation to obtain the reply or its
            ' fault.
            Return MyBase.Channel.BeginGetGLBankBalance_NonSelectedCurrency(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the same three fields as the blocking overload, so both paths send identical
            ' request messages.
            Dim inValue As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest = New PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            ' callback and asyncState pass through untouched to the channel's Begin call.
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetGLBankBalance_NonSelectedCurrency(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetGLBankBalance_NonSelectedCurrency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetGLBankBalance_NonSelectedCurrency
            ' Named apart from the public End below because both take only an IAsyncResult and
            ' differ only in return type, which VB cannot overload on; it is reached through the
            ' interface cast.
            Return MyBase.Channel.EndGetGLBankBalance_NonSelectedCurrency(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetGLBankBalance_NonSelectedCurrency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshFo.sp_GetGLBankBalanceDataTable
            ' Completing the call here rethrows any failure of the call as an exception before the
            ' result is unwrapped.
            Dim retVal As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetGLBankBalance_NonSelectedCurrency(result)
            Return retVal.GetGLBankBalance_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' Begin handler for the event path: indices 0, 1 and 2 match the array built in
        ''' GetGLBankBalance_NonSelectedCurrencyAsync, so {"F1", date, "USD"} yields fund code "F1",
        ''' that date and currency "USD".
        ''' </summary>
        Private Function OnBeginGetGLBankBalance_NonSelectedCurrency(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtTBDate As Date = CType(inValues(1),Date)
            Dim v_sCurrency As String = CType(inValues(2),String)
            Return Me.BeginGetGLBankBalance_NonSelectedCurrency(v_sFundCode, v_dtTBDate, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataTable in a one-element array so InvokeAsync can carry it as
        ''' Results; the completed handler reads it back from that array.
        ''' </summary>
        Private Function OnEndGetGLBankBalance_NonSelectedCurrency(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_CashService.DsProCshFo.sp_GetGLBankBalanceDataTable = Me.EndGetGLBankBalance_NonSelectedCurrency(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the call finishes, with state holding the base class's
        ''' InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetGLBankBalance_NonSelectedCurrencyCompleted(ByVal state As Object)
            ' With no subscriber to the Completed event the results are not surfaced and no event
            ' args are built.
            If (Not (Me.GetGLBankBalance_NonSelectedCurrencyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged, so a subscriber must
                ' check Error before reading the result taken from e.Results.
                RaiseEvent GetGLBankBalance_NonSelectedCurrencyCompleted(Me, New GetGLBankBalance_NonSelectedCurrencyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGLBankBalance_NonSelectedCurrencyAsync(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String)
            ' Passes Nothing as userState, so handlers cannot tell concurrent calls apart by their
            ' state.
            Me.GetGLBankBalance_NonSelectedCurrencyAsync(v_sFundCode, v_dtTBDate, v_sCurrency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGLBankBalance_NonSelectedCurrencyAsync(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String, ByVal userState As Object)
            ' Delegates for this operation are built once per client and reused, so repeated async
            ' calls share the same three handler instances.
            If (Me.onBeginGetGLBankBalance_NonSelectedCurrencyDelegate Is Nothing) Then
                Me.onBeginGetGLBankBalance_NonSelectedCurrencyDelegate = AddressOf Me.OnBeginGetGLBankBalance_NonSelectedCurrency
            End If
            If (Me.onEndGetGLBankBalance_NonSelectedCurrencyDelegate Is Nothing) Then
                Me.onEndGetGLBankBalance_NonSelectedCurrencyDelegate = AddressOf Me.OnEndGetGLBankBalance_NonSelectedCurrency
            End If
            If (Me.onGetGLBankBalance_NonSelectedCurrencyCompletedDelegate Is Nothing) Then
                Me.onGetGLBankBalance_NonSelectedCurrencyCompletedDelegate = AddressOf Me.OnGetGLBankBalance_NonSelectedCurrencyCompleted
            End If
            ' The array order fund code, date, currency must stay in step with the indices
            ' OnBeginGetGLBankBalance_NonSelectedCurrency reads; reordering one side without the
            ' other would put values into the wrong request fields.
            Me.InvokeAsync(Me.onBeginGetGLBankBalance_NonSelectedCurrencyDelegate, New Object() {v_sFundCode, v_dtTBDate, v_sCurrency}, Me.onEndGetGLBankBalance_NonSelectedCurrencyDelegate, Me.onGetGLBankBalance_NonSelectedCurrencyCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_UpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest) As PelnoVik.RS_CashService.UpdateFoCshProposeTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.UpdateFoCshProposeTrn
            ' Interface implementation for the update; it sends the request message wrapping the
            ' FoCshProposeTrn table straight to the channel.
            Return MyBase.Channel.UpdateFoCshProposeTrn(request)
        End Function
        
        '''<remarks/>
        Public Sub UpdateFoCshProposeTrn(ByVal DT As PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable)
            ' Wraps the caller's FoCshProposeTrn table as the request's only field; no rows are
            ' checked or filtered before sending.
            Dim inValue As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest = New PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest()
            inValue.DT = DT
            ' The Sub returns nothing, so a failed update reaches the caller only as an exception
            ' thrown by this blocking call.
            Dim retVal As PelnoVik.RS_CashService.UpdateFoCshProposeTrnResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UpdateFoCshProposeTrn(inValue)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginUpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUpdateFoCshProposeTrn
            ' Async start of the update over the channel; the matching End must be called with the
            ' returned IAsyncResult to learn whether the update succeeded.
            Return MyBase.Channel.BeginUpdateFoCshProposeTrn(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoCshProposeTrn(ByVal DT As PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-field wrapping as the blocking UpdateFoCshProposeTrn.
            Dim inValue As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest = New PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest()
            inValue.DT = DT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUpdateFoCshProposeTrn(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndUpdateFoCshProposeTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFoCshProposeTrnResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUpdateFoCshProposeTrn
            ' Kept under a distinct name because the public EndUpdateFoCshProposeTrn is a Sub
            ' taking the same IAsyncResult parameter.
            Return MyBase.Channel.EndUpdateFoCshProposeTrn(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateFoCshProposeTrn(ByVal result As System.IAsyncResult)
            ' Completes the update and discards the response message, so calling it is what
            ' surfaces a failed update as an exception.
            CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUpdateFoCshProposeTrn(result)
        End Sub
        
        ''' <summary>
        ''' The event path packs only the table, so index 0 is the sole slot read.
        ''' </summary>
        Private Function OnBeginUpdateFoCshProposeTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DT As PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable = CType(inValues(0),PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable)
            Return Me.BeginUpdateFoCshProposeTrn(DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There is no result to hand back, so End is called only so that a fault from the call is
        ''' raised.
        ''' </summary>
        Private Function OnEndUpdateFoCshProposeTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateFoCshProposeTrn(result)
            ' Returning Nothing as results is why the completed handler below builds plain
            ' AsyncCompletedEventArgs instead of a typed result wrapper.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Unlike the query operations, the event args here carry only Error, Cancelled and
        ''' UserState, since no Results exist.
        ''' </summary>
        Private Sub OnUpdateFoCshProposeTrnCompleted(ByVal state As Object)
            If (Not (Me.UpdateFoCshProposeTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateFoCshProposeTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFoCshProposeTrnAsync(ByVal DT As PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable)
            ' Overload without state; forwards Nothing as userState.
            Me.UpdateFoCshProposeTrnAsync(DT, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFoCshProposeTrnAsync(ByVal DT As PelnoVik.RS_CashService.DsProCshFo.FoCshProposeTrnDataTable, ByVal userState As Object)
            ' One-time setup of the three update handlers for this client instance.
            If (Me.onBeginUpdateFoCshProposeTrnDelegate Is Nothing) Then
                Me.onBeginUpdateFoCshProposeTrnDelegate = AddressOf Me.OnBeginUpdateFoCshProposeTrn
            End If
            If (Me.onEndUpdateFoCshProposeTrnDelegate Is Nothing) Then
                Me.onEndUpdateFoCshProposeTrnDelegate = AddressOf Me.OnEndUpdateFoCshProposeTrn
            End If
            If (Me.onUpdateFoCshProposeTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateFoCshProposeTrnCompletedDelegate = AddressOf Me.OnUpdateFoCshProposeTrnCompleted
            End If
            ' The one-element array {DT} matches the single index read in
            ' OnBeginUpdateFoCshProposeTrn.
            Me.InvokeAsync(Me.onBeginUpdateFoCshProposeTrnDelegate, New Object() {DT}, Me.onEndUpdateFoCshProposeTrnDelegate, Me.onUpdateFoCshProposeTrnCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCashSODCashAvailable(ByVal request As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest) As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetRCashSODCashAvailable
            ' Message-level implementation for GetRCashSODCashAvailable that goes straight to the
            ' channel.
            Return MyBase.Channel.GetRCashSODCashAvailable(request)
        End Function
        
        '''<remarks/>
        Public Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_CashService.DsProCshFo.sp_GenRCSODCashAvailableDataTable
            ' Four fields are copied, including the Integer v_iFOIncludeFlag, which is sent as
            ' given with no range check, so any Integer value reaches the request.
            Dim inValue As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest = New PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iFOIncludeFlag = v_iFOIncludeFlag
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCurrency = v_sCurrency
            ' The interface cast reaches the message-typed member above; the call blocks until the
            ' service replies.
            Dim retVal As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetRCashSODCashAvailable(inValue)
            Return retVal.GetRCashSODCashAvailableResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRCashSODCashAvailable(ByVal request As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetRCashSODCashAvailable
            ' Starts the query without blocking; the same IAsyncResult has to be passed to
            ' EndGetRCashSODCashAvailable.
            Return MyBase.Channel.BeginGetRCashSODCashAvailable(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the blocking overload's four assignments, so both paths build the same
            ' request.
            Dim inValue As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest = New PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iFOIncludeFlag = v_iFOIncludeFlag
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetRCashSODCashAvailable(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetRCashSODCashAvailable(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetRCashSODCashAvailable
            ' Distinct name needed because the public EndGetRCashSODCashAvailable has the same
            ' single IAsyncResult parameter and differs only in return type.
            Return MyBase.Channel.EndGetRCashSODCashAvailable(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRCashSODCashAvailable(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshFo.sp_GenRCSODCashAvailableDataTable
            ' Faults from the service surface here as exceptions when the call is completed.
            Dim retVal As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetRCashSODCashAvailable(result)
            Return retVal.GetRCashSODCashAvailableResult
        End Function
        
        ''' <summary>
        ''' Reads four slots by position: 0 v_sCPCode, 1 include flag, 2 business date, 3 currency;
        ''' for {"C1", 1, date, "EUR"}, CType(inValues(1), Integer) unboxes 1 as the flag. The order
        ''' is fixed by GetRCashSODCashAvailableAsync.
        ''' </summary>
        Private Function OnBeginGetRCashSODCashAvailable(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sCPCode As String = CType(inValues(0),String)
            Dim v_iFOIncludeFlag As Integer = CType(inValues(1),Integer)
            Dim v_dtBizDate As Date = CType(inValues(2),Date)
            Dim v_sCurrency As String = CType(inValues(3),String)
            Return Me.BeginGetRCashSODCashAvailable(v_sCPCode, v_iFOIncludeFlag, v_dtBizDate, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element Results array holding the availability table for the completion handler.
        ''' </summary>
        Private Function OnEndGetRCashSODCashAvailable(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_CashService.DsProCshFo.sp_GenRCSODCashAvailableDataTable = Me.EndGetRCashSODCashAvailable(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Handler posted by InvokeAsync after the end step has run or failed; state is the base
        ''' class's completion args.
        ''' </summary>
        Private Sub OnGetRCashSODCashAvailableCompleted(ByVal state As Object)
            If (Not (Me.GetRCashSODCashAvailableCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRCashSODCashAvailableCompleted(Me, New GetRCashSODCashAvailableCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRCashSODCashAvailableAsync(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String)
            ' Convenience overload that supplies Nothing as userState.
            Me.GetRCashSODCashAvailableAsync(v_sCPCode, v_iFOIncludeFlag, v_dtBizDate, v_sCurrency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRCashSODCashAvailableAsync(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String, ByVal userState As Object)
            ' Handlers are cached on first use, so later calls on the same client reuse them.
            If (Me.onBeginGetRCashSODCashAvailableDelegate Is Nothing) Then
                Me.onBeginGetRCashSODCashAvailableDelegate = AddressOf Me.OnBeginGetRCashSODCashAvailable
            End If
            If (Me.onEndGetRCashSODCashAvailableDelegate Is Nothing) Then
                Me.onEndGetRCashSODCashAvailableDelegate = AddressOf Me.OnEndGetRCashSODCashAvailable
            End If
            If (Me.onGetRCashSODCashAvailableCompletedDelegate Is Nothing) Then
                Me.onGetRCashSODCashAvailableCompletedDelegate = AddressOf Me.OnGetRCashSODCashAvailableCompleted
            End If
            ' Four-element array whose order must match the indices
            ' OnBeginGetRCashSODCashAvailable reads; the Integer flag is boxed into the Object
            ' array here and unboxed there.
            Me.InvokeAsync(Me.onBeginGetRCashSODCashAvailableDelegate, New Object() {v_sCPCode, v_iFOIncludeFlag, v_dtBizDate, v_sCurrency}, Me.onEndGetRCashSODCashAvailableDelegate, Me.onGetRCashSODCashAvailableCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_GetCashByFundCode(ByVal request As PelnoVik.RS_CashService.GetCashByFundCodeRequest) As PelnoVik.RS_CashService.GetCashByFundCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCashByFundCode
            ' Message-level member for the fund-code cash lookup, passing the request straight
            ' through to the channel.
            Return MyBase.Channel.GetCashByFundCode(request)
        End Function
        
        '''<remarks/>
        Public Function GetCashByFundCode(ByVal v_strFundCode As String) As PelnoVik.RS_CashService.DsProCshFo.FoCshPositionTrnDataTable
            ' Single-field request: only v_strFundCode is sent, copied as given with no trimming
            ' or null check.
            Dim inValue As PelnoVik.RS_CashService.GetCashByFundCodeRequest = New PelnoVik.RS_CashService.GetCashByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CashService.GetCashByFundCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashByFundCode(inValue)
            Return retVal.GetCashByFundCodeResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_BeginGetCashByFundCode(ByVal request As PelnoVik.RS_CashService.GetCashByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCashByFundCode
            ' Begins the lookup on the channel; the result is obtained through
            ' EndGetCashByFundCode with the returned IAsyncResult.
            Return MyBase.Channel.BeginGetCashByFundCode(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashByFundCode(ByVal v_strFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same one-field request as the blocking GetCashByFundCode.
            Dim inValue As PelnoVik.RS_CashService.GetCashByFundCodeRequest = New PelnoVik.RS_CashService.GetCashByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashByFundCode(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCashByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashByFundCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashByFundCode
            ' Renamed interface member, since the public End below would otherwise clash with it,
            ' differing only in return type.
            Return MyBase.Channel.EndGetCashByFundCode(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshFo.FoCshPositionTrnDataTable
            ' Unwraps the FoCshPositionTrn table from the response; a faulted call throws here
            ' instead.
            Dim retVal As PelnoVik.RS_CashService.GetCashByFundCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashByFundCode(result)
            Return retVal.GetCashByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Index 0 holds the fund code placed there by GetCashByFundCodeAsync.
        ''' </summary>
        Private Function OnBeginGetCashByFundCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_strFundCode As String = CType(inValues(0),String)
            Return Me.BeginGetCashByFundCode(v_strFundCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the position table as the only Results entry for the completion handler.
        ''' </summary>
        Private Function OnEndGetCashByFundCode(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_CashService.DsProCshFo.FoCshPositionTrnDataTable = Me.EndGetCashByFundCode(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds typed event args from the base completion state only when something subscribes to
        ''' GetCashByFundCodeCompleted; Error must be checked before the result is used.
        ''' </summary>
        Private Sub OnGetCashByFundCodeCompleted(ByVal state As Object)
            If (Not (Me.GetCashByFundCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashByFundCodeCompleted(Me, New GetCashByFundCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashByFundCodeAsync(ByVal v_strFundCode As String)
            ' Forwards with Nothing as userState.
            Me.GetCashByFundCodeAsync(v_strFundCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashByFundCodeAsync(ByVal v_strFundCode As String, ByVal userState As Object)
            ' First-call initialisation of the cached begin, end and completed handlers for this
            ' operation.
            If (Me.onBeginGetCashByFundCodeDelegate Is Nothing) Then
                Me.onBeginGetCashByFundCodeDelegate = AddressOf Me.OnBeginGetCashByFundCode
            End If
            If (Me.onEndGetCashByFundCodeDelegate Is Nothing) Then
                Me.onEndGetCashByFundCodeDelegate = AddressOf Me.OnEndGetCashByFundCode
            End If
            If (Me.onGetCashByFundCodeCompletedDelegate Is Nothing) Then
                Me.onGetCashByFundCodeCompletedDelegate = AddressOf Me.OnGetCashByFundCodeCompleted
            End If
            ' The one-element array {v_strFundCode} pairs with the index 0 read in
            ' OnBeginGetCashByFundCode.
            Me.InvokeAsync(Me.onBeginGetCashByFundCodeDelegate, New Object() {v_strFundCode}, Me.onEndGetCashByFundCodeDelegate, Me.onGetCashByFundCodeCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshMstFundView(ByVal request As PelnoVik.RS_CashService.GetCshMstFundViewRequest) As PelnoVik.RS_CashService.GetCshMstFundViewResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCshMstFundView
            ' Message-level implementation for the fund-view query by group code and history date.
            Return MyBase.Channel.GetCshMstFundView(request)
        End Function
        
        '''<remarks/>
        Public Function GetCshMstFundView(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As PelnoVik.RS_CashService.DsProCshFo.GetCshMstFundViewDataTable
            ' Copies the group code and history date into the request; Date is a value type, so an
            ' unset one is sent as Date's default value rather than Nothing.
            Dim inValue As PelnoVik.RS_CashService.GetCshMstFundViewRequest = New PelnoVik.RS_CashService.GetCshMstFundViewRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_CashService.GetCshMstFundViewResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCshMstFundView(inValue)
            Return retVal.GetCshMstFundViewResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshMstFundView(ByVal request As PelnoVik.RS_CashService.GetCshMstFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCshMstFundView
            ' Starts the fund-view query without blocking; pair it with EndGetCshMstFundView.
            Return MyBase.Channel.BeginGetCshMstFundView(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshMstFundView(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-field request as the blocking GetCshMstFundView.
            Dim inValue As PelnoVik.RS_CashService.GetCshMstFundViewRequest = New PelnoVik.RS_CashService.GetCshMstFundViewRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCshMstFundView(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCshMstFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshMstFundViewResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCshMstFundView
            ' Named apart so the public EndGetCshMstFundView can return the unwrapped table while
            ' taking the same IAsyncResult parameter.
            Return MyBase.Channel.EndGetCshMstFundView(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshMstFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshFo.GetCshMstFundViewDataTable
            ' Completing the call here rethrows any service fault; on success the table is lifted
            ' out of the response.
            Dim retVal As PelnoVik.RS_CashService.GetCshMstFundViewResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCshMstFundView(result)
            Return retVal.GetCshMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the group code and index 1 the history date, matching the two-element array
        ''' built in GetCshMstFundViewAsync.
        ''' </summary>
        Private Function OnBeginGetCshMstFundView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundGrpCode As String = CType(inValues(0),String)
            Dim v_dtHistoryDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetCshMstFundView(v_sFundGrpCode, v_dtHistoryDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-entry Results array carrying the fund-view table.
        ''' </summary>
        Private Function OnEndGetCshMstFundView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_CashService.DsProCshFo.GetCshMstFundViewDataTable = Me.EndGetCshMstFundView(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the base completion state into GetCshMstFundViewCompletedEventArgs when a handler
        ''' is attached; with none, the result is not surfaced anywhere.
        ''' </summary>
        Private Sub OnGetCshMstFundViewCompleted(ByVal state As Object)
            If (Not (Me.GetCshMstFundViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCshMstFundViewCompleted(Me, New GetCshMstFundViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCshMstFundViewAsync(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date)
            ' Passes Nothing as userState.
            Me.GetCshMstFundViewAsync(v_sFundGrpCode, v_dtHistoryDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCshMstFundViewAsync(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date, ByVal userState As Object)
            ' Delegates are created once per client and reused by later fund-view calls.
            If (Me.onBeginGetCshMstFundViewDelegate Is Nothing) Then
                Me.onBeginGetCshMstFundViewDelegate = AddressOf Me.OnBeginGetCshMstFundView
            End If
            If (Me.onEndGetCshMstFundViewDelegate Is Nothing) Then
                Me.onEndGetCshMstFundViewDelegate = AddressOf Me.OnEndGetCshMstFundView
            End If
            If (Me.onGetCshMstFundViewCompletedDelegate Is Nothing) Then
                Me.onGetCshMstFundViewCompletedDelegate = AddressOf Me.OnGetCshMstFundViewCompleted
            End If
            ' The argument order, group code then history date, must match the index reads in
            ' OnBeginGetCshMstFundView.
            Me.InvokeAsync(Me.onBeginGetCshMstFundViewDelegate, New Object() {v_sFundGrpCode, v_dtHistoryDate}, Me.onEndGetCshMstFundViewDelegate, Me.onGetCshMstFundViewCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
