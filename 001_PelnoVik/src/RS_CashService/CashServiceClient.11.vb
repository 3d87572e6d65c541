' Client-side proxy for the cash service contract ICashService, built on WCF's ClientBase so that
' every call leaves through the channel that the base class manages. Each operation comes in up to
' three layers. An interface implementation takes the wrapped request message and passes it
' straight to MyBase.Channel. A friendly overload takes plain parameters, packs them into a new
' request object, calls the interface member through CType(Me, ICashService) and unwraps the
' single result field. An event-based Async overload drives the Begin and End overloads through
' MyBase.InvokeAsync and reports back by raising a Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense under default settings. It
        ''' implements the contract's Begin member under a prefixed name, so the public name
        ''' BeginAddBatchCashReservation stays free for the friendly overload that takes the data
        ''' table directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginAddBatchCashReservation(ByVal request As PelnoVik.RS_CashService.AddBatchCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginAddBatchCashReservation
            ' The base class creates the channel and hands it back here; no message is built or
            ' checked at this layer. Any change to the request shape has to happen before this
            ' point.
            Return MyBase.Channel.BeginAddBatchCashReservation(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin overload. It wraps the data table in a request message and leaves
        ''' completion to the caller, who must pass the returned IAsyncResult to
        ''' EndAddBatchCashReservation, normally from inside the callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A new request object is built for every call, so concurrent Begin calls never share
            ' a message instance.
            Dim inValue As PelnoVik.RS_CashService.AddBatchCashReservationRequest = New PelnoVik.RS_CashService.AddBatchCashReservationRequest()
            inValue.DTCashReserve = DTCashReserve
            ' Casting Me to ICashService makes the call dispatch to the Implements member above,
            ' not recurse into this overload. Without the cast, overload resolution would not
            ' reach the message-based Begin.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginAddBatchCashReservation(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole response message. The Boolean overload below relies on this to pull
        ''' out the single result field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndAddBatchCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddBatchCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.EndAddBatchCashReservation
            Return MyBase.Channel.EndAddBatchCashReservation(result)
        End Function
        
        ''' <summary>
        ''' Completes a pending AddBatchCashReservation and returns only the Boolean result field.
        ''' The IAsyncResult must be the one returned by the matching Begin call on this same
        ''' client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAddBatchCashReservation(ByVal result As System.IAsyncResult) As Boolean
            ' Routing through the interface cast, as the Begin side does, keeps both halves of the
            ' pair on the same channel member path.
            Dim retVal As PelnoVik.RS_CashService.AddBatchCashReservationResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndAddBatchCashReservation(result)
            Return retVal.AddBatchCashReservationResult
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. It receives the Object array built in
        ''' AddBatchCashReservationAsync and reverses that packing. Index 0 must hold the data
        ''' table, because that is the only slot the Async method fills.
        ''' </summary>
        Private Function OnBeginAddBatchCashReservation(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Under Option Strict Off an explicit CType is still needed, because the array is
            ' typed Object. Passing a different table type into the array would fail here at
            ' runtime, not at compile time.
            Dim DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable = CType(inValues(0),DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Return Me.BeginAddBatchCashReservation(DTCashReserve, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync. The base class expects results as an Object array, so the
        ''' Boolean is boxed into a one-element array. That array later reaches the Completed
        ''' handler as e.Results.
        ''' </summary>
        Private Function OnEndAddBatchCashReservation(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndAddBatchCashReservation(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. The base class calls it with an
        ''' InvokeAsyncCompletedEventArgs carrying the results array, any error, the cancel flag and
        ''' the caller's userState.
        ''' </summary>
        Private Sub OnAddBatchCashReservationCompleted(ByVal state As Object)
            ' AddBatchCashReservationCompletedEvent is the hidden backing field that VB generates
            ' for the event. Testing it first skips the cast and the allocation of event args when
            ' no handler is attached.
            If (Not (Me.AddBatchCashReservationCompletedEvent) Is Nothing) Then
                ' The cast relies on ClientBase always passing its own
                ' InvokeAsyncCompletedEventArgs as the state object to this callback.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' All four parts of the base args are copied into the operation-specific args
                ' type, so handlers get the typed result. They must still check Error and
                ' Cancelled before reading it.
                RaiseEvent AddBatchCashReservationCompleted(Me, New AddBatchCashReservationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers then cannot tell
        ''' concurrent AddBatchCashReservation calls apart by their UserState.
        ''' </summary>
        Public Overloads Sub AddBatchCashReservationAsync(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Me.AddBatchCashReservationAsync(DTCashReserve, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The result arrives only through the
        ''' AddBatchCashReservationCompleted event, so subscribe before calling or the outcome is
        ''' dropped.
        ''' </summary>
        Public Overloads Sub AddBatchCashReservationAsync(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable, ByVal userState As Object)
            ' The three delegates are created on first use and then kept in fields, so later calls
            ' reuse the same delegate instances rather than allocating new ones.
            If (Me.onBeginAddBatchCashReservationDelegate Is Nothing) Then
                Me.onBeginAddBatchCashReservationDelegate = AddressOf Me.OnBeginAddBatchCashReservation
            End If
            If (Me.onEndAddBatchCashReservationDelegate Is Nothing) Then
                Me.onEndAddBatchCashReservationDelegate = AddressOf Me.OnEndAddBatchCashReservation
            End If
            If (Me.onAddBatchCashReservationCompletedDelegate Is Nothing) Then
                Me.onAddBatchCashReservationCompletedDelegate = AddressOf Me.OnAddBatchCashReservationCompleted
            End If
            ' The order of the values in the Object array is the contract with
            ' OnBeginAddBatchCashReservation. Here it is one slot, the table at index 0.
            ' InvokeAsync then calls the begin delegate, the end delegate once the channel
            ' finishes, and finally the completed delegate with userState.
            MyBase.InvokeAsync(Me.onBeginAddBatchCashReservationDelegate, New Object() {DTCashReserve}, Me.onEndAddBatchCashReservationDelegate, Me.onAddBatchCashReservationCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous interface member for ListCashReservationTrn. It blocks until the channel
        ''' returns the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListCashReservationTrn(ByVal request As PelnoVik.RS_CashService.ListCashReservationTrnRequest) As PelnoVik.RS_CashService.ListCashReservationTrnResponse Implements PelnoVik.RS_CashService.ICashService.ListCashReservationTrn
            Return MyBase.Channel.ListCashReservationTrn(request)
        End Function
        
        ''' <summary>
        ''' Blocking friendly overload. The fund code and reserve date go into the request exactly
        ''' as given, with no trimming or date normalisation in this class.
        ''' </summary>
        Public Function ListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.ListCashReservationTrnRequest = New PelnoVik.RS_CashService.ListCashReservationTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtReserveDate = v_dtReserveDate
            ' The interface cast sends the call to the Implements member above, which is the only
            ' path that reaches the channel.
            Dim retVal As PelnoVik.RS_CashService.ListCashReservationTrnResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ListCashReservationTrn(inValue)
            Return retVal.ListCashReservationTrnResult
        End Function
        
        ''' <summary>
        ''' Message-based Begin for ListCashReservationTrn. The paired End member must later receive
        ''' the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginListCashReservationTrn(ByVal request As PelnoVik.RS_CashService.ListCashReservationTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginListCashReservationTrn
            Return MyBase.Channel.BeginListCashReservationTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin that packs the two parameters the same way as the blocking overload. Both
        ''' paths therefore send identical request messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ListCashReservationTrnRequest = New PelnoVik.RS_CashService.ListCashReservationTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtReserveDate = v_dtReserveDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginListCashReservationTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member. It returns the raw response, from which the overload below
        ''' extracts the data table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndListCashReservationTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ListCashReservationTrnResponse Implements PelnoVik.RS_CashService.ICashService.EndListCashReservationTrn
            Return MyBase.Channel.EndListCashReservationTrn(result)
        End Function
        
        ''' <summary>
        ''' Completes the asynchronous list call and returns only the data table held in the
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndListCashReservationTrn(ByVal result As System.IAsyncResult) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.ListCashReservationTrnResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndListCashReservationTrn(result)
            Return retVal.ListCashReservationTrnResult
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in ListCashReservationTrnAsync: index 0 is the fund code and
        ''' index 1 the reserve date. Swapping their order in either place breaks the String-to-Date
        ''' or Date-to-String conversion at runtime.
        ''' </summary>
        Private Function OnBeginListCashReservationTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            ' The Date was boxed when the array was built. CType unboxes it, and because Date is a
            ' value type this slot is never Nothing.
            Dim v_dtReserveDate As Date = CType(inValues(1),Date)
            Return Me.BeginListCashReservationTrn(v_sFundCode, v_dtReserveDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned data table in a one-element array, which InvokeAsync stores as
        ''' e.Results for the Completed event.
        ''' </summary>
        Private Function OnEndListCashReservationTrn(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.LorvoVexCashReservationTrnDataTable = Me.EndListCashReservationTrn(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ListCashReservationTrnCompleted only when a handler is attached. It follows the
        ''' same state cast as OnAddBatchCashReservationCompleted.
        ''' </summary>
        Private Sub OnListCashReservationTrnCompleted(ByVal state As Object)
            If (Not (Me.ListCashReservationTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ListCashReservationTrnCompleted(Me, New ListCashReservationTrnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see no caller token in UserState.
        ''' </summary>
        Public Overloads Sub ListCashReservationTrnAsync(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date)
            Me.ListCashReservationTrnAsync(v_sFundCode, v_dtReserveDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three delegates that InvokeAsync needs for this operation, then starts
        ''' the call. Nothing is returned; the outcome comes only through the Completed event.
        ''' </summary>
        Public Overloads Sub ListCashReservationTrnAsync(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date, ByVal userState As Object)
            If (Me.onBeginListCashReservationTrnDelegate Is Nothing) Then
                Me.onBeginListCashReservationTrnDelegate = AddressOf Me.OnBeginListCashReservationTrn
            End If
            If (Me.onEndListCashReservationTrnDelegate Is Nothing) Then
                Me.onEndListCashReservationTrnDelegate = AddressOf Me.OnEndListCashReservationTrn
            End If
            If (Me.onListCashReservationTrnCompletedDelegate Is Nothing) Then
                Me.onListCashReservationTrnCompletedDelegate = AddressOf Me.OnListCashReservationTrnCompleted
            End If
            ' The array {fund code, reserve date} must keep this order, because
            ' OnBeginListCashReservationTrn reads it by position.
            MyBase.InvokeAsync(Me.onBeginListCashReservationTrnDelegate, New Object() {v_sFundCode, v_dtReserveDate}, Me.onEndListCashReservationTrnDelegate, Me.onListCashReservationTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking interface member for GetBankCharges, passing the request message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankCharges(ByVal request As PelnoVik.RS_CashService.GetBankChargesRequest) As PelnoVik.RS_CashService.GetBankChargesResponse Implements PelnoVik.RS_CashService.ICashService.GetBankCharges
            Return MyBase.Channel.GetBankCharges(request)
        End Function
        
        ''' <summary>
        ''' Blocking friendly overload that copies all six parameters into the request and returns
        ''' the charges data table. The two Double amounts are forwarded as given, with no range or
        ''' sign check here.
        ''' </summary>
        Public Function GetBankCharges(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String) As DsProCshBo.sp_CalcBankChargesDataTable
            Dim inValue As PelnoVik.RS_CashService.GetBankChargesRequest = New PelnoVik.RS_CashService.GetBankChargesRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_dDFBankCharges = v_dDFBankCharges
            inValue.v_dMaxAmount = v_dMaxAmount
            inValue.v_sCO_ID = v_sCO_ID
            ' The interface cast is needed so that this call reaches the Implements member rather
            ' than one of the friendly overloads with the same name.
            Dim retVal As PelnoVik.RS_CashService.GetBankChargesResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetBankCharges(inValue)
            Return retVal.GetBankChargesResult
        End Function
        
        ''' <summary>
        ''' Message-based Begin for GetBankCharges. It is completed through the matching End member
        ''' with the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBankCharges(ByVal request As PelnoVik.RS_CashService.GetBankChargesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetBankCharges
            Return MyBase.Channel.BeginGetBankCharges(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin with the same six fields as the blocking overload, plus callback and
        ''' state. Keep both field lists in step if the request grows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBankCharges(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetBankChargesRequest = New PelnoVik.RS_CashService.GetBankChargesRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_dDFBankCharges = v_dDFBankCharges
            inValue.v_dMaxAmount = v_dMaxAmount
            inValue.v_sCO_ID = v_sCO_ID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetBankCharges(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member that returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetBankCharges(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetBankChargesResponse Implements PelnoVik.RS_CashService.ICashService.EndGetBankCharges
            Return MyBase.Channel.EndGetBankCharges(result)
        End Function
        
        ''' <summary>
        ''' Completes an asynchronous GetBankCharges and returns the charges table from the
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBankCharges(ByVal result As System.IAsyncResult) As DsProCshBo.sp_CalcBankChargesDataTable
            Dim retVal As PelnoVik.RS_CashService.GetBankChargesResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetBankCharges(result)
            Return retVal.GetBankChargesResult
        End Function
        
        ''' <summary>
        ''' Reads the six values by position from the array built in GetBankChargesAsync.
        ''' </summary>
        Private Function OnBeginGetBankCharges(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTrnCode As String = CType(inValues(0),String)
            Dim v_dtSettleDate As Date = CType(inValues(1),Date)
            Dim v_sGlobalCurr As String = CType(inValues(2),String)
            ' Indexes 3 and 4 are both Double. If their order were swapped in GetBankChargesAsync,
            ' both casts would still succeed and the default bank charges and the max amount would
            ' silently trade places. For example, a call with 10.0 and 500.0 would send 500.0 as
            ' the default charge.
            Dim v_dDFBankCharges As Double = CType(inValues(3),Double)
            Dim v_dMaxAmount As Double = CType(inValues(4),Double)
            Dim v_sCO_ID As String = CType(inValues(5),String)
            Return Me.BeginGetBankCharges(v_sTrnCode, v_dtSettleDate, v_sGlobalCurr, v_dDFBankCharges, v_dMaxAmount, v_sCO_ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the charges table into the one-element results array that InvokeAsync expects from
        ''' an end delegate.
        ''' </summary>
        Private Function OnEndGetBankCharges(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.sp_CalcBankChargesDataTable = Me.EndGetBankCharges(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the base class completion args into GetBankChargesCompletedEventArgs, and only
        ''' when GetBankChargesCompleted has subscribers.
        ''' </summary>
        Private Sub OnGetBankChargesCompleted(ByVal state As Object)
            If (Not (Me.GetBankChargesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBankChargesCompleted(Me, New GetBankChargesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetBankChargesAsync(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String)
            Me.GetBankChargesAsync(v_sTrnCode, v_dtSettleDate, v_sGlobalCurr, v_dDFBankCharges, v_dMaxAmount, v_sCO_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetBankCharges through InvokeAsync after creating its three delegates on first
        ''' use. The result is delivered only by the GetBankChargesCompleted event.
        ''' </summary>
        Public Overloads Sub GetBankChargesAsync(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String, ByVal userState As Object)
            If (Me.onBeginGetBankChargesDelegate Is Nothing) Then
                Me.onBeginGetBankChargesDelegate = AddressOf Me.OnBeginGetBankCharges
            End If
            If (Me.onEndGetBankChargesDelegate Is Nothing) Then
                Me.onEndGetBankChargesDelegate = AddressOf Me.OnEndGetBankCharges
            End If
            If (Me.onGetBankChargesCompletedDelegate Is Nothing) Then
                Me.onGetBankChargesCompletedDelegate = AddressOf Me.OnGetBankChargesCompleted
            End If
            ' This six-element array fixes the positions that OnBeginGetBankCharges reads: trn
            ' code, settle date, currency, default charges, max amount, company id.
            MyBase.InvokeAsync(Me.onBeginGetBankChargesDelegate, New Object() {v_sTrnCode, v_dtSettleDate, v_sGlobalCurr, v_dDFBankCharges, v_dMaxAmount, v_sCO_ID}, Me.onEndGetBankChargesDelegate, Me.onGetBankChargesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking interface member for UploadBankChargestoMJ, sent straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_CashService.UploadBankChargestoMJRequest) As PelnoVik.RS_CashService.UploadBankChargestoMJResponse Implements PelnoVik.RS_CashService.ICashService.UploadBankChargestoMJ
            Return MyBase.Channel.UploadBankChargestoMJ(request)
        End Function
        
        ''' <summary>
        ''' Sends a charges table, typically one obtained from GetBankCharges since the types match,
        ''' together with settle date, company id, currency and trn code. It returns the service's
        ''' Boolean result. The parameter order here differs from GetBankCharges, with company id
        ''' third rather than last, so callers must not reuse argument lists between the two.
        ''' </summary>
        Public Function UploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UploadBankChargestoMJRequest = New PelnoVik.RS_CashService.UploadBankChargestoMJRequest()
            inValue.v_DT = v_DT
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_CashService.UploadBankChargestoMJResponse = CType(Me,PelnoVik.RS_CashService.ICashService).UploadBankChargestoMJ(inValue)
            ' Returns only the Boolean field of the response. The meaning of the Boolean is
            ' defined by the service, not by this proxy.
            Return retVal.UploadBankChargestoMJResult
        End Function
        
        ''' <summary>
        ''' Message-based Begin for UploadBankChargestoMJ. The paired End must receive the same
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUploadBankChargestoMJ(ByVal request As PelnoVik.RS_CashService.UploadBankChargestoMJRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginUploadBankChargestoMJ
            Return MyBase.Channel.BeginUploadBankChargestoMJ(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin with the same five request fields as the blocking overload, followed by
        ''' callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UploadBankChargestoMJRequest = New PelnoVik.RS_CashService.UploadBankChargestoMJRequest()
            inValue.v_DT = v_DT
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_sTrnCode = v_sTrnCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginUploadBankChargestoMJ(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member that returns the raw upload response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndUploadBankChargestoMJ(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadBankChargestoMJResponse Implements PelnoVik.RS_CashService.ICashService.EndUploadBankChargestoMJ
            Return MyBase.Channel.EndUploadBankChargestoMJ(result)
        End Function
        
        ''' <summary>
        ''' Completes an asynchronous upload and unwraps the Boolean result field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUploadBankChargestoMJ(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UploadBankChargestoMJResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndUploadBankChargestoMJ(result)
            Return retVal.UploadBankChargestoMJResult
        End Function
        
        ''' <summary>
        ''' Unpacks the five values in the order set by UploadBankChargestoMJAsync. Indexes 2, 3 and
        ''' 4 are all Strings, so a reorder there would pass the casts and silently send the wrong
        ''' company id, currency or trn code.
        ''' </summary>
        Private Function OnBeginUploadBankChargestoMJ(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As DsProCshBo.sp_CalcBankChargesDataTable = CType(inValues(0),DsProCshBo.sp_CalcBankChargesDataTable)
            Dim v_dtSettleDate As Date = CType(inValues(1),Date)
            Dim v_sCompanyID As String = CType(inValues(2),String)
            Dim v_sGlobalCurr As String = CType(inValues(3),String)
            Dim v_sTrnCode As String = CType(inValues(4),String)
            Return Me.BeginUploadBankChargestoMJ(v_DT, v_dtSettleDate, v_sCompanyID, v_sGlobalCurr, v_sTrnCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean into the one-element results array for e.Results.
        ''' </summary>
        Private Function OnEndUploadBankChargestoMJ(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUploadBankChargestoMJ(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UploadBankChargestoMJCompleted with typed args only when a handler is attached,
        ''' and otherwise does nothing.
        ''' </summary>
        Private Sub OnUploadBankChargestoMJCompleted(ByVal state As Object)
            If (Not (Me.UploadBankChargestoMJCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UploadBankChargestoMJCompleted(Me, New UploadBankChargestoMJCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub UploadBankChargestoMJAsync(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String)
            Me.UploadBankChargestoMJAsync(v_DT, v_dtSettleDate, v_sCompanyID, v_sGlobalCurr, v_sTrnCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for the upload. It caches the delegates on first use and hands
        ''' everything to InvokeAsync.
        ''' </summary>
        Public Overloads Sub UploadBankChargestoMJAsync(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String, ByVal userState As Object)
            If (Me.onBeginUploadBankChargestoMJDelegate Is Nothing) Then
                Me.onBeginUploadBankChargestoMJDelegate = AddressOf Me.OnBeginUploadBankChargestoMJ
            End If
            If (Me.onEndUploadBankChargestoMJDelegate Is Nothing) Then
                Me.onEndUploadBankChargestoMJDelegate = AddressOf Me.OnEndUploadBankChargestoMJ
            End If
            If (Me.onUploadBankChargestoMJCompletedDelegate Is Nothing) Then
                Me.onUploadBankChargestoMJCompletedDelegate = AddressOf Me.OnUploadBankChargestoMJCompleted
            End If
            ' The array order {table, settle date, company id, currency, trn code} is the
            ' positional contract with OnBeginUploadBankChargestoMJ.
            MyBase.InvokeAsync(Me.onBeginUploadBankChargestoMJDelegate, New Object() {v_DT, v_dtSettleDate, v_sCompanyID, v_sGlobalCurr, v_sTrnCode}, Me.onEndUploadBankChargestoMJDelegate, Me.onUploadBankChargestoMJCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking interface member for GetCashCurrentHoldingByFundNTradeDate. Its response
        ''' carries a table type from the RS_JALVIVIK namespace rather than DsProCshBo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse Implements PelnoVik.RS_CashService.ICashService.GetCashCurrentHoldingByFundNTradeDate
            Return MyBase.Channel.GetCashCurrentHoldingByFundNTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Blocking friendly overload that wraps the fund code and trade date and returns the
        ''' position history table from the response.
        ''' </summary>
        Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest = New PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetCashCurrentHoldingByFundNTradeDate(inValue)
            Return retVal.GetCashCurrentHoldingByFundNTradeDateResult
        End Function
        
        ''' <summary>
        ''' Message-based Begin for the holdings query, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCashCurrentHoldingByFundNTradeDate
            Return MyBase.Channel.BeginGetCashCurrentHoldingByFundNTradeDate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin that builds the same two-field request as the blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest = New PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCashCurrentHoldingByFundNTradeDate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member that returns the full holdings response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetCashCurrentHoldingByFundNTradeDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCashCurrentHoldingByFundNTradeDate
            Return MyBase.Channel.EndGetCashCurrentHoldingByFundNTradeDate(result)
        End Function
        
        ''' <summary>
        ''' Completes the asynchronous holdings query and returns only the position table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashCurrentHoldingByFundNTradeDate(ByVal result As System.IAsyncResult) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim retVal As PelnoVik.RS_CashService.GetCashCurrentHoldingByFundNTradeDateResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCashCurrentHoldingByFundNTradeDate(result)
            Return retVal.GetCashCurrentHoldingByFundNTradeDateResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the fund code and index 1 the trade date, matching the array built in
        ''' GetCashCurrentHoldingByFundNTradeDateAsync.
        ''' </summary>
        Private Function OnBeginGetCashCurrentHoldingByFundNTradeDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtTradeDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetCashCurrentHoldingByFundNTradeDate(v_sFundCode, v_dtTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the position table as the single element of the results array.
        ''' </summary>
        Private Function OnEndGetCashCurrentHoldingByFundNTradeDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable = Me.EndGetCashCurrentHoldingByFundNTradeDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base completion state into
        ''' GetCashCurrentHoldingByFundNTradeDateCompletedEventArgs and raises the event when it has
        ''' handlers.
        ''' </summary>
        Private Sub OnGetCashCurrentHoldingByFundNTradeDateCompleted(ByVal state As Object)
            If (Not (Me.GetCashCurrentHoldingByFundNTradeDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashCurrentHoldingByFundNTradeDateCompleted(Me, New GetCashCurrentHoldingByFundNTradeDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetCashCurrentHoldingByFundNTradeDateAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            Me.GetCashCurrentHoldingByFundNTradeDateAsync(v_sFundCode, v_dtTradeDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches this operation's three delegates on first use, then starts the call through
        ''' InvokeAsync. The result arrives only through the Completed event.
        ''' </summary>
        Public Overloads Sub GetCashCurrentHoldingByFundNTradeDateAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginGetCashCurrentHoldingByFundNTradeDateDelegate Is Nothing) Then
                Me.onBeginGetCashCurrentHoldingByFundNTradeDateDelegate = AddressOf Me.OnBeginGetCashCurrentHoldingByFundNTradeDate
            End If
            If (Me.onEndGetCashCurrentHoldingByFundNTradeDateDelegate Is Nothing) Then
                Me.onEndGetCashCurrentHoldingByFundNTradeDateDelegate = AddressOf Me.OnEndGetCashCurrentHoldingByFundNTradeDate
            End If
            If (Me.onGetCashCurrentHoldingByFundNTradeDateCompletedDelegate Is Nothing) Then
                Me.onGetCashCurrentHoldingByFundNTradeDateCompletedDelegate = AddressOf Me.OnGetCashCurrentHoldingByFundNTradeDateCompleted
            End If
            ' The array {fund code, trade date} must keep this order for
            ' OnBeginGetCashCurrentHoldingByFundNTradeDate.
            MyBase.InvokeAsync(Me.onBeginGetCashCurrentHoldingByFundNTradeDateDelegate, New Object() {v_sFundCode, v_dtTradeDate}, Me.onEndGetCashCurrentHoldingByFundNTradeDateDelegate, Me.onGetCashCurrentHoldingByFundNTradeDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking interface member for GetFRXTrnListing, passing the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFRXTrnListing(ByVal request As PelnoVik.RS_CashService.GetFRXTrnListingRequest) As PelnoVik.RS_CashService.GetFRXTrnListingResponse Implements PelnoVik.RS_CashService.ICashService.GetFRXTrnListing
            Return MyBase.Channel.GetFRXTrnListing(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two arguments as GetCashCurrentHoldingByFundNTradeDate but returns
        ''' LorvoVexPositionTrnDataTable, not the holdings table. A result assigned to the wrong table
        ''' type fails only at runtime under Option Strict Off.
        ''' </summary>
        Public Function GetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFRXTrnListingRequest = New PelnoVik.RS_CashService.GetFRXTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            ' The interface cast routes this call to the Implements member above, not back into
            ' this overload.
            Dim retVal As PelnoVik.RS_CashService.GetFRXTrnListingResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetFRXTrnListing(inValue)
            Return retVal.GetFRXTrnListingResult
        End Function
        
        ''' <summary>
        ''' Message-based Begin for GetFRXTrnListing. The caller must finish it through the
        ''' contract's EndGetFRXTrnListing with the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFRXTrnListing(ByVal request As PelnoVik.RS_CashService.GetFRXTrnListingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetFRXTrnListing
            Return MyBase.Channel.BeginGetFRXTrnListing(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Friendly Begin that builds the same fund code and trade date request as the blocking
        ''' GetFRXTrnListing overload, then starts it through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFRXTrnListingRequest = New PelnoVik.RS_CashService.GetFRXTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetFRXTrnListing(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
