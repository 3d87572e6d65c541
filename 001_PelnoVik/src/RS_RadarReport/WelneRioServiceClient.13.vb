' Forwards calls from the program to a remote WCF service through the channel that ClientBase
' owns, offering for most operations a blocking method, a Begin/End pair and an event-based Async
' method with a Completed event. The Async path runs in a fixed order: XAsync caches three
' delegates and packs its arguments into an object array, then ClientBase.InvokeAsync calls
' OnBeginX to unpack them and call BeginX. When the reply arrives, InvokeAsync calls OnEndX and
' then posts OnXCompleted, which raises the public event. Where the interface uses generated
' request and response messages, parameter-based overloads wrap their arguments and cast Me to
' IWelneRioService to reach the implementing members, which call MyBase.Channel. The cached
' delegate fields and the event backing fields are the state these methods keep on the client.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' This is the interface member itself and works on the generated request and response
        ''' message types. The typed overloads reach it by casting Me to IWelneRioService, because
        ''' the short name EndUpdateFoBndTransaction belongs to the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateFoBndTransaction(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTransactionResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateFoBndTransaction
            ' Channel is the ClientBase proxy to the remote endpoint; result must be the
            ' IAsyncResult from the matching Begin call on this channel, and the typed response is
            ' returned untouched.
            Return MyBase.Channel.EndUpdateFoBndTransaction(result)
        End Function
        
        ''' <summary>
        ''' Typed End that lets callers finish the operation without handling the generated response
        ''' type, which it discards, so callers get nothing back; a fault from the service or
        ''' channel surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateFoBndTransaction(ByVal result As System.IAsyncResult)
            ' The cast routes the call to the Implements member above; a plain
            ' Me.EndUpdateFoBndTransaction(result) would bind to this same Sub and recurse without
            ' end.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateFoBndTransaction(result)
        End Sub
        
        ''' <summary>
        ''' Begin adapter handed to InvokeAsync: ClientBase calls it with the array built in
        ''' UpdateFoBndTransactionAsync, so element 0 must be a FoBndPositionTrnDataTable, or the
        ''' CType throws.
        ''' </summary>
        Private Function OnBeginUpdateFoBndTransaction(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DTFoBNDTRn As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable = CType(inValues(0),Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable)
            ' callback and asyncState belong to ClientBase's own completion machinery; replacing
            ' them would stop OnEndUpdateFoBndTransaction and the completed event from ever
            ' running.
            Return Me.BeginUpdateFoBndTransaction(DTFoBNDTRn, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter that ClientBase runs once the call finishes; an exception thrown by the End
        ''' call is caught by InvokeAsync and delivered as the Error of the completed event instead
        ''' of reaching the original caller.
        ''' </summary>
        Private Function OnEndUpdateFoBndTransaction(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateFoBndTransaction(result)
            ' Results is Nothing because the operation yields no data; the event below uses plain
            ' AsyncCompletedEventArgs, which has no results to read.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts through the AsyncOperation it created, so
        ''' under a UI SynchronizationContext the event fires on the thread that called
        ''' UpdateFoBndTransactionAsync.
        ''' </summary>
        Private Sub OnUpdateFoBndTransactionCompleted(ByVal state As Object)
            ' UpdateFoBndTransactionCompletedEvent is the hidden backing field VB creates for the
            ' event; it is Nothing while no handler is attached, and then the state is not
            ' unpacked at all.
            If (Not (Me.UpdateFoBndTransactionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Only Error, Cancelled and UserState are copied; handlers must check e.Error,
                ' because a failed call still ends up here instead of throwing.
                RaiseEvent UpdateFoBndTransactionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so handlers see UserState as Nothing.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTransactionAsync(ByVal DTFoBNDTRn As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable)
            Me.UpdateFoBndTransactionAsync(DTFoBNDTRn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome reaches the program only through the
        ''' UpdateFoBndTransactionCompleted event.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTransactionAsync(ByVal DTFoBNDTRn As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields of this client,
            ' so later calls reuse the same instances.
            If (Me.onBeginUpdateFoBndTransactionDelegate Is Nothing) Then
                Me.onBeginUpdateFoBndTransactionDelegate = AddressOf Me.OnBeginUpdateFoBndTransaction
            End If
            If (Me.onEndUpdateFoBndTransactionDelegate Is Nothing) Then
                Me.onEndUpdateFoBndTransactionDelegate = AddressOf Me.OnEndUpdateFoBndTransaction
            End If
            If (Me.onUpdateFoBndTransactionCompletedDelegate Is Nothing) Then
                Me.onUpdateFoBndTransactionCompletedDelegate = AddressOf Me.OnUpdateFoBndTransactionCompleted
            End If
            ' The one-element array is the contract with OnBeginUpdateFoBndTransaction, which
            ' reads index 0; userState travels through ClientBase and comes back as e.UserState,
            ' letting a handler tell overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginUpdateFoBndTransactionDelegate, New Object() {DTFoBNDTRn}, Me.onEndUpdateFoBndTransactionDelegate, Me.onUpdateFoBndTransactionCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest) As PelnoVik.RS_RadarReport.UpdateInstructionDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateInstructionDT
            ' Blocking call on the message-contract form; the thread waits until the service
            ' replies or the channel faults.
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' Wraps the table in an UpdateInstructionDTRequest so callers never build the message; the
        ''' response is dropped, so returning without an exception is the only result the caller
        ''' gets.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest = New PelnoVik.RS_RadarReport.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            ' The interface cast reaches the Implements member above, not this Sub, which shares
            ' the short name but takes a different parameter type.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateInstructionDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginUpdateInstructionDT(ByVal request As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateInstructionDT
            ' The channel invokes callback when the reply arrives and exposes asyncState as the
            ' AsyncState of the returned IAsyncResult.
            Return MyBase.Channel.BeginUpdateInstructionDT(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the returned IAsyncResult must later be passed to
        ''' EndUpdateInstructionDT on this same client to complete it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateInstructionDT(ByVal DTInst As Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest = New PelnoVik.RS_RadarReport.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            ' Same interface cast as the other typed overloads; calling
            ' Me.BeginUpdateInstructionDT here would bind back to this overload.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateInstructionDT(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateInstructionDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateInstructionDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateInstructionDT
            ' Returns the raw response so the typed End below decides what to keep from it.
            Return MyBase.Channel.EndUpdateInstructionDT(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateInstructionDT(ByVal result As System.IAsyncResult)
            ' A fault from the service or channel is rethrown here to the caller; the response
            ' object itself is discarded.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateInstructionDT(result)
            Return
        End Sub
        
        ''' <summary>
        ''' This has the same adapter shape as OnBeginUpdateFoBndTransaction. Element 0 must be the
        ''' FoDORDAVIOInstructionTrnDataTable packed by UpdateInstructionDTAsync.
        ''' </summary>
        Private Function OnBeginUpdateInstructionDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A Nothing element passes the CType as a Nothing table and is sent on in the request;
            ' any other type in index 0 throws InvalidCastException.
            Dim DTInst As Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable = CType(inValues(0),Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Return Me.BeginUpdateInstructionDT(DTInst, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs inside ClientBase's completion handling, so an exception from
        ''' EndUpdateInstructionDT becomes e.Error of UpdateInstructionDTCompleted.
        ''' </summary>
        Private Function OnEndUpdateInstructionDT(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateInstructionDT(result)
            ' No results exist for this operation, so Nothing is handed back as the results array.
            Return Nothing
        End Function
        
        Private Sub OnUpdateInstructionDTCompleted(ByVal state As Object)
            ' No handler attached means the completion is dropped without touching the state
            ' object.
            If (Not (Me.UpdateInstructionDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Rewraps ClientBase's internal args into public AsyncCompletedEventArgs; e.Error
                ' is set when the call or its End step failed.
                RaiseEvent UpdateInstructionDTCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with userState Nothing.
        ''' </summary>
        Public Overloads Sub UpdateInstructionDTAsync(ByVal DTInst As Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Me.UpdateInstructionDTAsync(DTInst, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fire-and-forget from the caller's view; the outcome arrives only through
        ''' UpdateInstructionDTCompleted.
        ''' </summary>
        Public Overloads Sub UpdateInstructionDTAsync(ByVal DTInst As Global.PelnoVik.dsProGenFo.FoDORDAVIOInstructionTrnDataTable, ByVal userState As Object)
            ' Lazy creation of the adapter delegates; they live for the lifetime of this client
            ' and are reused by later calls.
            If (Me.onBeginUpdateInstructionDTDelegate Is Nothing) Then
                Me.onBeginUpdateInstructionDTDelegate = AddressOf Me.OnBeginUpdateInstructionDT
            End If
            If (Me.onEndUpdateInstructionDTDelegate Is Nothing) Then
                Me.onEndUpdateInstructionDTDelegate = AddressOf Me.OnEndUpdateInstructionDT
            End If
            If (Me.onUpdateInstructionDTCompletedDelegate Is Nothing) Then
                Me.onUpdateInstructionDTCompletedDelegate = AddressOf Me.OnUpdateInstructionDTCompleted
            End If
            ' Index 0 of this array is what OnBeginUpdateInstructionDT unpacks, so argument order
            ' here and there must stay in step.
            MyBase.InvokeAsync(Me.onBeginUpdateInstructionDTDelegate, New Object() {DTInst}, Me.onEndUpdateInstructionDTDelegate, Me.onUpdateInstructionDTCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest) As PelnoVik.RS_RadarReport.UpdateBreachAppDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateBreachAppDT
            ' Message-contract form of the update; blocks until the channel returns the response
            ' or throws.
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' Builds the request around DTApp and discards the response, so callers only learn of
        ''' failure through an exception.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest = New PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            ' The cast selects the interface member that takes the request object instead of this
            ' Sub, which would otherwise call itself.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateBreachAppDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginUpdateBreachAppDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateBreachAppDT
            ' Hands callback and asyncState straight to the channel, which invokes callback once
            ' the reply or fault arrives.
            Return MyBase.Channel.BeginUpdateBreachAppDT(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin for callers managing their own IAsyncResult; pair it with
        ''' EndUpdateBreachAppDT on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateBreachAppDT(ByVal DTApp As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest = New PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateBreachAppDT(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateBreachAppDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBreachAppDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateBreachAppDT
            ' Returns the generated response unchanged; the typed End below throws it away.
            Return MyBase.Channel.EndUpdateBreachAppDT(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateBreachAppDT(ByVal result As System.IAsyncResult)
            ' This is where a service or transport fault raised during the async call reaches the
            ' caller as an exception.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateBreachAppDT(result)
            Return
        End Sub
        
        ''' <summary>
        ''' Element 0 must hold the _FoDORDAVIOBreachAprTrnDataTable packed by
        ''' UpdateBreachAppDTAsync; the callback and state are ClientBase's own and must pass
        ''' through unchanged.
        ''' </summary>
        Private Function OnBeginUpdateBreachAppDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DTApp As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable = CType(inValues(0),Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Return Me.BeginUpdateBreachAppDT(DTApp, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Exceptions thrown here are captured by InvokeAsync and reported through the completed
        ''' event rather than raised.
        ''' </summary>
        Private Function OnEndUpdateBreachAppDT(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateBreachAppDT(result)
            ' Nothing as results, since the update returns no data to the event.
            Return Nothing
        End Function
        
        Private Sub OnUpdateBreachAppDTCompleted(ByVal state As Object)
            ' Skips building event args when nobody listens to UpdateBreachAppDTCompleted.
            If (Not (Me.UpdateBreachAppDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Handlers receive Error, Cancelled and UserState only; a failed update shows up
                ' as a non-Nothing e.Error.
                RaiseEvent UpdateBreachAppDTCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut that passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub UpdateBreachAppDTAsync(ByVal DTApp As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Me.UpdateBreachAppDTAsync(DTApp, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based update; returns before the service is contacted, with the result delivered
        ''' through UpdateBreachAppDTCompleted.
        ''' </summary>
        Public Overloads Sub UpdateBreachAppDTAsync(ByVal DTApp As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachAprTrnDataTable, ByVal userState As Object)
            ' Each of the three delegates is built once on first use and cached in fields of this
            ' client.
            If (Me.onBeginUpdateBreachAppDTDelegate Is Nothing) Then
                Me.onBeginUpdateBreachAppDTDelegate = AddressOf Me.OnBeginUpdateBreachAppDT
            End If
            If (Me.onEndUpdateBreachAppDTDelegate Is Nothing) Then
                Me.onEndUpdateBreachAppDTDelegate = AddressOf Me.OnEndUpdateBreachAppDT
            End If
            If (Me.onUpdateBreachAppDTCompletedDelegate Is Nothing) Then
                Me.onUpdateBreachAppDTCompletedDelegate = AddressOf Me.OnUpdateBreachAppDTCompleted
            End If
            ' The array order must match OnBeginUpdateBreachAppDT, which reads DTApp from index 0.
            MyBase.InvokeAsync(Me.onBeginUpdateBreachAppDTDelegate, New Object() {DTApp}, Me.onEndUpdateBreachAppDTDelegate, Me.onUpdateBreachAppDTCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest) As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateBreachAppDetDT
            ' Blocking message-contract call for the breach detail update.
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        ''' <summary>
        ''' Wraps DTAppDet in its request and drops the response; success is signalled only by
        ''' returning without an exception.
        ''' </summary>
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest = New PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            ' Interface cast so the call binds to the Implements member instead of recursing into
            ' this Sub.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateBreachAppDetDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginUpdateBreachAppDetDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateBreachAppDetDT
            ' The channel calls callback when the reply arrives; asyncState is exposed as
            ' AsyncState on the returned IAsyncResult.
            Return MyBase.Channel.BeginUpdateBreachAppDetDT(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the detail update without blocking; the IAsyncResult must be passed back to
        ''' EndUpdateBreachAppDetDT on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateBreachAppDetDT(ByVal DTAppDet As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest = New PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateBreachAppDetDT(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateBreachAppDetDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateBreachAppDetDT
            ' Returns the response object untouched for the typed End to discard.
            Return MyBase.Channel.EndUpdateBreachAppDetDT(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateBreachAppDetDT(ByVal result As System.IAsyncResult)
            ' Completes the call and rethrows any fault from the service or channel; nothing is
            ' returned.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateBreachAppDetDT(result)
            Return
        End Sub
        
        ''' <summary>
        ''' Unpacks index 0 as a _FoDORDAVIOBreachDetailTrnDataTable; a wrong type there throws, and
        ''' Nothing is passed on as a Nothing table.
        ''' </summary>
        Private Function OnBeginUpdateBreachAppDetDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DTAppDet As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable = CType(inValues(0),Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Return Me.BeginUpdateBreachAppDetDT(DTAppDet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase after the reply; its exceptions become e.Error of
        ''' UpdateBreachAppDetDTCompleted.
        ''' </summary>
        Private Function OnEndUpdateBreachAppDetDT(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateBreachAppDetDT(result)
            ' No data comes back from this operation, so the results array is Nothing.
            Return Nothing
        End Function
        
        Private Sub OnUpdateBreachAppDetDTCompleted(ByVal state As Object)
            ' Completion is ignored when no handler is attached to UpdateBreachAppDetDTCompleted.
            If (Not (Me.UpdateBreachAppDetDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Passes on only error, cancellation and user state; handlers must check e.Error
                ' for a failed call.
                RaiseEvent UpdateBreachAppDetDTCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as the user state.
        ''' </summary>
        Public Overloads Sub UpdateBreachAppDetDTAsync(ByVal DTAppDet As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Me.UpdateBreachAppDetDTAsync(DTAppDet, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome is reported only through UpdateBreachAppDetDTCompleted.
        ''' </summary>
        Public Overloads Sub UpdateBreachAppDetDTAsync(ByVal DTAppDet As Global.PelnoVik.dsProRskMo._FoDORDAVIOBreachDetailTrnDataTable, ByVal userState As Object)
            ' The adapter delegates are created on the first call and reused afterwards from
            ' fields of this client.
            If (Me.onBeginUpdateBreachAppDetDTDelegate Is Nothing) Then
                Me.onBeginUpdateBreachAppDetDTDelegate = AddressOf Me.OnBeginUpdateBreachAppDetDT
            End If
            If (Me.onEndUpdateBreachAppDetDTDelegate Is Nothing) Then
                Me.onEndUpdateBreachAppDetDTDelegate = AddressOf Me.OnEndUpdateBreachAppDetDT
            End If
            If (Me.onUpdateBreachAppDetDTCompletedDelegate Is Nothing) Then
                Me.onUpdateBreachAppDetDTCompletedDelegate = AddressOf Me.OnUpdateBreachAppDetDTCompleted
            End If
            ' Index 0 must stay DTAppDet, since OnBeginUpdateBreachAppDetDT reads it from there.
            MyBase.InvokeAsync(Me.onBeginUpdateBreachAppDetDTDelegate, New Object() {DTAppDet}, Me.onEndUpdateBreachAppDetDTDelegate, Me.onUpdateBreachAppDetDTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes no input and uses no message wrapper, so this public Sub is itself the interface
        ''' member; it blocks until the service replies.
        ''' </summary>
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_RadarReport.IWelneRioService.DeleteAllFoBndPositionTrn
            ' Calling a parameterless Sub without parentheses is still a call in VB, so this line
            ' sends the request.
            MyBase.Channel.DeleteAllFoBndPositionTrn
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteAllFoBndPositionTrn(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginDeleteAllFoBndPositionTrn
            ' Implements the interface Begin directly; callback and asyncState go to the channel
            ' unchanged.
            Return MyBase.Channel.BeginDeleteAllFoBndPositionTrn(callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteAllFoBndPositionTrn(ByVal result As System.IAsyncResult) Implements PelnoVik.RS_RadarReport.IWelneRioService.EndDeleteAllFoBndPositionTrn
            ' Completes the delete; a fault raised by the service surfaces here as an exception.
            MyBase.Channel.EndDeleteAllFoBndPositionTrn(result)
        End Sub
        
        ''' <summary>
        ''' inValues is never read, which is why DeleteAllFoBndPositionTrnAsync can pass Nothing
        ''' instead of an array.
        ''' </summary>
        Private Function OnBeginDeleteAllFoBndPositionTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginDeleteAllFoBndPositionTrn(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Exceptions from the End call are captured by InvokeAsync and reported as e.Error of
        ''' DeleteAllFoBndPositionTrnCompleted.
        ''' </summary>
        Private Function OnEndDeleteAllFoBndPositionTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteAllFoBndPositionTrn(result)
            ' The delete returns no data, so there are no results to pass on.
            Return Nothing
        End Function
        
        Private Sub OnDeleteAllFoBndPositionTrnCompleted(ByVal state As Object)
            ' Nothing is raised when no handler is attached to DeleteAllFoBndPositionTrnCompleted.
            If (Not (Me.DeleteAllFoBndPositionTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Handlers get only Error, Cancelled and UserState; a failed delete is visible
                ' only through e.Error.
                RaiseEvent DeleteAllFoBndPositionTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the delete with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteAllFoBndPositionTrnAsync()
            Me.DeleteAllFoBndPositionTrnAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the service is contacted; the result arrives through
        ''' DeleteAllFoBndPositionTrnCompleted.
        ''' </summary>
        Public Overloads Sub DeleteAllFoBndPositionTrnAsync(ByVal userState As Object)
            If (Me.onBeginDeleteAllFoBndPositionTrnDelegate Is Nothing) Then
                Me.onBeginDeleteAllFoBndPositionTrnDelegate = AddressOf Me.OnBeginDeleteAllFoBndPositionTrn
            End If
            If (Me.onEndDeleteAllFoBndPositionTrnDelegate Is Nothing) Then
                Me.onEndDeleteAllFoBndPositionTrnDelegate = AddressOf Me.OnEndDeleteAllFoBndPositionTrn
            End If
            If (Me.onDeleteAllFoBndPositionTrnCompletedDelegate Is Nothing) Then
                Me.onDeleteAllFoBndPositionTrnCompletedDelegate = AddressOf Me.OnDeleteAllFoBndPositionTrnCompleted
            End If
            ' Nothing stands for the argument array because the begin adapter ignores it; the
            ' delegates are still created once and cached as in the other Async methods.
            MyBase.InvokeAsync(Me.onBeginDeleteAllFoBndPositionTrnDelegate, Nothing, Me.onEndDeleteAllFoBndPositionTrnDelegate, Me.onDeleteAllFoBndPositionTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Plain Double in and out with no message wrapper, so this method is the interface member
        ''' itself and blocks until the reply.
        ''' </summary>
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetRoundBond
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRoundBond(ByVal v_dAmount As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetRoundBond
            ' Starts the call and returns at once; EndGetRoundBond on this client yields the
            ' Double.
            Return MyBase.Channel.BeginGetRoundBond(v_dAmount, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRoundBond(ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetRoundBond
            ' Returns the Double the service sent; a fault raised during the call is thrown here
            ' instead.
            Return MyBase.Channel.EndGetRoundBond(result)
        End Function
        
        Private Function OnBeginGetRoundBond(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Double was boxed into the array by GetRoundBondAsync and is unboxed back from
            ' index 0 here.
            Dim v_dAmount As Double = CType(inValues(0),Double)
            Return Me.BeginGetRoundBond(v_dAmount, callback, asyncState)
        End Function
        
        Private Function OnEndGetRoundBond(ByVal result As System.IAsyncResult) As Object()
            ' Exceptions from EndGetRoundBond are captured by InvokeAsync and surface as e.Error,
            ' not here.
            Dim retVal As Double = Me.EndGetRoundBond(result)
            ' Unlike the update operations, this packs the returned Double into a one-element
            ' array; ClientBase hands that array to the completed callback as e.Results, with the
            ' value at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetRoundBondCompleted(ByVal state As Object)
            ' Skips the event when no handler is attached to GetRoundBondCompleted.
            If (Not (Me.GetRoundBondCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' GetRoundBondCompletedEventArgs receives e.Results, the array built in
                ' OnEndGetRoundBond, along with error, cancellation and user state.
                RaiseEvent GetRoundBondCompleted(Me, New GetRoundBondCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub GetRoundBondAsync(ByVal v_dAmount As Double)
            Me.GetRoundBondAsync(v_dAmount, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the Double arrives only through GetRoundBondCompleted.
        ''' </summary>
        Public Overloads Sub GetRoundBondAsync(ByVal v_dAmount As Double, ByVal userState As Object)
            If (Me.onBeginGetRoundBondDelegate Is Nothing) Then
                Me.onBeginGetRoundBondDelegate = AddressOf Me.OnBeginGetRoundBond
            End If
            If (Me.onEndGetRoundBondDelegate Is Nothing) Then
                Me.onEndGetRoundBondDelegate = AddressOf Me.OnEndGetRoundBond
            End If
            If (Me.onGetRoundBondCompletedDelegate Is Nothing) Then
                Me.onGetRoundBondCompletedDelegate = AddressOf Me.OnGetRoundBondCompleted
            End If
            ' v_dAmount is boxed into index 0, where OnBeginGetRoundBond unpacks it.
            MyBase.InvokeAsync(Me.onBeginGetRoundBondDelegate, New Object() {v_dAmount}, Me.onEndGetRoundBondDelegate, Me.onGetRoundBondCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Wraps the class string and trade date into a request, blocks for the reply and returns
        ''' only the result table.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            ' The table is returned as the response carries it, Nothing included.
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBndPositionTrnTranApproval
            ' Message-form Begin that forwards callback and asyncState to the channel unchanged.
            Return MyBase.Channel.BeginGetFoBndPositionTrnTranApproval(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin; the IAsyncResult it returns must be completed with
        ''' EndGetFoBndPositionTrnTranApproval on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBndPositionTrnTranApproval(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetFoBndPositionTrnTranApproval(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBndPositionTrnTranApproval
            ' Returns the whole response so the typed End below can pick out the table.
            Return MyBase.Channel.EndGetFoBndPositionTrnTranApproval(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoBndPositionTrnTranApproval(ByVal result As System.IAsyncResult) As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            ' The interface cast reaches the Implements member above; calling this method's own
            ' name with an IAsyncResult would bind back here.
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBndPositionTrnTranApproval(result)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
        
        Private Function OnBeginGetFoBndPositionTrnTranApproval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 must be the String and index 1 the Date; the order of the array's elements
            ' decides which value lands in which field of the request.
            Dim v_sCAClass As String = CType(inValues(0),String)
            Dim v_dtTradeDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetFoBndPositionTrnTranApproval(v_sCAClass, v_dtTradeDate, callback, asyncState)
        End Function
        
        Private Function OnEndGetFoBndPositionTrnTranApproval(ByVal result As System.IAsyncResult) As Object()
            ' Exceptions from the End call are captured by InvokeAsync and reported as e.Error.
            Dim retVal As Global.PelnoVik.dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetFoBndPositionTrnTranApproval(result)
            ' Packs the returned table into a one-element array that becomes e.Results, with the
            ' table at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetFoBndPositionTrnTranApprovalCompleted(ByVal state As Object)
            ' Nothing happens when no handler is attached to
            ' GetFoBndPositionTrnTranApprovalCompleted.
            If (Not (Me.GetFoBndPositionTrnTranApprovalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' The results array from OnEndGetFoBndPositionTrnTranApproval is passed on with
                ' error, cancellation and user state.
                RaiseEvent GetFoBndPositionTrnTranApprovalCompleted(Me, New GetFoBndPositionTrnTranApprovalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
