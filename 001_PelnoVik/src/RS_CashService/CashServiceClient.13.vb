' Exposes the remote cash service as typed calls for a reverse-repo threshold update, two margin
' lookups, a position transaction lookup, two margin reversals and an upliftment listing, all sent
' over one ClientBase channel. Most operations come in three styles. The synchronous style packs
' its arguments into a request message, calls itself through ICashService so the interface member
' forwards the message to MyBase.Channel, and then unwraps the result field of the response. The
' Begin/End style splits that same path across an IAsyncResult. The event style gives
' ClientBase.InvokeAsync three delegates, cached per operation: one unpacks an Object array, one
' packs the result into an array, and one raises a typed Completed event. Option Strict is the
' reason every value read back from an Object array is converted with an explicit CType.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' InvokeAsync calls this after the end delegate has returned or thrown. Its state is
        ''' ClientBase's InvokeAsyncCompletedEventArgs, which carries the end delegate's Object
        ''' array, any exception, the cancel flag and the caller's userState. ClientBase posts it
        ''' through the synchronization context captured when the call started, so UI handlers run
        ''' on the thread that started the call.
        ''' </summary>
        Private Sub OnReverseRepoUpdateThresholdCompleted(ByVal state As Object)
            ' ReverseRepoUpdateThresholdCompletedEvent is the hidden field Visual Basic keeps for
            ' the ReverseRepoUpdateThresholdCompleted event. It stays Nothing while no handler is
            ' attached, so the typed args are only built when someone is listening.
            If (Not (Me.ReverseRepoUpdateThresholdCompletedEvent) Is Nothing) Then
                ' The cast throws InvalidCastException for any other state type. This method is
                ' only valid as the completion callback handed to InvokeAsync and must not be
                ' called directly.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Results is the array the end delegate returned. When the call fails, the
                ' exception travels in Error instead, so handlers should check Error before
                ' reading the result.
                RaiseEvent ReverseRepoUpdateThresholdCompleted(Me, New ReverseRepoUpdateThresholdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell concurrent calls made through this
        ''' overload apart by UserState.
        ''' </summary>
        Public Overloads Sub ReverseRepoUpdateThresholdAsync(ByVal v_sDTCol As System.Data.DataTable)
            Me.ReverseRepoUpdateThresholdAsync(v_sDTCol, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the call is queued, and the outcome arrives only through
        ''' ReverseRepoUpdateThresholdCompleted. Each delegate field is filled on first use and
        ''' reused by later calls on the same client, so each Async call avoids allocating three new
        ''' delegates.
        ''' </summary>
        Public Overloads Sub ReverseRepoUpdateThresholdAsync(ByVal v_sDTCol As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginReverseRepoUpdateThresholdDelegate Is Nothing) Then
                Me.onBeginReverseRepoUpdateThresholdDelegate = AddressOf Me.OnBeginReverseRepoUpdateThreshold
            End If
            If (Me.onEndReverseRepoUpdateThresholdDelegate Is Nothing) Then
                Me.onEndReverseRepoUpdateThresholdDelegate = AddressOf Me.OnEndReverseRepoUpdateThreshold
            End If
            If (Me.onReverseRepoUpdateThresholdCompletedDelegate Is Nothing) Then
                Me.onReverseRepoUpdateThresholdCompletedDelegate = AddressOf Me.OnReverseRepoUpdateThresholdCompleted
            End If
            ' The begin delegate receives this one-element array as its inValues, so the slot
            ' order here is the order it must read. userState rides through untouched to the
            ' completion args.
            Me.InvokeAsync(Me.onBeginReverseRepoUpdateThresholdDelegate, New Object() {v_sDTCol}, Me.onEndReverseRepoUpdateThresholdDelegate, Me.onReverseRepoUpdateThresholdCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member by handing the request message straight to the channel.
        ''' The string overload below reaches it through the interface cast. EditorBrowsable
        ''' Advanced only hides it from default IntelliSense lists; the method stays public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse Implements PelnoVik.RS_CashService.ICashService.GetMarginByEditqEventTrxID
            ' Blocks until the service replies, and service faults and communication errors
            ' surface here as exceptions.
            Return MyBase.Channel.GetMarginByEditqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' The result is the DsProCshBo variant of LorvoVexPositionTrnDataTable, which is distinct
        ''' from the DsProGenBo one returned by GetPositionTrnByqTrnCodeqMasterID.
        ''' </summary>
        Public Function GetMarginByEditqEventTrxID(ByVal v_qTrnID As String) As PelnoVik.RS_CashService.DsProCshBo.LorvoVexPositionTrnDataTable
            ' Wraps the single ID in a fresh request message. Nothing checks the ID, so a Nothing
            ' or empty value is sent as it is.
            Dim inValue As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest = New PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest()
            inValue.v_qTrnID = v_qTrnID
            ' The interface cast is what routes the message to
            ' RS_CashService_ICashService_GetMarginByEditqEventTrxID, because that implementation
            ' has a different name from this method.
            Dim retVal As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetMarginByEditqEventTrxID(inValue)
            ' Only the result field is handed back, and if the service left it empty the caller
            ' receives Nothing.
            Return retVal.GetMarginByEditqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' Forwards the request to the channel's Begin call. The returned IAsyncResult must later
        ''' go to the matching End method on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginGetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetMarginByEditqEventTrxID
            Return MyBase.Channel.BeginGetMarginByEditqEventTrxID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request message as the synchronous wrapper, so both paths send identical
        ''' content. callback fires once the reply is ready, and asyncState comes back as the
        ''' AsyncState of the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMarginByEditqEventTrxID(ByVal v_qTrnID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest = New PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDRequest()
            inValue.v_qTrnID = v_qTrnID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetMarginByEditqEventTrxID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call started by the matching Begin. It blocks if the reply has not
        ''' arrived yet, and a service fault is thrown here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetMarginByEditqEventTrxID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetMarginByEditqEventTrxID
            Return MyBase.Channel.EndGetMarginByEditqEventTrxID(result)
        End Function
        
        ''' <summary>
        ''' OnEndGetMarginByEditqEventTrxID calls this method too, so event-based callers and
        ''' Begin/End callers get the same unwrapped table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetMarginByEditqEventTrxID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DsProCshBo.LorvoVexPositionTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetMarginByEditqEventTrxIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetMarginByEditqEventTrxID(result)
            Return retVal.GetMarginByEditqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' InvokeAsync hands this method the array built in GetMarginByEditqEventTrxIDAsync, and
        ''' index 0 must hold the transaction ID. CType turns a Nothing slot into a Nothing string
        ''' instead of failing.
        ''' </summary>
        Private Function OnBeginGetMarginByEditqEventTrxID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qTrnID As String = CType(inValues(0),String)
            Return Me.BeginGetMarginByEditqEventTrxID(v_qTrnID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the table as the only element of an array. ClientBase stores that array as the
        ''' Results of the completion state.
        ''' </summary>
        Private Function OnEndGetMarginByEditqEventTrxID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_CashService.DsProCshBo.LorvoVexPositionTrnDataTable = Me.EndGetMarginByEditqEventTrxID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Does nothing while GetMarginByEditqEventTrxIDCompleted has no handlers. Otherwise it
        ''' converts ClientBase's completion state into GetMarginByEditqEventTrxIDCompletedEventArgs
        ''' and raises the event on this client.
        ''' </summary>
        Private Sub OnGetMarginByEditqEventTrxIDCompleted(ByVal state As Object)
            If (Not (Me.GetMarginByEditqEventTrxIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetMarginByEditqEventTrxIDCompleted(Me, New GetMarginByEditqEventTrxIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetMarginByEditqEventTrxIDAsync(ByVal v_qTrnID As String)
            Me.GetMarginByEditqEventTrxIDAsync(v_qTrnID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are filled once per client instance. InvokeAsync then runs
        ''' begin, end and completion in that order, with the transaction ID as the sole argument.
        ''' </summary>
        Public Overloads Sub GetMarginByEditqEventTrxIDAsync(ByVal v_qTrnID As String, ByVal userState As Object)
            If (Me.onBeginGetMarginByEditqEventTrxIDDelegate Is Nothing) Then
                Me.onBeginGetMarginByEditqEventTrxIDDelegate = AddressOf Me.OnBeginGetMarginByEditqEventTrxID
            End If
            If (Me.onEndGetMarginByEditqEventTrxIDDelegate Is Nothing) Then
                Me.onEndGetMarginByEditqEventTrxIDDelegate = AddressOf Me.OnEndGetMarginByEditqEventTrxID
            End If
            If (Me.onGetMarginByEditqEventTrxIDCompletedDelegate Is Nothing) Then
                Me.onGetMarginByEditqEventTrxIDCompletedDelegate = AddressOf Me.OnGetMarginByEditqEventTrxIDCompleted
            End If
            Me.InvokeAsync(Me.onBeginGetMarginByEditqEventTrxIDDelegate, New Object() {v_qTrnID}, Me.onEndGetMarginByEditqEventTrxIDDelegate, Me.onGetMarginByEditqEventTrxIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This interface member keeps the plain operation name and stays public. It therefore
        ''' forms an overload pair with the two-string wrapper below: a request message picks this
        ''' one, and two strings pick the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse Implements PelnoVik.RS_CashService.ICashService.GetPositionTrnByqTrnCodeqMasterID
            Return MyBase.Channel.GetPositionTrnByqTrnCodeqMasterID(request)
        End Function
        
        ''' <summary>
        ''' The result type lives in RS_JALVIVIK rather than RS_CashService, so callers get a
        ''' DsProGenBo table even though the call goes to the cash service. Both IDs are copied into
        ''' the request without checks.
        ''' </summary>
        Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest = New PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest()
            inValue.v_qTrnID = v_qTrnID
            inValue.v_qMasterID = v_qMasterID
            ' The interface cast lands in the request overload just above, which is the one that
            ' sends the message on the channel.
            Dim retVal As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetPositionTrnByqTrnCodeqMasterID(inValue)
            Return retVal.GetPositionTrnByqTrnCodeqMasterIDResult
        End Function
        
        ''' <summary>
        ''' Also keeps the plain name and overloads the string version below. Passing a
        ''' GetPositionTrnByqTrnCodeqMasterIDRequest selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetPositionTrnByqTrnCodeqMasterID
            Return MyBase.Channel.BeginGetPositionTrnByqTrnCodeqMasterID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both parameters are strings, so swapping the transaction ID and master ID still compiles
        ''' and is sent without any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest = New PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDRequest()
            inValue.v_qTrnID = v_qTrnID
            inValue.v_qMasterID = v_qMasterID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetPositionTrnByqTrnCodeqMasterID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End wrapper below has the same parameter list and differs only in return type.
        ''' Visual Basic cannot overload on return type alone, so this implementation needs the
        ''' prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetPositionTrnByqTrnCodeqMasterID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetPositionTrnByqTrnCodeqMasterID
            Return MyBase.Channel.EndGetPositionTrnByqTrnCodeqMasterID(result)
        End Function
        
        ''' <summary>
        ''' Accept only an IAsyncResult from BeginGetPositionTrnByqTrnCodeqMasterID on this client,
        ''' since it is passed straight on to the channel's End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetPositionTrnByqTrnCodeqMasterID(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetPositionTrnByqTrnCodeqMasterIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetPositionTrnByqTrnCodeqMasterID(result)
            Return retVal.GetPositionTrnByqTrnCodeqMasterIDResult
        End Function
        
        ''' <summary>
        ''' Reads index 0 as the transaction ID and index 1 as the master ID, matching the array
        ''' order in GetPositionTrnByqTrnCodeqMasterIDAsync. An array shorter than two elements
        ''' throws IndexOutOfRangeException here.
        ''' </summary>
        Private Function OnBeginGetPositionTrnByqTrnCodeqMasterID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qTrnID As String = CType(inValues(0),String)
            Dim v_qMasterID As String = CType(inValues(1),String)
            Return Me.BeginGetPositionTrnByqTrnCodeqMasterID(v_qTrnID, v_qMasterID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DsProGenBo table as the single element of the Results array that the
        ''' completion handler receives.
        ''' </summary>
        Private Function OnEndGetPositionTrnByqTrnCodeqMasterID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetPositionTrnByqTrnCodeqMasterID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetPositionTrnByqTrnCodeqMasterIDCompleted only when a handler is attached. It
        ''' uses the state ClientBase passes once the end delegate has returned or thrown.
        ''' </summary>
        Private Sub OnGetPositionTrnByqTrnCodeqMasterIDCompleted(ByVal state As Object)
            If (Not (Me.GetPositionTrnByqTrnCodeqMasterIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetPositionTrnByqTrnCodeqMasterIDCompleted(Me, New GetPositionTrnByqTrnCodeqMasterIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPositionTrnByqTrnCodeqMasterIDAsync(ByVal v_qTrnID As String, ByVal v_qMasterID As String)
            Me.GetPositionTrnByqTrnCodeqMasterIDAsync(v_qTrnID, v_qMasterID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array {v_qTrnID, v_qMasterID} fixes the slot order that
        ''' OnBeginGetPositionTrnByqTrnCodeqMasterID reads, so change the two together.
        ''' </summary>
        Public Overloads Sub GetPositionTrnByqTrnCodeqMasterIDAsync(ByVal v_qTrnID As String, ByVal v_qMasterID As String, ByVal userState As Object)
            If (Me.onBeginGetPositionTrnByqTrnCodeqMasterIDDelegate Is Nothing) Then
                Me.onBeginGetPositionTrnByqTrnCodeqMasterIDDelegate = AddressOf Me.OnBeginGetPositionTrnByqTrnCodeqMasterID
            End If
            If (Me.onEndGetPositionTrnByqTrnCodeqMasterIDDelegate Is Nothing) Then
                Me.onEndGetPositionTrnByqTrnCodeqMasterIDDelegate = AddressOf Me.OnEndGetPositionTrnByqTrnCodeqMasterID
            End If
            If (Me.onGetPositionTrnByqTrnCodeqMasterIDCompletedDelegate Is Nothing) Then
                Me.onGetPositionTrnByqTrnCodeqMasterIDCompletedDelegate = AddressOf Me.OnGetPositionTrnByqTrnCodeqMasterIDCompleted
            End If
            Me.InvokeAsync(Me.onBeginGetPositionTrnByqTrnCodeqMasterIDDelegate, New Object() {v_qTrnID, v_qMasterID}, Me.onEndGetPositionTrnByqTrnCodeqMasterIDDelegate, Me.onGetPositionTrnByqTrnCodeqMasterIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the facility lookup. It forwards the message unchanged and
        ''' blocks until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_GetMarginByqFacilityID(ByVal request As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest) As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.GetMarginByqFacilityID
            Return MyBase.Channel.GetMarginByqFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Returns a manual journal table from RS_JALVIVIK.DsProGenBo, not a position table like
        ''' the other margin lookup. The request field here is v_qFacID, while the facility reversal
        ''' below uses v_qFacilityID.
        ''' </summary>
        Public Function GetMarginByqFacilityID(ByVal v_qFacID As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest = New PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest()
            inValue.v_qFacID = v_qFacID
            ' Routed through the interface to RS_CashService_ICashService_GetMarginByqFacilityID,
            ' which talks to the channel.
            Dim retVal As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetMarginByqFacilityID(inValue)
            Return retVal.GetMarginByqFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Starts the channel call and returns the IAsyncResult that EndGetMarginByqFacilityID
        ''' needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginGetMarginByqFacilityID(ByVal request As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetMarginByqFacilityID
            Return MyBase.Channel.BeginGetMarginByqFacilityID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same one-field request as the synchronous wrapper before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMarginByqFacilityID(ByVal v_qFacID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest = New PelnoVik.RS_CashService.GetMarginByqFacilityIDRequest()
            inValue.v_qFacID = v_qFacID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetMarginByqFacilityID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the channel call, and any fault from the service is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetMarginByqFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetMarginByqFacilityID
            Return MyBase.Channel.EndGetMarginByqFacilityID(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the manual journal table. OnEndGetMarginByqFacilityID relies on this method for
        ''' the event-based path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetMarginByqFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetMarginByqFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetMarginByqFacilityID(result)
            Return retVal.GetMarginByqFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Index 0 must hold the facility ID placed there by GetMarginByqFacilityIDAsync.
        ''' </summary>
        Private Function OnBeginGetMarginByqFacilityID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFacID As String = CType(inValues(0),String)
            Return Me.BeginGetMarginByqFacilityID(v_qFacID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the manual journal table into the one-element Results array.
        ''' </summary>
        Private Function OnEndGetMarginByqFacilityID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable = Me.EndGetMarginByqFacilityID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds GetMarginByqFacilityIDCompletedEventArgs only when
        ''' GetMarginByqFacilityIDCompleted has a handler.
        ''' </summary>
        Private Sub OnGetMarginByqFacilityIDCompleted(ByVal state As Object)
            If (Not (Me.GetMarginByqFacilityIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetMarginByqFacilityIDCompleted(Me, New GetMarginByqFacilityIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetMarginByqFacilityIDAsync(ByVal v_qFacID As String)
            Me.GetMarginByqFacilityIDAsync(v_qFacID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then queues the call with the facility ID as
        ''' the only argument.
        ''' </summary>
        Public Overloads Sub GetMarginByqFacilityIDAsync(ByVal v_qFacID As String, ByVal userState As Object)
            If (Me.onBeginGetMarginByqFacilityIDDelegate Is Nothing) Then
                Me.onBeginGetMarginByqFacilityIDDelegate = AddressOf Me.OnBeginGetMarginByqFacilityID
            End If
            If (Me.onEndGetMarginByqFacilityIDDelegate Is Nothing) Then
                Me.onEndGetMarginByqFacilityIDDelegate = AddressOf Me.OnEndGetMarginByqFacilityID
            End If
            If (Me.onGetMarginByqFacilityIDCompletedDelegate Is Nothing) Then
                Me.onGetMarginByqFacilityIDCompletedDelegate = AddressOf Me.OnGetMarginByqFacilityIDCompleted
            End If
            Me.InvokeAsync(Me.onBeginGetMarginByqFacilityIDDelegate, New Object() {v_qFacID}, Me.onEndGetMarginByqFacilityIDDelegate, Me.onGetMarginByqFacilityIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for reversal by event ID, sending the request message directly
        ''' on the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_ReverseMargin(ByVal request As PelnoVik.RS_CashService.ReverseMarginRequest) As PelnoVik.RS_CashService.ReverseMarginResponse Implements PelnoVik.RS_CashService.ICashService.ReverseMargin
            Return MyBase.Channel.ReverseMargin(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean without interpreting it. False is whatever the service
        ''' reports, while transport errors and service faults arrive as exceptions instead.
        ''' </summary>
        Public Function ReverseMargin(ByVal v_EventID As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseMarginRequest = New PelnoVik.RS_CashService.ReverseMarginRequest()
            inValue.v_EventID = v_EventID
            Dim retVal As PelnoVik.RS_CashService.ReverseMarginResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseMargin(inValue)
            Return retVal.ReverseMarginResult
        End Function
        
        ''' <summary>
        ''' Starts the reversal on the channel, and the result is collected later with
        ''' EndReverseMargin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginReverseMargin(ByVal request As PelnoVik.RS_CashService.ReverseMarginRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseMargin
            Return MyBase.Channel.BeginReverseMargin(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the event ID in a request message, just as the synchronous ReverseMargin does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseMargin(ByVal v_EventID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseMarginRequest = New PelnoVik.RS_CashService.ReverseMarginRequest()
            inValue.v_EventID = v_EventID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseMargin(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and throws any service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndReverseMargin(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseMarginResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseMargin
            Return MyBase.Channel.EndReverseMargin(result)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginReverseMargin on this client and returns the unwrapped
        ''' flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseMargin(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseMarginResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseMargin(result)
            Return retVal.ReverseMarginResult
        End Function
        
        ''' <summary>
        ''' Index 0 must hold the event ID placed there by ReverseMarginAsync.
        ''' </summary>
        Private Function OnBeginReverseMargin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_EventID As String = CType(inValues(0),String)
            Return Me.BeginReverseMargin(v_EventID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed into the array, so the completion args receive it as an Object.
        ''' </summary>
        Private Function OnEndReverseMargin(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseMargin(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ReverseMarginCompleted only when a handler is attached, carrying the boxed flag
        ''' or the error.
        ''' </summary>
        Private Sub OnReverseMarginCompleted(ByVal state As Object)
            If (Not (Me.ReverseMarginCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseMarginCompleted(Me, New ReverseMarginCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReverseMarginAsync(ByVal v_EventID As String)
            Me.ReverseMarginAsync(v_EventID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and queues the reversal with the event ID as the sole
        ''' argument.
        ''' </summary>
        Public Overloads Sub ReverseMarginAsync(ByVal v_EventID As String, ByVal userState As Object)
            If (Me.onBeginReverseMarginDelegate Is Nothing) Then
                Me.onBeginReverseMarginDelegate = AddressOf Me.OnBeginReverseMargin
            End If
            If (Me.onEndReverseMarginDelegate Is Nothing) Then
                Me.onEndReverseMarginDelegate = AddressOf Me.OnEndReverseMargin
            End If
            If (Me.onReverseMarginCompletedDelegate Is Nothing) Then
                Me.onReverseMarginCompletedDelegate = AddressOf Me.OnReverseMarginCompleted
            End If
            Me.InvokeAsync(Me.onBeginReverseMarginDelegate, New Object() {v_EventID}, Me.onEndReverseMarginDelegate, Me.onReverseMarginCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for reversal by facility, forwarding the message to the channel
        ''' and blocking for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.ReverseMarginByFacilityID
            Return MyBase.Channel.ReverseMarginByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Same shape as ReverseMargin but keyed by facility ID, and the Boolean result is passed
        ''' through as the service returns it.
        ''' </summary>
        Public Function ReverseMarginByFacilityID(ByVal v_qFacilityID As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest = New PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest()
            inValue.v_qFacilityID = v_qFacilityID
            Dim retVal As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ReverseMarginByFacilityID(inValue)
            Return retVal.ReverseMarginByFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Starts the facility reversal on the channel and returns the handle for
        ''' EndReverseMarginByFacilityID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginReverseMarginByFacilityID(ByVal request As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseMarginByFacilityID
            Return MyBase.Channel.BeginReverseMarginByFacilityID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the facility ID into v_qFacilityID of a new request before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseMarginByFacilityID(ByVal v_qFacilityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest = New PelnoVik.RS_CashService.ReverseMarginByFacilityIDRequest()
            inValue.v_qFacilityID = v_qFacilityID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginReverseMarginByFacilityID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the channel call, and any service fault is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndReverseMarginByFacilityID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseMarginByFacilityID
            Return MyBase.Channel.EndReverseMarginByFacilityID(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the Boolean from the response, and OnEndReverseMarginByFacilityID relies on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseMarginByFacilityID(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.ReverseMarginByFacilityIDResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndReverseMarginByFacilityID(result)
            Return retVal.ReverseMarginByFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Index 0 must hold the facility ID from ReverseMarginByFacilityIDAsync.
        ''' </summary>
        Private Function OnBeginReverseMarginByFacilityID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFacilityID As String = CType(inValues(0),String)
            Return Me.BeginReverseMarginByFacilityID(v_qFacilityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the result flag into the one-element Results array.
        ''' </summary>
        Private Function OnEndReverseMarginByFacilityID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseMarginByFacilityID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building event args when ReverseMarginByFacilityIDCompleted has no handler.
        ''' </summary>
        Private Sub OnReverseMarginByFacilityIDCompleted(ByVal state As Object)
            If (Not (Me.ReverseMarginByFacilityIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseMarginByFacilityIDCompleted(Me, New ReverseMarginByFacilityIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReverseMarginByFacilityIDAsync(ByVal v_qFacilityID As String)
            Me.ReverseMarginByFacilityIDAsync(v_qFacilityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and queues the call with the facility ID as the only
        ''' element.
        ''' </summary>
        Public Overloads Sub ReverseMarginByFacilityIDAsync(ByVal v_qFacilityID As String, ByVal userState As Object)
            If (Me.onBeginReverseMarginByFacilityIDDelegate Is Nothing) Then
                Me.onBeginReverseMarginByFacilityIDDelegate = AddressOf Me.OnBeginReverseMarginByFacilityID
            End If
            If (Me.onEndReverseMarginByFacilityIDDelegate Is Nothing) Then
                Me.onEndReverseMarginByFacilityIDDelegate = AddressOf Me.OnEndReverseMarginByFacilityID
            End If
            If (Me.onReverseMarginByFacilityIDCompletedDelegate Is Nothing) Then
                Me.onReverseMarginByFacilityIDCompletedDelegate = AddressOf Me.OnReverseMarginByFacilityIDCompleted
            End If
            Me.InvokeAsync(Me.onBeginReverseMarginByFacilityIDDelegate, New Object() {v_qFacilityID}, Me.onEndReverseMarginByFacilityIDDelegate, Me.onReverseMarginByFacilityIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Like GetPositionTrnByqTrnCodeqMasterID, this interface member keeps the plain name and
        ''' is public. It overloads the three-argument wrapper below, and the two are told apart by
        ''' their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUpliftmentListing(ByVal request As PelnoVik.RS_CashService.GetUpliftmentListingRequest) As PelnoVik.RS_CashService.GetUpliftmentListingResponse Implements PelnoVik.RS_CashService.ICashService.GetUpliftmentListing
            Return MyBase.Channel.GetUpliftmentListing(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund code and two dates and returns a DsProCshBo position history table. The
        ''' dates are Date values and cannot be Nothing, so a caller passing Nothing sends
        ''' Date.MinValue.
        ''' </summary>
        Public Function GetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date) As PelnoVik.RS_CashService.DsProCshBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_CashService.GetUpliftmentListingRequest = New PelnoVik.RS_CashService.GetUpliftmentListingRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_sPrematureDate = v_sPrematureDate
            inValue.v_sLastMaturityDate = v_sLastMaturityDate
            ' Routed through the interface to the request overload above, which sends the message
            ' on the channel.
            Dim retVal As PelnoVik.RS_CashService.GetUpliftmentListingResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetUpliftmentListing(inValue)
            Return retVal.GetUpliftmentListingResult
        End Function
        
    End Class
    
End Namespace
