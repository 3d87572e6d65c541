' Wraps a remote IOmgeoService endpoint. Callers can read inbound status and response messages,
' check readiness, create out-band and cancellation messages, and fetch or update equity trades,
' bond trades, log tables and block references. Each operation comes in three call styles: a
' blocking call, a Begin/End pair and an event-based Async call. The blocking and Begin/End forms
' copy their arguments into a request object, pass it through the IOmgeoService members this class
' implements, and read the answer back out of the response object. The Async forms pack their
' arguments into an Object array for ClientBase.InvokeAsync, which drives private OnBegin and
' OnEnd methods and then an On...Completed handler that raises the public event.
Namespace RS_RadarReport
    
    ''' <summary>
    ''' Inherits ClientBase over the IOmgeoService contract and also implements that contract
    ''' itself, so every channel call passes through a member of this class. Because of
    ''' DebuggerStepThrough, stepping in the debugger passes over these members rather than entering
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OmgeoServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService)
        Implements PelnoVik.RS_RadarReport.IOmgeoService
        
        ''' <summary>
        ''' Begin, end and completion delegates for ReadInboundStatusMessages. They start as Nothing
        ''' and are bound by ReadInboundStatusMessagesAsync on its first call. That call and every
        ''' later one on the same instance then hand them to InvokeAsync. Each other operation below
        ''' has the same trio of fields, used the same way by its own Async method.
        ''' </summary>
        Private onBeginReadInboundStatusMessagesDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Converts a finished IAsyncResult into the Object array that InvokeAsync later hands to
        ''' the completion callback as Results.
        ''' </summary>
        Private onEndReadInboundStatusMessagesDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A SendOrPostCallback because ClientBase posts completion through the
        ''' SynchronizationContext captured when InvokeAsync was called. The event is therefore
        ''' raised on that context, for example a UI thread, rather than on the thread that finished
        ''' the I/O.
        ''' </summary>
        Private onReadInboundStatusMessagesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same trio for ReadResponseMessages. Its begin delegate unpacks a single path string from
        ''' index 0, just like the inbound status read.
        ''' </summary>
        Private onBeginReadResponseMessagesDelegate As BeginOperationDelegate
        
        Private onEndReadResponseMessagesDelegate As EndOperationDelegate
        
        Private onReadResponseMessagesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsSystemReady takes no arguments, so its begin delegate ignores the inValues array and
        ''' InvokeAsync is given Nothing in its place.
        ''' </summary>
        Private onBeginIsSystemReadyDelegate As BeginOperationDelegate
        
        Private onEndIsSystemReadyDelegate As EndOperationDelegate
        
        Private onIsSystemReadyCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CreateOutBandMessage begin delegate unpacks thirty positional values, indices 0 to
        ''' 29, in exactly the order CreateOutBandMessageAsync packs them.
        ''' </summary>
        Private onBeginCreateOutBandMessageDelegate As BeginOperationDelegate
        
        Private onEndCreateOutBandMessageDelegate As EndOperationDelegate
        
        Private onCreateOutBandMessageCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Equity trade fetch. The begin delegate reads one OmgeoFlag string, and the end delegate
        ''' yields the typed equity position table as its single result.
        ''' </summary>
        Private onBeginGetEquityTradesDelegate As BeginOperationDelegate
        
        Private onEndGetEquityTradesDelegate As EndOperationDelegate
        
        Private onGetEquityTradesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Equity trade update. A whole DataTable travels at index 0, and the service's Integer
        ''' comes back as the single result.
        ''' </summary>
        Private onBeginUpdateEquityTradesDelegate As BeginOperationDelegate
        
        Private onEndUpdateEquityTradesDelegate As EndOperationDelegate
        
        Private onUpdateEquityTradesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cancellation uses five packed values: four strings at indices 0 to 3 and the Boolean
        ''' cancellation indicator at index 4.
        ''' </summary>
        Private onBeginSubmitCancellationMessageDelegate As BeginOperationDelegate
        
        Private onEndSubmitCancellationMessageDelegate As EndOperationDelegate
        
        Private onSubmitCancellationMessageCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bond counterparts of the equity fields. The result type is the dsProBndFo bond table
        ''' instead of the DsProEqtFo equity table.
        ''' </summary>
        Private onBeginGetBondTradesDelegate As BeginOperationDelegate
        
        Private onEndGetBondTradesDelegate As EndOperationDelegate
        
        Private onGetBondTradesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bond update. The bond table is packed at index 0, and the service's Integer is boxed as
        ''' the one result.
        ''' </summary>
        Private onBeginUpdateBondTradesDelegate As BeginOperationDelegate
        
        Private onEndUpdateBondTradesDelegate As EndOperationDelegate
        
        Private onUpdateBondTradesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Log update delegates. The result array holds one boxed Integer taken from the response.
        ''' </summary>
        Private onBeginUpdateOmegoLogDelegate As BeginOperationDelegate
        
        Private onEndUpdateOmegoLogDelegate As EndOperationDelegate
        
        Private onUpdateOmegoLogCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Log fetch delegates. The begin delegate reads the allocation reference string from index
        ''' 0.
        ''' </summary>
        Private onBeginGetOmgeoLogsDelegate As BeginOperationDelegate
        
        Private onEndGetOmgeoLogsDelegate As EndOperationDelegate
        
        Private onGetOmgeoLogsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetBlockReferences is the one operation whose end delegate returns two values: the
        ''' updated r_bOrderSent first, then the Boolean function result.
        ''' </summary>
        Private onBeginGetBlockReferencesDelegate As BeginOperationDelegate
        
        Private onEndGetBlockReferencesDelegate As EndOperationDelegate
        
        Private onGetBlockReferencesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReadAllInboundMessages has no result, so its end delegate yields Nothing and the event
        ''' carries only error, cancellation and user state.
        ''' </summary>
        Private onBeginReadAllInboundMessagesDelegate As BeginOperationDelegate
        
        Private onEndReadAllInboundMessagesDelegate As EndOperationDelegate
        
        Private onReadAllInboundMessagesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the client endpoint in application configuration whose contract is IOmgeoService.
        ''' ClientBase throws if no such endpoint is configured, or if more than one is.
        ''' </summary>
        Public Sub New()
            ' The base constructor builds the channel factory from configuration; the channel
            ' itself is created on first use of Channel.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, taking binding, address and
        ''' behaviours from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' An unknown endpoint name makes the base constructor throw, so a misspelt name fails
            ' here rather than at the first call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Like the named-endpoint form, but the configured address is replaced by the given URI
        ''' string. ClientBase turns the string into an EndpointAddress, so a malformed URI fails at
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes the address as a ready EndpointAddress, so any identity or headers set on it go
        ''' with the endpoint in place of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address come only from the arguments; no named client endpoint is looked up
        ''' in configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<summary>
        '''Occurs when the ReadInboundStatusMessages operation completes.
        '''</summary>
        Public Event ReadInboundStatusMessagesCompleted As System.EventHandler(Of ReadInboundStatusMessagesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the ReadResponseMessages operation completes.
        '''</summary>
        Public Event ReadResponseMessagesCompleted As System.EventHandler(Of ReadResponseMessagesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the IsSystemReady operation completes.
        '''</summary>
        Public Event IsSystemReadyCompleted As System.EventHandler(Of IsSystemReadyCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the CreateOutBandMessage operation completes.
        '''</summary>
        Public Event CreateOutBandMessageCompleted As System.EventHandler(Of CreateOutBandMessageCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the GetEquityTrades operation completes.
        '''</summary>
        Public Event GetEquityTradesCompleted As System.EventHandler(Of GetEquityTradesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the UpdateEquityTrades operation completes.
        '''</summary>
        Public Event UpdateEquityTradesCompleted As System.EventHandler(Of UpdateEquityTradesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the SubmitCancellationMessage operation completes.
        '''</summary>
        Public Event SubmitCancellationMessageCompleted As System.EventHandler(Of SubmitCancellationMessageCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the GetBondTrades operation completes.
        '''</summary>
        Public Event GetBondTradesCompleted As System.EventHandler(Of GetBondTradesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the UpdateBondTrades operation completes.
        '''</summary>
        Public Event UpdateBondTradesCompleted As System.EventHandler(Of UpdateBondTradesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the UpdateOmegoLog operation completes.
        '''</summary>
        Public Event UpdateOmegoLogCompleted As System.EventHandler(Of UpdateOmegoLogCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the GetOmgeoLogs operation completes.
        '''</summary>
        Public Event GetOmgeoLogsCompleted As System.EventHandler(Of GetOmgeoLogsCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the GetBlockReferences operation completes.
        '''</summary>
        Public Event GetBlockReferencesCompleted As System.EventHandler(Of GetBlockReferencesCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the ReadAllInboundMessages operation completes.
        '''</summary>
        Public Event ReadAllInboundMessagesCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Implements the contract member using the wrapped request and response types. The public
        ''' overloads reach it only through a cast to IOmgeoService. Channel creates and opens the
        ''' channel on first use, and faults or communication errors surface here as exceptions to
        ''' the blocking caller. The EditorBrowsable Advanced flag hides such wrapped members from
        ''' IntelliSense when advanced members are filtered out.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_ReadInboundStatusMessages(ByVal request As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest) As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.ReadInboundStatusMessages
            Return MyBase.Channel.ReadInboundStatusMessages(request)
        End Function
        
        ''' <summary>
        ''' Blocking read: copies path into a fresh request, sends it and returns the status array
        ''' from the response. No check is made on path, so Nothing is sent as Nothing. Whatever
        ''' array the service returns, Nothing or empty included, is passed back unchanged.
        ''' </summary>
        Public Function ReadInboundStatusMessages(ByVal path As String) As PelnoVik.RS_RadarReport.OmgeoInboundStatus()
            Dim inValue As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest = New PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest()
            inValue.path = path
            ' The cast is needed because the implementing member has a different name. Calling
            ' through the interface dispatches to
            ' RS_RadarReport_IOmgeoService_ReadInboundStatusMessages, which does the actual
            ' channel call.
            Dim retVal As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).ReadInboundStatusMessages(inValue)
            Return retVal.ReadInboundStatusMessagesResult
        End Function
        
        ''' <summary>
        ''' Begin half of the wrapped contract member. The returned IAsyncResult must later be
        ''' passed to an End member of this same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginReadInboundStatusMessages(ByVal request As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginReadInboundStatusMessages
            Return MyBase.Channel.BeginReadInboundStatusMessages(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped begin used by OnBeginReadInboundStatusMessages. It builds the request the same
        ''' way as the blocking form and returns at once with the pending IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReadInboundStatusMessages(ByVal path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest = New PelnoVik.RS_RadarReport.ReadInboundStatusMessagesRequest()
            inValue.path = path
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginReadInboundStatusMessages(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the wrapped call and returns the whole response object. Given a result that
        ''' has not finished, it waits for it. Any fault or transport error is thrown here, not at
        ''' begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndReadInboundStatusMessages(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndReadInboundStatusMessages
            Return MyBase.Channel.EndReadInboundStatusMessages(result)
        End Function
        
        ''' <summary>
        ''' Unwrapped end that a caller of the unwrapped begin can use; it returns the status array
        ''' taken from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReadInboundStatusMessages(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.OmgeoInboundStatus()
            Dim retVal As PelnoVik.RS_RadarReport.ReadInboundStatusMessagesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndReadInboundStatusMessages(result)
            Return retVal.ReadInboundStatusMessagesResult
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in ReadInboundStatusMessagesAsync. Exceptions
        ''' thrown while starting the call are caught by InvokeAsync and delivered as the event's
        ''' Error instead of reaching the Async caller.
        ''' </summary>
        Private Function OnBeginReadInboundStatusMessages(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the path; CType of a Nothing element gives a Nothing string, which is
            ' then sent as is.
            Dim path As String = CType(inValues(0),String)
            Return Me.BeginReadInboundStatusMessages(path, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the call has finished, either from the I/O callback or
        ''' immediately when the begin completed synchronously.
        ''' </summary>
        Private Function OnEndReadInboundStatusMessages(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.OmgeoInboundStatus() = Me.EndReadInboundStatusMessages(result)
            ' The status array is boxed as the only element; the completed event args are built
            ' from this array, so its order is what they receive.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the SynchronizationContext captured by InvokeAsync and converts the generic
        ''' InvokeAsyncCompletedEventArgs into this operation's own args type.
        ''' </summary>
        Private Sub OnReadInboundStatusMessagesCompleted(ByVal state As Object)
            ' ReadInboundStatusMessagesCompletedEvent is the hidden field VB declares for the
            ' event. When no handler is attached, nothing is raised and the result, including any
            ' Error, is discarded.
            If (Not (Me.ReadInboundStatusMessagesCompletedEvent) Is Nothing) Then
                ' ClientBase passes its InvokeAsyncCompletedEventArgs as state to the completion
                ' callback, so this cast holds for calls started through InvokeAsync.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                ' Results is Nothing when the call failed. Handlers should look at Error before
                ' reading the result.
                RaiseEvent ReadInboundStatusMessagesCompleted(Me, New ReadInboundStatusMessagesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read inbound status messages.
        '''</summary>
        Public Overloads Sub ReadInboundStatusMessagesAsync(ByVal path As String)
            ' Passes Nothing as user state. Overlapping calls started this way cannot be told
            ' apart by UserState in the handler.
            Me.ReadInboundStatusMessagesAsync(path, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read inbound status messages.
        '''</summary>
        Public Overloads Sub ReadInboundStatusMessagesAsync(ByVal path As String, ByVal userState As Object)
            ' Binding once per instance avoids a new delegate on every call. All later calls on
            ' this client reuse the same three delegates.
            If (Me.onBeginReadInboundStatusMessagesDelegate Is Nothing) Then
                Me.onBeginReadInboundStatusMessagesDelegate = AddressOf Me.OnBeginReadInboundStatusMessages
            End If
            If (Me.onEndReadInboundStatusMessagesDelegate Is Nothing) Then
                Me.onEndReadInboundStatusMessagesDelegate = AddressOf Me.OnEndReadInboundStatusMessages
            End If
            If (Me.onReadInboundStatusMessagesCompletedDelegate Is Nothing) Then
                Me.onReadInboundStatusMessagesCompletedDelegate = AddressOf Me.OnReadInboundStatusMessagesCompleted
            End If
            ' Returns before the call completes. The path is packed at index 0 to match
            ' OnBeginReadInboundStatusMessages. userState comes back unchanged in the event's
            ' UserState.
            MyBase.InvokeAsync(Me.onBeginReadInboundStatusMessagesDelegate, New Object() {path}, Me.onEndReadInboundStatusMessagesDelegate, Me.onReadInboundStatusMessagesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped-message implementation for ReadResponseMessages. It forwards the request object
        ''' unchanged to the channel and returns the channel's response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_ReadResponseMessages(ByVal request As PelnoVik.RS_RadarReport.ReadResponseMessagesRequest) As PelnoVik.RS_RadarReport.ReadResponseMessagesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.ReadResponseMessages
            Return MyBase.Channel.ReadResponseMessages(request)
        End Function
        
        ''' <summary>
        ''' Blocking read of response messages for the given path. It mirrors
        ''' ReadInboundStatusMessages but yields OmgeoResponse items, passed back exactly as the
        ''' service sent them.
        ''' </summary>
        Public Function ReadResponseMessages(ByVal path As String) As PelnoVik.RS_RadarReport.OmgeoResponse()
            Dim inValue As PelnoVik.RS_RadarReport.ReadResponseMessagesRequest = New PelnoVik.RS_RadarReport.ReadResponseMessagesRequest()
            inValue.path = path
            ' Dispatches through the interface to
            ' RS_RadarReport_IOmgeoService_ReadResponseMessages, the member that sends the request
            ' over the channel.
            Dim retVal As PelnoVik.RS_RadarReport.ReadResponseMessagesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).ReadResponseMessages(inValue)
            Return retVal.ReadResponseMessagesResult
        End Function
        
        ''' <summary>
        ''' Begin half of the wrapped member. It hands callback and asyncState straight to the
        ''' channel, which invokes the callback when the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginReadResponseMessages(ByVal request As PelnoVik.RS_RadarReport.ReadResponseMessagesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginReadResponseMessages
            Return MyBase.Channel.BeginReadResponseMessages(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the read without blocking. Pair it with EndReadResponseMessages to get the array,
        ''' or with the wrapped End member to get the whole response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReadResponseMessages(ByVal path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.ReadResponseMessagesRequest = New PelnoVik.RS_RadarReport.ReadResponseMessagesRequest()
            inValue.path = path
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginReadResponseMessages(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapped end. It returns the full response and throws any error the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndReadResponseMessages(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ReadResponseMessagesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndReadResponseMessages
            Return MyBase.Channel.EndReadResponseMessages(result)
        End Function
        
        ''' <summary>
        ''' Waits for the read if it has not finished, then unwraps the response array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReadResponseMessages(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.OmgeoResponse()
            Dim retVal As PelnoVik.RS_RadarReport.ReadResponseMessagesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndReadResponseMessages(result)
            Return retVal.ReadResponseMessagesResult
        End Function
        
        ''' <summary>
        ''' Index 0 carries the path packed by ReadResponseMessagesAsync; a start-up failure is
        ''' caught by InvokeAsync and reported through the event.
        ''' </summary>
        Private Function OnBeginReadResponseMessages(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim path As String = CType(inValues(0),String)
            Return Me.BeginReadResponseMessages(path, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the OmgeoResponse array as the single result element.
        ''' </summary>
        Private Function OnEndReadResponseMessages(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.OmgeoResponse() = Me.EndReadResponseMessages(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnReadResponseMessagesCompleted(ByVal state As Object)
            ' Without a subscriber the completed result, and any error with it, is dropped
            ' silently.
            If (Not (Me.ReadResponseMessagesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReadResponseMessagesCompleted(Me, New ReadResponseMessagesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read response messages.
        '''</summary>
        Public Overloads Sub ReadResponseMessagesAsync(ByVal path As String)
            ' Nothing as user state, so UserState in the handler is Nothing.
            Me.ReadResponseMessagesAsync(path, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read response messages.
        '''</summary>
        Public Overloads Sub ReadResponseMessagesAsync(ByVal path As String, ByVal userState As Object)
            If (Me.onBeginReadResponseMessagesDelegate Is Nothing) Then
                Me.onBeginReadResponseMessagesDelegate = AddressOf Me.OnBeginReadResponseMessages
            End If
            If (Me.onEndReadResponseMessagesDelegate Is Nothing) Then
                Me.onEndReadResponseMessagesDelegate = AddressOf Me.OnEndReadResponseMessages
            End If
            If (Me.onReadResponseMessagesCompletedDelegate Is Nothing) Then
                Me.onReadResponseMessagesCompletedDelegate = AddressOf Me.OnReadResponseMessagesCompleted
            End If
            ' Packs the single-element array {path}. Changing its order or size means changing
            ' OnBeginReadResponseMessages the same way.
            MyBase.InvokeAsync(Me.onBeginReadResponseMessagesDelegate, New Object() {path}, Me.onEndReadResponseMessagesDelegate, Me.onReadResponseMessagesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking readiness check. The contract member has no request or response wrapper, so the
        ''' Boolean comes straight from the channel. A communication failure throws instead of
        ''' returning False.
        ''' </summary>
        Public Function IsSystemReady() As Boolean Implements PelnoVik.RS_RadarReport.IOmgeoService.IsSystemReady
            Return MyBase.Channel.IsSystemReady
        End Function
        
        ''' <summary>
        ''' Implements the contract's Begin member directly; unlike most operations here there is no
        ''' separate unwrapped begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginIsSystemReady(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginIsSystemReady
            Return MyBase.Channel.BeginIsSystemReady(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean, waiting if the call is still running, and rethrows any
        ''' failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndIsSystemReady(ByVal result As System.IAsyncResult) As Boolean Implements PelnoVik.RS_RadarReport.IOmgeoService.EndIsSystemReady
            Return MyBase.Channel.EndIsSystemReady(result)
        End Function
        
        ''' <summary>
        ''' inValues is Nothing here because IsSystemReadyAsync passes Nothing, and it is never
        ''' read.
        ''' </summary>
        Private Function OnBeginIsSystemReady(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginIsSystemReady(callback, asyncState)
        End Function
        
        Private Function OnEndIsSystemReady(ByVal result As System.IAsyncResult) As Object()
            ' The Boolean is boxed into a one-element array so the completed args can carry it as
            ' Results.
            Dim retVal As Boolean = Me.EndIsSystemReady(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnIsSystemReadyCompleted(ByVal state As Object)
            ' No handler means the readiness answer is discarded.
            If (Not (Me.IsSystemReadyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent IsSystemReadyCompleted(Me, New IsSystemReadyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nothing as user state.
        ''' </summary>
        Public Overloads Sub IsSystemReadyAsync()
            Me.IsSystemReadyAsync(Nothing)
        End Sub
        
        Public Overloads Sub IsSystemReadyAsync(ByVal userState As Object)
            ' Same lazy one-time binding as the other Async methods.
            If (Me.onBeginIsSystemReadyDelegate Is Nothing) Then
                Me.onBeginIsSystemReadyDelegate = AddressOf Me.OnBeginIsSystemReady
            End If
            If (Me.onEndIsSystemReadyDelegate Is Nothing) Then
                Me.onEndIsSystemReadyDelegate = AddressOf Me.OnEndIsSystemReady
            End If
            If (Me.onIsSystemReadyCompletedDelegate Is Nothing) Then
                Me.onIsSystemReadyCompletedDelegate = AddressOf Me.OnIsSystemReadyCompleted
            End If
            ' Nothing for inValues matches OnBeginIsSystemReady, which ignores the array.
            MyBase.InvokeAsync(Me.onBeginIsSystemReadyDelegate, Nothing, Me.onEndIsSystemReadyDelegate, Me.onIsSystemReadyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This contract member shares the CreateOutBandMessage name with the thirty-argument
        ''' overload below. VB selects it only when a CreateOutBandMessageRequest is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateOutBandMessage(ByVal request As PelnoVik.RS_RadarReport.CreateOutBandMessageRequest) As PelnoVik.RS_RadarReport.CreateOutBandMessageResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.CreateOutBandMessage
            Return MyBase.Channel.CreateOutBandMessage(request)
        End Function
        
        ''' <summary>
        ''' Copies each of the thirty arguments into the same-named request member, sends the
        ''' request and returns the Omgeo object from the response. No argument is checked here:
        ''' Nothing strings, zero amounts and default Date values are all sent as they are.
        ''' </summary>
        Public Function CreateOutBandMessage(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal quantityOfBlock As Double, ByVal qCPCode As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date, ByVal buySellIndicator As PelnoVik.RS_RadarReport.BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String, ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double, ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes, ByVal accountNumber As String, ByVal allocationQuantity As Double, ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double, ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double, ByVal securityIdCode As String, ByVal functionOfMessage As PelnoVik.RS_RadarReport.FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As PelnoVik.RS_RadarReport.TradeType, ByVal maturityDate As Date) As PelnoVik.RS_RadarReport.Omgeo
            ' A fresh request per call, so no values carry over between calls on the same client.
            Dim inValue As PelnoVik.RS_RadarReport.CreateOutBandMessageRequest = New PelnoVik.RS_RadarReport.CreateOutBandMessageRequest()
            inValue.masterReference = masterReference
            inValue.clientAllocationReference = clientAllocationReference
            inValue.quantityOfBlock = quantityOfBlock
            inValue.qCPCode = qCPCode
            inValue.executingBroker = executingBroker
            inValue.clientBIC = clientBIC
            inValue.tradeDateTime = tradeDateTime
            inValue.buySellIndicator = buySellIndicator
            inValue.dealPrice = dealPrice
            inValue.securityIdentifier = securityIdentifier
            inValue.settlementDate = settlementDate
            inValue.tradeCurrencyCode = tradeCurrencyCode
            inValue.totalTradeAmount = totalTradeAmount
            inValue.totalBlockCommission = totalBlockCommission
            inValue.settlementInstructionsSourceIndicator = settlementInstructionsSourceIndicator
            inValue.accountNumber = accountNumber
            inValue.allocationQuantity = allocationQuantity
            inValue.allocationNetAmount = allocationNetAmount
            inValue.totalAllocationCommission = totalAllocationCommission
            inValue.allocationGrossAmount = allocationGrossAmount
            inValue.transactionTaxes = transactionTaxes
            inValue.localTaxes = localTaxes
            inValue.accrInt = accrInt
            inValue.securityIdCode = securityIdCode
            inValue.functionOfMessage = functionOfMessage
            inValue.version = version
            inValue.GSTCharges = GSTCharges
            inValue.OtherFees = OtherFees
            inValue.securityTypeIndicator = securityTypeIndicator
            inValue.maturityDate = maturityDate
            ' The cast through IOmgeoService lands on the request-taking member above, which waits
            ' for the reply.
            Dim retVal As PelnoVik.RS_RadarReport.CreateOutBandMessageResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).CreateOutBandMessage(inValue)
            Return retVal.CreateOutBandMessageResult
        End Function
        
        ''' <summary>
        ''' Begin half of the wrapped member, taking a ready request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCreateOutBandMessage(ByVal request As PelnoVik.RS_RadarReport.CreateOutBandMessageRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginCreateOutBandMessage
            Return MyBase.Channel.BeginCreateOutBandMessage(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped begin with the thirty values plus callback and state. It fills the request
        ''' exactly as the blocking form does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCreateOutBandMessage(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal quantityOfBlock As Double, ByVal qCPCode As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date, ByVal buySellIndicator As PelnoVik.RS_RadarReport.BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String, ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double, ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes, ByVal accountNumber As String, ByVal allocationQuantity As Double, ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double, ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double, ByVal securityIdCode As String, ByVal functionOfMessage As PelnoVik.RS_RadarReport.FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As PelnoVik.RS_RadarReport.TradeType, ByVal maturityDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.CreateOutBandMessageRequest = New PelnoVik.RS_RadarReport.CreateOutBandMessageRequest()
            inValue.masterReference = masterReference
            inValue.clientAllocationReference = clientAllocationReference
            inValue.quantityOfBlock = quantityOfBlock
            inValue.qCPCode = qCPCode
            inValue.executingBroker = executingBroker
            inValue.clientBIC = clientBIC
            inValue.tradeDateTime = tradeDateTime
            inValue.buySellIndicator = buySellIndicator
            inValue.dealPrice = dealPrice
            inValue.securityIdentifier = securityIdentifier
            inValue.settlementDate = settlementDate
            inValue.tradeCurrencyCode = tradeCurrencyCode
            inValue.totalTradeAmount = totalTradeAmount
            inValue.totalBlockCommission = totalBlockCommission
            inValue.settlementInstructionsSourceIndicator = settlementInstructionsSourceIndicator
            inValue.accountNumber = accountNumber
            inValue.allocationQuantity = allocationQuantity
            inValue.allocationNetAmount = allocationNetAmount
            inValue.totalAllocationCommission = totalAllocationCommission
            inValue.allocationGrossAmount = allocationGrossAmount
            inValue.transactionTaxes = transactionTaxes
            inValue.localTaxes = localTaxes
            inValue.accrInt = accrInt
            inValue.securityIdCode = securityIdCode
            inValue.functionOfMessage = functionOfMessage
            inValue.version = version
            inValue.GSTCharges = GSTCharges
            inValue.OtherFees = OtherFees
            inValue.securityTypeIndicator = securityTypeIndicator
            inValue.maturityDate = maturityDate
            ' Dispatches to the request-taking BeginCreateOutBandMessage and returns its pending
            ' IAsyncResult.
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginCreateOutBandMessage(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapped end returning the whole response; it waits and rethrows like the other End
        ''' members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndCreateOutBandMessage(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.CreateOutBandMessageResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndCreateOutBandMessage
            Return MyBase.Channel.EndCreateOutBandMessage(result)
        End Function
        
        ''' <summary>
        ''' Unwrapped end, returning the Omgeo object from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndCreateOutBandMessage(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.Omgeo
            Dim retVal As PelnoVik.RS_RadarReport.CreateOutBandMessageResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndCreateOutBandMessage(result)
            Return retVal.CreateOutBandMessageResult
        End Function
        
        ''' <summary>
        ''' Reverses the packing in CreateOutBandMessageAsync, and each index has a fixed meaning.
        ''' For example, 2 is quantityOfBlock, 6 tradeDateTime, 7 buySellIndicator, 14
        ''' settlementInstructionsSourceIndicator, 24 functionOfMessage, 28 securityTypeIndicator
        ''' and 29 maturityDate. Inserting a parameter anywhere shifts every later index, so both
        ''' methods must change together.
        ''' </summary>
        Private Function OnBeginCreateOutBandMessage(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim masterReference As String = CType(inValues(0),String)
            Dim clientAllocationReference As String = CType(inValues(1),String)
            ' CType unboxes the Double packed from the typed Async signature, so the value arrives
            ' unchanged.
            Dim quantityOfBlock As Double = CType(inValues(2),Double)
            Dim qCPCode As String = CType(inValues(3),String)
            Dim executingBroker As String = CType(inValues(4),String)
            Dim clientBIC As String = CType(inValues(5),String)
            ' Date is a value type, so the packed element is a boxed Date and unboxes back to the
            ' same date and time.
            Dim tradeDateTime As Date = CType(inValues(6),Date)
            ' Enum arguments are boxed as their enum type when packed, so this CType recovers the
            ' BuySell value unchanged.
            Dim buySellIndicator As PelnoVik.RS_RadarReport.BuySell = CType(inValues(7),PelnoVik.RS_RadarReport.BuySell)
            Dim dealPrice As Double = CType(inValues(8),Double)
            Dim securityIdentifier As String = CType(inValues(9),String)
            Dim settlementDate As Date = CType(inValues(10),Date)
            Dim tradeCurrencyCode As String = CType(inValues(11),String)
            Dim totalTradeAmount As Double = CType(inValues(12),Double)
            Dim totalBlockCommission As Double = CType(inValues(13),Double)
            Dim settlementInstructionsSourceIndicator As PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes = CType(inValues(14),PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes)
            Dim accountNumber As String = CType(inValues(15),String)
            Dim allocationQuantity As Double = CType(inValues(16),Double)
            Dim allocationNetAmount As Double = CType(inValues(17),Double)
            Dim totalAllocationCommission As Double = CType(inValues(18),Double)
            Dim allocationGrossAmount As Double = CType(inValues(19),Double)
            Dim transactionTaxes As Double = CType(inValues(20),Double)
            Dim localTaxes As Double = CType(inValues(21),Double)
            Dim accrInt As Double = CType(inValues(22),Double)
            Dim securityIdCode As String = CType(inValues(23),String)
            Dim functionOfMessage As PelnoVik.RS_RadarReport.FunctionOfMessage = CType(inValues(24),PelnoVik.RS_RadarReport.FunctionOfMessage)
            Dim version As Double = CType(inValues(25),Double)
            Dim GSTCharges As Double = CType(inValues(26),Double)
            Dim OtherFees As Double = CType(inValues(27),Double)
            Dim securityTypeIndicator As PelnoVik.RS_RadarReport.TradeType = CType(inValues(28),PelnoVik.RS_RadarReport.TradeType)
            Dim maturityDate As Date = CType(inValues(29),Date)
            ' Hands all thirty unpacked values, in signature order, to the unwrapped begin
            ' overload together with InvokeAsync's callback and state.
            Return Me.BeginCreateOutBandMessage(masterReference, clientAllocationReference, quantityOfBlock, qCPCode, executingBroker, clientBIC, tradeDateTime, buySellIndicator, dealPrice, securityIdentifier, settlementDate, tradeCurrencyCode, totalTradeAmount, totalBlockCommission, settlementInstructionsSourceIndicator, accountNumber, allocationQuantity, allocationNetAmount, totalAllocationCommission, allocationGrossAmount, transactionTaxes, localTaxes, accrInt, securityIdCode, functionOfMessage, version, GSTCharges, OtherFees, securityTypeIndicator, maturityDate, callback, asyncState)
        End Function
        
        Private Function OnEndCreateOutBandMessage(ByVal result As System.IAsyncResult) As Object()
            ' The Omgeo result becomes the only element of Results.
            Dim retVal As PelnoVik.RS_RadarReport.Omgeo = Me.EndCreateOutBandMessage(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCreateOutBandMessageCompleted(ByVal state As Object)
            ' Without a handler the created Omgeo object is not delivered anywhere.
            If (Not (Me.CreateOutBandMessageCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CreateOutBandMessageCompleted(Me, New CreateOutBandMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to create outband messages.
        '''</summary>
        Public Overloads Sub CreateOutBandMessageAsync(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal quantityOfBlock As Double, ByVal qCPCode As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date, ByVal buySellIndicator As PelnoVik.RS_RadarReport.BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String, ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double, ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes, ByVal accountNumber As String, ByVal allocationQuantity As Double, ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double, ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double, ByVal securityIdCode As String, ByVal functionOfMessage As PelnoVik.RS_RadarReport.FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As PelnoVik.RS_RadarReport.TradeType, ByVal maturityDate As Date)
            ' Forwards with Nothing user state.
            Me.CreateOutBandMessageAsync(masterReference, clientAllocationReference, quantityOfBlock, qCPCode, executingBroker, clientBIC, tradeDateTime, buySellIndicator, dealPrice, securityIdentifier, settlementDate, tradeCurrencyCode, totalTradeAmount, totalBlockCommission, settlementInstructionsSourceIndicator, accountNumber, allocationQuantity, allocationNetAmount, totalAllocationCommission, allocationGrossAmount, transactionTaxes, localTaxes, accrInt, securityIdCode, functionOfMessage, version, GSTCharges, OtherFees, securityTypeIndicator, maturityDate, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to create outband messages.
        '''</summary>
        Public Overloads Sub CreateOutBandMessageAsync(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal quantityOfBlock As Double, ByVal qCPCode As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date, ByVal buySellIndicator As PelnoVik.RS_RadarReport.BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String, ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double, ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As PelnoVik.RS_RadarReport.SettlementInstructionsSourceTypes, ByVal accountNumber As String, ByVal allocationQuantity As Double, ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double, ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double, ByVal securityIdCode As String, ByVal functionOfMessage As PelnoVik.RS_RadarReport.FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As PelnoVik.RS_RadarReport.TradeType, ByVal maturityDate As Date, ByVal userState As Object)
            ' Binds the three CreateOutBandMessage delegates on first use only.
            If (Me.onBeginCreateOutBandMessageDelegate Is Nothing) Then
                Me.onBeginCreateOutBandMessageDelegate = AddressOf Me.OnBeginCreateOutBandMessage
            End If
            If (Me.onEndCreateOutBandMessageDelegate Is Nothing) Then
                Me.onEndCreateOutBandMessageDelegate = AddressOf Me.OnEndCreateOutBandMessage
            End If
            If (Me.onCreateOutBandMessageCompletedDelegate Is Nothing) Then
                Me.onCreateOutBandMessageCompletedDelegate = AddressOf Me.OnCreateOutBandMessageCompleted
            End If
            ' The array literal lists the thirty arguments in the order
            ' OnBeginCreateOutBandMessage reads them, from masterReference at 0 to maturityDate at
            ' 29. The Double, Date and enum values are boxed here.
            MyBase.InvokeAsync(Me.onBeginCreateOutBandMessageDelegate, New Object() {masterReference, clientAllocationReference, quantityOfBlock, qCPCode, executingBroker, clientBIC, tradeDateTime, buySellIndicator, dealPrice, securityIdentifier, settlementDate, tradeCurrencyCode, totalTradeAmount, totalBlockCommission, settlementInstructionsSourceIndicator, accountNumber, allocationQuantity, allocationNetAmount, totalAllocationCommission, allocationGrossAmount, transactionTaxes, localTaxes, accrInt, securityIdCode, functionOfMessage, version, GSTCharges, OtherFees, securityTypeIndicator, maturityDate}, Me.onEndCreateOutBandMessageDelegate, Me.onCreateOutBandMessageCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the equity trade fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_GetEquityTrades(ByVal request As PelnoVik.RS_RadarReport.GetEquityTradesRequest) As PelnoVik.RS_RadarReport.GetEquityTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.GetEquityTrades
            Return MyBase.Channel.GetEquityTrades(request)
        End Function
        
        ''' <summary>
        ''' OmgeoFlag is sent as given. The reply is deserialized into the typed
        ''' FoEqtPositionTrnDataTable from FendarenCommonLib, so client and service must agree on
        ''' that table's schema for rows to arrive intact.
        ''' </summary>
        Public Function GetEquityTrades(ByVal OmgeoFlag As String) As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetEquityTradesRequest = New PelnoVik.RS_RadarReport.GetEquityTradesRequest()
            inValue.OmgeoFlag = OmgeoFlag
            ' Blocks until the service replies; the table returned is whatever the response
            ' carries, which may be Nothing.
            Dim retVal As PelnoVik.RS_RadarReport.GetEquityTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).GetEquityTrades(inValue)
            Return retVal.GetEquityTradesResult
        End Function
        
        ''' <summary>
        ''' Wrapped begin for the equity fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginGetEquityTrades(ByVal request As PelnoVik.RS_RadarReport.GetEquityTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginGetEquityTrades
            Return MyBase.Channel.BeginGetEquityTrades(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begins the equity fetch without blocking. Only the OmgeoFlag string is sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetEquityTrades(ByVal OmgeoFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetEquityTradesRequest = New PelnoVik.RS_RadarReport.GetEquityTradesRequest()
            inValue.OmgeoFlag = OmgeoFlag
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginGetEquityTrades(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapped end; it throws any error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndGetEquityTrades(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetEquityTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndGetEquityTrades
            Return MyBase.Channel.EndGetEquityTrades(result)
        End Function
        
        ''' <summary>
        ''' Returns the typed equity table from the response once the call has completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetEquityTrades(ByVal result As System.IAsyncResult) As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetEquityTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndGetEquityTrades(result)
            Return retVal.GetEquityTradesResult
        End Function
        
        Private Function OnBeginGetEquityTrades(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the OmgeoFlag string packed by GetEquityTradesAsync.
            Dim OmgeoFlag As String = CType(inValues(0),String)
            Return Me.BeginGetEquityTrades(OmgeoFlag, callback, asyncState)
        End Function
        
        Private Function OnEndGetEquityTrades(ByVal result As System.IAsyncResult) As Object()
            ' The typed table is boxed as the sole result.
            Dim retVal As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable = Me.EndGetEquityTrades(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetEquityTradesCompleted(ByVal state As Object)
            ' No handler means the fetched table is discarded.
            If (Not (Me.GetEquityTradesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetEquityTradesCompleted(Me, New GetEquityTradesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get equity trades.
        '''</summary>
        Public Overloads Sub GetEquityTradesAsync(ByVal OmgeoFlag As String)
            ' Nothing as user state.
            Me.GetEquityTradesAsync(OmgeoFlag, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get equity trades.
        '''</summary>
        Public Overloads Sub GetEquityTradesAsync(ByVal OmgeoFlag As String, ByVal userState As Object)
            If (Me.onBeginGetEquityTradesDelegate Is Nothing) Then
                Me.onBeginGetEquityTradesDelegate = AddressOf Me.OnBeginGetEquityTrades
            End If
            If (Me.onEndGetEquityTradesDelegate Is Nothing) Then
                Me.onEndGetEquityTradesDelegate = AddressOf Me.OnEndGetEquityTrades
            End If
            If (Me.onGetEquityTradesCompletedDelegate Is Nothing) Then
                Me.onGetEquityTradesCompletedDelegate = AddressOf Me.OnGetEquityTradesCompleted
            End If
            ' Packs the single-element array {OmgeoFlag}, matching OnBeginGetEquityTrades.
            MyBase.InvokeAsync(Me.onBeginGetEquityTradesDelegate, New Object() {OmgeoFlag}, Me.onEndGetEquityTradesDelegate, Me.onGetEquityTradesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the equity update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_UpdateEquityTrades(ByVal request As PelnoVik.RS_RadarReport.UpdateEquityTradesRequest) As PelnoVik.RS_RadarReport.UpdateEquityTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.UpdateEquityTrades
            Return MyBase.Channel.UpdateEquityTrades(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole equity table in one request and returns the service's Integer unchanged.
        ''' This code gives that number no meaning of its own. The table is not copied or checked
        ''' first; Nothing is sent as Nothing.
        ''' </summary>
        Public Function UpdateEquityTrades(ByVal v_dtTable As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable) As Integer
            Dim inValue As PelnoVik.RS_RadarReport.UpdateEquityTradesRequest = New PelnoVik.RS_RadarReport.UpdateEquityTradesRequest()
            inValue.v_dtTable = v_dtTable
            ' Blocks until the update reply arrives; failures throw and no Integer is returned.
            Dim retVal As PelnoVik.RS_RadarReport.UpdateEquityTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).UpdateEquityTrades(inValue)
            Return retVal.UpdateEquityTradesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginUpdateEquityTrades(ByVal request As PelnoVik.RS_RadarReport.UpdateEquityTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginUpdateEquityTrades
            Return MyBase.Channel.BeginUpdateEquityTrades(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the equity update. The table is placed in the request at once, so
        ''' it should not be changed until the call has been sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateEquityTrades(ByVal v_dtTable As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateEquityTradesRequest = New PelnoVik.RS_RadarReport.UpdateEquityTradesRequest()
            inValue.v_dtTable = v_dtTable
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginUpdateEquityTrades(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndUpdateEquityTrades(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateEquityTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndUpdateEquityTrades
            Return MyBase.Channel.EndUpdateEquityTrades(result)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from the update response, waiting if needed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUpdateEquityTrades(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PelnoVik.RS_RadarReport.UpdateEquityTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndUpdateEquityTrades(result)
            Return retVal.UpdateEquityTradesResult
        End Function
        
        Private Function OnBeginUpdateEquityTrades(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the equity table packed by UpdateEquityTradesAsync.
            Dim v_dtTable As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable = CType(inValues(0),FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable)
            Return Me.BeginUpdateEquityTrades(v_dtTable, callback, asyncState)
        End Function
        
        Private Function OnEndUpdateEquityTrades(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as the single result.
            Dim retVal As Integer = Me.EndUpdateEquityTrades(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnUpdateEquityTradesCompleted(ByVal state As Object)
            ' Without a handler the update result is lost, though the update itself has already
            ' been sent.
            If (Not (Me.UpdateEquityTradesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateEquityTradesCompleted(Me, New UpdateEquityTradesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update equity trades.
        '''</summary>
        Public Overloads Sub UpdateEquityTradesAsync(ByVal v_dtTable As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable)
            ' Nothing as user state.
            Me.UpdateEquityTradesAsync(v_dtTable, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update equity trades.
        '''</summary>
        Public Overloads Sub UpdateEquityTradesAsync(ByVal v_dtTable As FendarenCommonLib.dsComm.DsProEqtFo.FoEqtPositionTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateEquityTradesDelegate Is Nothing) Then
                Me.onBeginUpdateEquityTradesDelegate = AddressOf Me.OnBeginUpdateEquityTrades
            End If
            If (Me.onEndUpdateEquityTradesDelegate Is Nothing) Then
                Me.onEndUpdateEquityTradesDelegate = AddressOf Me.OnEndUpdateEquityTrades
            End If
            If (Me.onUpdateEquityTradesCompletedDelegate Is Nothing) Then
                Me.onUpdateEquityTradesCompletedDelegate = AddressOf Me.OnUpdateEquityTradesCompleted
            End If
            ' Packs the table at index 0, matching OnBeginUpdateEquityTrades.
            MyBase.InvokeAsync(Me.onBeginUpdateEquityTradesDelegate, New Object() {v_dtTable}, Me.onEndUpdateEquityTradesDelegate, Me.onUpdateEquityTradesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member sharing the SubmitCancellationMessage name with the five-argument
        ''' overload below; VB picks it when a request object is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SubmitCancellationMessage(ByVal request As PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest) As PelnoVik.RS_RadarReport.SubmitCancellationMessageResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.SubmitCancellationMessage
            Return MyBase.Channel.SubmitCancellationMessage(request)
        End Function
        
        ''' <summary>
        ''' Blocking send of five values. cancellationIndicator is a plain Boolean copied straight
        ''' into the request, and the Omgeo object from the response is returned.
        ''' </summary>
        Public Function SubmitCancellationMessage(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal cancellationIndicator As Boolean) As PelnoVik.RS_RadarReport.Omgeo
            Dim inValue As PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest = New PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest()
            inValue.masterReference = masterReference
            inValue.clientAllocationReference = clientAllocationReference
            inValue.executingBroker = executingBroker
            inValue.clientBIC = clientBIC
            inValue.cancellationIndicator = cancellationIndicator
            ' Travels the same path as the other blocking calls: interface cast, channel, then
            ' unwrap.
            Dim retVal As PelnoVik.RS_RadarReport.SubmitCancellationMessageResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).SubmitCancellationMessage(inValue)
            Return retVal.SubmitCancellationMessageResult
        End Function
        
        ''' <summary>
        ''' Wrapped begin for cancellation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSubmitCancellationMessage(ByVal request As PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginSubmitCancellationMessage
            Return MyBase.Channel.BeginSubmitCancellationMessage(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped begin. It fills the five request members and returns the pending IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSubmitCancellationMessage(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal cancellationIndicator As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest = New PelnoVik.RS_RadarReport.SubmitCancellationMessageRequest()
            inValue.masterReference = masterReference
            inValue.clientAllocationReference = clientAllocationReference
            inValue.executingBroker = executingBroker
            inValue.clientBIC = clientBIC
            inValue.cancellationIndicator = cancellationIndicator
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginSubmitCancellationMessage(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapped end for cancellation; it waits and rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndSubmitCancellationMessage(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SubmitCancellationMessageResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndSubmitCancellationMessage
            Return MyBase.Channel.EndSubmitCancellationMessage(result)
        End Function
        
        ''' <summary>
        ''' Returns the Omgeo object from the cancellation response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSubmitCancellationMessage(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.Omgeo
            Dim retVal As PelnoVik.RS_RadarReport.SubmitCancellationMessageResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndSubmitCancellationMessage(result)
            Return retVal.SubmitCancellationMessageResult
        End Function
        
        ''' <summary>
        ''' Indices 0 to 3 are the strings masterReference, clientAllocationReference,
        ''' executingBroker and clientBIC; index 4 is the Boolean indicator.
        ''' </summary>
        Private Function OnBeginSubmitCancellationMessage(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim masterReference As String = CType(inValues(0),String)
            Dim clientAllocationReference As String = CType(inValues(1),String)
            Dim executingBroker As String = CType(inValues(2),String)
            Dim clientBIC As String = CType(inValues(3),String)
            Dim cancellationIndicator As Boolean = CType(inValues(4),Boolean)
            Return Me.BeginSubmitCancellationMessage(masterReference, clientAllocationReference, executingBroker, clientBIC, cancellationIndicator, callback, asyncState)
        End Function
        
        Private Function OnEndSubmitCancellationMessage(ByVal result As System.IAsyncResult) As Object()
            ' The Omgeo result is the only element of Results.
            Dim retVal As PelnoVik.RS_RadarReport.Omgeo = Me.EndSubmitCancellationMessage(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSubmitCancellationMessageCompleted(ByVal state As Object)
            ' No handler means the cancellation reply is discarded.
            If (Not (Me.SubmitCancellationMessageCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SubmitCancellationMessageCompleted(Me, New SubmitCancellationMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to submit cancellation messages.
        '''</summary>
        Public Overloads Sub SubmitCancellationMessageAsync(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal cancellationIndicator As Boolean)
            ' Nothing as user state.
            Me.SubmitCancellationMessageAsync(masterReference, clientAllocationReference, executingBroker, clientBIC, cancellationIndicator, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to submit cancellation messages.
        '''</summary>
        Public Overloads Sub SubmitCancellationMessageAsync(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal cancellationIndicator As Boolean, ByVal userState As Object)
            If (Me.onBeginSubmitCancellationMessageDelegate Is Nothing) Then
                Me.onBeginSubmitCancellationMessageDelegate = AddressOf Me.OnBeginSubmitCancellationMessage
            End If
            If (Me.onEndSubmitCancellationMessageDelegate Is Nothing) Then
                Me.onEndSubmitCancellationMessageDelegate = AddressOf Me.OnEndSubmitCancellationMessage
            End If
            If (Me.onSubmitCancellationMessageCompletedDelegate Is Nothing) Then
                Me.onSubmitCancellationMessageCompletedDelegate = AddressOf Me.OnSubmitCancellationMessageCompleted
            End If
            ' Packs the five values in the order OnBeginSubmitCancellationMessage reads them, with
            ' the Boolean boxed at index 4.
            MyBase.InvokeAsync(Me.onBeginSubmitCancellationMessageDelegate, New Object() {masterReference, clientAllocationReference, executingBroker, clientBIC, cancellationIndicator}, Me.onEndSubmitCancellationMessageDelegate, Me.onSubmitCancellationMessageCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the bond fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_GetBondTrades(ByVal request As PelnoVik.RS_RadarReport.GetBondTradesRequest) As PelnoVik.RS_RadarReport.GetBondTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.GetBondTrades
            Return MyBase.Channel.GetBondTrades(request)
        End Function
        
        ''' <summary>
        ''' Bond counterpart of GetEquityTrades. The OmgeoFlag string is sent as given, and the
        ''' reply is the dsProBndFo bond position table, which may be Nothing.
        ''' </summary>
        Public Function GetBondTrades(ByVal OmgeoFlag As String) As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetBondTradesRequest = New PelnoVik.RS_RadarReport.GetBondTradesRequest()
            inValue.OmgeoFlag = OmgeoFlag
            Dim retVal As PelnoVik.RS_RadarReport.GetBondTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).GetBondTrades(inValue)
            Return retVal.GetBondTradesResult
        End Function
        
        ''' <summary>
        ''' Wrapped begin for the bond fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginGetBondTrades(ByVal request As PelnoVik.RS_RadarReport.GetBondTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginGetBondTrades
            Return MyBase.Channel.BeginGetBondTrades(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begins the bond fetch without blocking.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetBondTrades(ByVal OmgeoFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetBondTradesRequest = New PelnoVik.RS_RadarReport.GetBondTradesRequest()
            inValue.OmgeoFlag = OmgeoFlag
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginGetBondTrades(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndGetBondTrades(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBondTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndGetBondTrades
            Return MyBase.Channel.EndGetBondTrades(result)
        End Function
        
        ''' <summary>
        ''' Returns the bond table once the call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetBondTrades(ByVal result As System.IAsyncResult) As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetBondTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndGetBondTrades(result)
            Return retVal.GetBondTradesResult
        End Function
        
        Private Function OnBeginGetBondTrades(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the OmgeoFlag string packed by GetBondTradesAsync.
            Dim OmgeoFlag As String = CType(inValues(0),String)
            Return Me.BeginGetBondTrades(OmgeoFlag, callback, asyncState)
        End Function
        
        Private Function OnEndGetBondTrades(ByVal result As System.IAsyncResult) As Object()
            ' The bond table is boxed as the sole result.
            Dim retVal As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetBondTrades(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetBondTradesCompleted(ByVal state As Object)
            ' No handler means the bond table is discarded.
            If (Not (Me.GetBondTradesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBondTradesCompleted(Me, New GetBondTradesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get bond trades.
        '''</summary>
        Public Overloads Sub GetBondTradesAsync(ByVal OmgeoFlag As String)
            ' Nothing as user state.
            Me.GetBondTradesAsync(OmgeoFlag, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get bond trades.
        '''</summary>
        Public Overloads Sub GetBondTradesAsync(ByVal OmgeoFlag As String, ByVal userState As Object)
            If (Me.onBeginGetBondTradesDelegate Is Nothing) Then
                Me.onBeginGetBondTradesDelegate = AddressOf Me.OnBeginGetBondTrades
            End If
            If (Me.onEndGetBondTradesDelegate Is Nothing) Then
                Me.onEndGetBondTradesDelegate = AddressOf Me.OnEndGetBondTrades
            End If
            If (Me.onGetBondTradesCompletedDelegate Is Nothing) Then
                Me.onGetBondTradesCompletedDelegate = AddressOf Me.OnGetBondTradesCompleted
            End If
            ' Packs {OmgeoFlag}, matching OnBeginGetBondTrades.
            MyBase.InvokeAsync(Me.onBeginGetBondTradesDelegate, New Object() {OmgeoFlag}, Me.onEndGetBondTradesDelegate, Me.onGetBondTradesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the bond update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_UpdateBondTrades(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTradesRequest) As PelnoVik.RS_RadarReport.UpdateBondTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.UpdateBondTrades
            Return MyBase.Channel.UpdateBondTrades(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole bond table and returns the service's Integer unchanged; Nothing is sent
        ''' as Nothing.
        ''' </summary>
        Public Function UpdateBondTrades(ByVal v_dtTable As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable) As Integer
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBondTradesRequest = New PelnoVik.RS_RadarReport.UpdateBondTradesRequest()
            inValue.v_dtTable = v_dtTable
            Dim retVal As PelnoVik.RS_RadarReport.UpdateBondTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).UpdateBondTrades(inValue)
            Return retVal.UpdateBondTradesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginUpdateBondTrades(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTradesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginUpdateBondTrades
            Return MyBase.Channel.BeginUpdateBondTrades(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking bond update; the table is put into the request immediately.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateBondTrades(ByVal v_dtTable As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBondTradesRequest = New PelnoVik.RS_RadarReport.UpdateBondTradesRequest()
            inValue.v_dtTable = v_dtTable
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginUpdateBondTrades(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndUpdateBondTrades(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBondTradesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndUpdateBondTrades
            Return MyBase.Channel.EndUpdateBondTrades(result)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from the bond update response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUpdateBondTrades(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PelnoVik.RS_RadarReport.UpdateBondTradesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndUpdateBondTrades(result)
            Return retVal.UpdateBondTradesResult
        End Function
        
        Private Function OnBeginUpdateBondTrades(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the bond table packed by UpdateBondTradesAsync.
            Dim v_dtTable As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable = CType(inValues(0),FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable)
            Return Me.BeginUpdateBondTrades(v_dtTable, callback, asyncState)
        End Function
        
        Private Function OnEndUpdateBondTrades(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as the single result.
            Dim retVal As Integer = Me.EndUpdateBondTrades(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnUpdateBondTradesCompleted(ByVal state As Object)
            ' Without a handler the bond update result is lost.
            If (Not (Me.UpdateBondTradesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateBondTradesCompleted(Me, New UpdateBondTradesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update bond trades.
        '''</summary>
        Public Overloads Sub UpdateBondTradesAsync(ByVal v_dtTable As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable)
            ' Nothing as user state.
            Me.UpdateBondTradesAsync(v_dtTable, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update bond trades.
        '''</summary>
        Public Overloads Sub UpdateBondTradesAsync(ByVal v_dtTable As FendarenCommonLib.dsComm.dsProBndFo.FoBndPositionTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateBondTradesDelegate Is Nothing) Then
                Me.onBeginUpdateBondTradesDelegate = AddressOf Me.OnBeginUpdateBondTrades
            End If
            If (Me.onEndUpdateBondTradesDelegate Is Nothing) Then
                Me.onEndUpdateBondTradesDelegate = AddressOf Me.OnEndUpdateBondTrades
            End If
            If (Me.onUpdateBondTradesCompletedDelegate Is Nothing) Then
                Me.onUpdateBondTradesCompletedDelegate = AddressOf Me.OnUpdateBondTradesCompleted
            End If
            ' Packs the bond table at index 0.
            MyBase.InvokeAsync(Me.onBeginUpdateBondTradesDelegate, New Object() {v_dtTable}, Me.onEndUpdateBondTradesDelegate, Me.onUpdateBondTradesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the log update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_UpdateOmegoLog(ByVal request As PelnoVik.RS_RadarReport.UpdateOmegoLogRequest) As PelnoVik.RS_RadarReport.UpdateOmegoLogResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.UpdateOmegoLog
            Return MyBase.Channel.UpdateOmegoLog(request)
        End Function
        
        ''' <summary>
        ''' The operation is spelt UpdateOmegoLog on IOmgeoService too, unlike GetOmgeoLogs. Keep
        ''' each spelling as it is wherever the two are matched. Sends the FoDORDAVIOOmgeo table and
        ''' returns the service's Integer.
        ''' </summary>
        Public Function UpdateOmegoLog(ByVal v_dtTable As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable) As Integer
            Dim inValue As PelnoVik.RS_RadarReport.UpdateOmegoLogRequest = New PelnoVik.RS_RadarReport.UpdateOmegoLogRequest()
            inValue.v_dtTable = v_dtTable
            ' Blocks until the log update reply arrives and then returns its Integer.
            Dim retVal As PelnoVik.RS_RadarReport.UpdateOmegoLogResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).UpdateOmegoLog(inValue)
            Return retVal.UpdateOmegoLogResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginUpdateOmegoLog(ByVal request As PelnoVik.RS_RadarReport.UpdateOmegoLogRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginUpdateOmegoLog
            Return MyBase.Channel.BeginUpdateOmegoLog(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking log update; the table goes into the request at once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateOmegoLog(ByVal v_dtTable As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateOmegoLogRequest = New PelnoVik.RS_RadarReport.UpdateOmegoLogRequest()
            inValue.v_dtTable = v_dtTable
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginUpdateOmegoLog(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndUpdateOmegoLog(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateOmegoLogResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndUpdateOmegoLog
            Return MyBase.Channel.EndUpdateOmegoLog(result)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from the log update response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUpdateOmegoLog(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PelnoVik.RS_RadarReport.UpdateOmegoLogResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndUpdateOmegoLog(result)
            Return retVal.UpdateOmegoLogResult
        End Function
        
        Private Function OnBeginUpdateOmegoLog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the FoDORDAVIOOmgeo table, placed there by UpdateOmegoLogAsync.
            Dim v_dtTable As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable = CType(inValues(0),FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable)
            Return Me.BeginUpdateOmegoLog(v_dtTable, callback, asyncState)
        End Function
        
        Private Function OnEndUpdateOmegoLog(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as the single result.
            Dim retVal As Integer = Me.EndUpdateOmegoLog(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnUpdateOmegoLogCompleted(ByVal state As Object)
            ' No handler means the log update result is dropped.
            If (Not (Me.UpdateOmegoLogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateOmegoLogCompleted(Me, New UpdateOmegoLogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update omego logs.
        '''</summary>
        Public Overloads Sub UpdateOmegoLogAsync(ByVal v_dtTable As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable)
            ' Nothing as user state.
            Me.UpdateOmegoLogAsync(v_dtTable, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to update omego logs.
        '''</summary>
        Public Overloads Sub UpdateOmegoLogAsync(ByVal v_dtTable As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateOmegoLogDelegate Is Nothing) Then
                Me.onBeginUpdateOmegoLogDelegate = AddressOf Me.OnBeginUpdateOmegoLog
            End If
            If (Me.onEndUpdateOmegoLogDelegate Is Nothing) Then
                Me.onEndUpdateOmegoLogDelegate = AddressOf Me.OnEndUpdateOmegoLog
            End If
            If (Me.onUpdateOmegoLogCompletedDelegate Is Nothing) Then
                Me.onUpdateOmegoLogCompletedDelegate = AddressOf Me.OnUpdateOmegoLogCompleted
            End If
            ' Packs the log table at index 0, as OnBeginUpdateOmegoLog expects.
            MyBase.InvokeAsync(Me.onBeginUpdateOmegoLogDelegate, New Object() {v_dtTable}, Me.onEndUpdateOmegoLogDelegate, Me.onUpdateOmegoLogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapped contract member for the log fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_GetOmgeoLogs(ByVal request As PelnoVik.RS_RadarReport.GetOmgeoLogsRequest) As PelnoVik.RS_RadarReport.GetOmgeoLogsResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.GetOmgeoLogs
            Return MyBase.Channel.GetOmgeoLogs(request)
        End Function
        
        ''' <summary>
        ''' v_sAllocationReference is sent as given, with no trimming or empty check. The matching
        ''' log rows come back in the typed FoDORDAVIOOmgeo table.
        ''' </summary>
        Public Function GetOmgeoLogs(ByVal v_sAllocationReference As String) As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetOmgeoLogsRequest = New PelnoVik.RS_RadarReport.GetOmgeoLogsRequest()
            inValue.v_sAllocationReference = v_sAllocationReference
            ' Blocks for the reply; an empty or Nothing table is passed back unchanged.
            Dim retVal As PelnoVik.RS_RadarReport.GetOmgeoLogsResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).GetOmgeoLogs(inValue)
            Return retVal.GetOmgeoLogsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_BeginGetOmgeoLogs(ByVal request As PelnoVik.RS_RadarReport.GetOmgeoLogsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginGetOmgeoLogs
            Return MyBase.Channel.BeginGetOmgeoLogs(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking log fetch for one allocation reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetOmgeoLogs(ByVal v_sAllocationReference As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetOmgeoLogsRequest = New PelnoVik.RS_RadarReport.GetOmgeoLogsRequest()
            inValue.v_sAllocationReference = v_sAllocationReference
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginGetOmgeoLogs(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IOmgeoService_EndGetOmgeoLogs(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetOmgeoLogsResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndGetOmgeoLogs
            Return MyBase.Channel.EndGetOmgeoLogs(result)
        End Function
        
        ''' <summary>
        ''' Returns the log table from the response, waiting if needed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetOmgeoLogs(ByVal result As System.IAsyncResult) As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetOmgeoLogsResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndGetOmgeoLogs(result)
            Return retVal.GetOmgeoLogsResult
        End Function
        
        Private Function OnBeginGetOmgeoLogs(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the allocation reference string packed by GetOmgeoLogsAsync.
            Dim v_sAllocationReference As String = CType(inValues(0),String)
            Return Me.BeginGetOmgeoLogs(v_sAllocationReference, callback, asyncState)
        End Function
        
        Private Function OnEndGetOmgeoLogs(ByVal result As System.IAsyncResult) As Object()
            ' The log table is boxed as the sole result.
            Dim retVal As FendarenCommonLib.dsOmegoAdapter.FoDORDAVIOOmgeoDataTable = Me.EndGetOmgeoLogs(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetOmgeoLogsCompleted(ByVal state As Object)
            ' No handler means the fetched logs are discarded.
            If (Not (Me.GetOmgeoLogsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetOmgeoLogsCompleted(Me, New GetOmgeoLogsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get omego logs.
        '''</summary>
        Public Overloads Sub GetOmgeoLogsAsync(ByVal v_sAllocationReference As String)
            ' Nothing as user state.
            Me.GetOmgeoLogsAsync(v_sAllocationReference, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get omego logs.
        '''</summary>
        Public Overloads Sub GetOmgeoLogsAsync(ByVal v_sAllocationReference As String, ByVal userState As Object)
            If (Me.onBeginGetOmgeoLogsDelegate Is Nothing) Then
                Me.onBeginGetOmgeoLogsDelegate = AddressOf Me.OnBeginGetOmgeoLogs
            End If
            If (Me.onEndGetOmgeoLogsDelegate Is Nothing) Then
                Me.onEndGetOmgeoLogsDelegate = AddressOf Me.OnEndGetOmgeoLogs
            End If
            If (Me.onGetOmgeoLogsCompletedDelegate Is Nothing) Then
                Me.onGetOmgeoLogsCompletedDelegate = AddressOf Me.OnGetOmgeoLogsCompleted
            End If
            ' Packs {v_sAllocationReference}, matching OnBeginGetOmgeoLogs.
            MyBase.InvokeAsync(Me.onBeginGetOmgeoLogsDelegate, New Object() {v_sAllocationReference}, Me.onEndGetOmgeoLogsDelegate, Me.onGetOmgeoLogsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member named like the public overload below; VB picks it when a
        ''' GetBlockReferencesRequest is passed. Its response carries both the Boolean result and
        ''' the updated r_bOrderSent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBlockReferences(ByVal request As PelnoVik.RS_RadarReport.GetBlockReferencesRequest) As PelnoVik.RS_RadarReport.GetBlockReferencesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.GetBlockReferences
            Return MyBase.Channel.GetBlockReferences(request)
        End Function
        
        ''' <summary>
        ''' Blocking call with one in-out argument. r_bOrderSent is sent with the request and then
        ''' overwritten from the response, so the caller's variable holds the service's value
        ''' afterwards. The reference array is placed in the request as is; Nothing or an empty
        ''' array is not checked.
        ''' </summary>
        Public Function GetBlockReferences(ByVal v_sBlockReference() As String, ByVal v_sTradeType As String, ByVal v_sMachineName As String, ByRef r_bOrderSent As Boolean, ByVal v_FunctionMessage As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarReport.GetBlockReferencesRequest = New PelnoVik.RS_RadarReport.GetBlockReferencesRequest()
            inValue.v_sBlockReference = v_sBlockReference
            inValue.v_sTradeType = v_sTradeType
            inValue.v_sMachineName = v_sMachineName
            ' The caller's current flag goes out with the request, so its starting value reaches
            ' the service.
            inValue.r_bOrderSent = r_bOrderSent
            inValue.v_FunctionMessage = v_FunctionMessage
            Dim retVal As PelnoVik.RS_RadarReport.GetBlockReferencesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).GetBlockReferences(inValue)
            ' Copied back before returning so the ByRef argument reflects the service's value. If
            ' the call throws, this line is not reached and the caller's variable keeps its old
            ' value.
            r_bOrderSent = retVal.r_bOrderSent
            Return retVal.GetBlockReferencesResult
        End Function
        
        ''' <summary>
        ''' Wrapped begin for block references.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetBlockReferences(ByVal request As PelnoVik.RS_RadarReport.GetBlockReferencesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginGetBlockReferences
            Return MyBase.Channel.BeginGetBlockReferences(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking form, r_bOrderSent is ByVal here. Begin only sends it; the updated
        ''' value comes back later through the ByRef parameter of EndGetBlockReferences.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetBlockReferences(ByVal v_sBlockReference() As String, ByVal v_sTradeType As String, ByVal v_sMachineName As String, ByVal r_bOrderSent As Boolean, ByVal v_FunctionMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetBlockReferencesRequest = New PelnoVik.RS_RadarReport.GetBlockReferencesRequest()
            inValue.v_sBlockReference = v_sBlockReference
            inValue.v_sTradeType = v_sTradeType
            inValue.v_sMachineName = v_sMachineName
            inValue.r_bOrderSent = r_bOrderSent
            inValue.v_FunctionMessage = v_FunctionMessage
            Return CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).BeginGetBlockReferences(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapped end returning the whole response, with both outputs inside.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetBlockReferences(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBlockReferencesResponse Implements PelnoVik.RS_RadarReport.IOmgeoService.EndGetBlockReferences
            Return MyBase.Channel.EndGetBlockReferences(result)
        End Function
        
        ''' <summary>
        ''' Reads both outputs from the response: the ByRef parameter receives r_bOrderSent, and the
        ''' function returns the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetBlockReferences(ByVal result As System.IAsyncResult, ByRef r_bOrderSent As Boolean) As Boolean
            Dim retVal As PelnoVik.RS_RadarReport.GetBlockReferencesResponse = CType(Me,PelnoVik.RS_RadarReport.IOmgeoService).EndGetBlockReferences(result)
            ' Set before the return, so the caller sees the flag only when the End call succeeds.
            r_bOrderSent = retVal.r_bOrderSent
            Return retVal.GetBlockReferencesResult
        End Function
        
        ''' <summary>
        ''' Index 0 is a String array and index 3 the Boolean r_bOrderSent input. The order matches
        ''' the array built in GetBlockReferencesAsync.
        ''' </summary>
        Private Function OnBeginGetBlockReferences(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sBlockReference() As String = CType(inValues(0),String())
            Dim v_sTradeType As String = CType(inValues(1),String)
            Dim v_sMachineName As String = CType(inValues(2),String)
            Dim r_bOrderSent As Boolean = CType(inValues(3),Boolean)
            Dim v_FunctionMessage As String = CType(inValues(4),String)
            Return Me.BeginGetBlockReferences(v_sBlockReference, v_sTradeType, v_sMachineName, r_bOrderSent, v_FunctionMessage, callback, asyncState)
        End Function
        
        Private Function OnEndGetBlockReferences(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the Boolean default, False. The variable
            ' starts defined before EndGetBlockReferences overwrites it.
            Dim r_bOrderSent As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal As Boolean = Me.EndGetBlockReferences(result, r_bOrderSent)
            ' Order matters: index 0 holds the returned r_bOrderSent and index 1 the function
            ' result, and the completed event args receive this array as Results. For example, a
            ' reply with result True and order sent False yields {False, True}.
            Return New Object() {r_bOrderSent, retVal}
        End Function
        
        Private Sub OnGetBlockReferencesCompleted(ByVal state As Object)
            ' No handler means both outputs are discarded.
            If (Not (Me.GetBlockReferencesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBlockReferencesCompleted(Me, New GetBlockReferencesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get block references.
        '''</summary>
        Public Overloads Sub GetBlockReferencesAsync(ByVal v_sBlockReference() As String, ByVal v_sTradeType As String, ByVal v_sMachineName As String, ByVal r_bOrderSent As Boolean, ByVal v_FunctionMessage As String)
            ' Nothing as user state.
            Me.GetBlockReferencesAsync(v_sBlockReference, v_sTradeType, v_sMachineName, r_bOrderSent, v_FunctionMessage, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to get block references.
        '''</summary>
        Public Overloads Sub GetBlockReferencesAsync(ByVal v_sBlockReference() As String, ByVal v_sTradeType As String, ByVal v_sMachineName As String, ByVal r_bOrderSent As Boolean, ByVal v_FunctionMessage As String, ByVal userState As Object)
            If (Me.onBeginGetBlockReferencesDelegate Is Nothing) Then
                Me.onBeginGetBlockReferencesDelegate = AddressOf Me.OnBeginGetBlockReferences
            End If
            If (Me.onEndGetBlockReferencesDelegate Is Nothing) Then
                Me.onEndGetBlockReferencesDelegate = AddressOf Me.OnEndGetBlockReferences
            End If
            If (Me.onGetBlockReferencesCompletedDelegate Is Nothing) Then
                Me.onGetBlockReferencesCompletedDelegate = AddressOf Me.OnGetBlockReferencesCompleted
            End If
            ' r_bOrderSent is packed by value, so the Async form never changes the caller's
            ' variable. The service's updated value reaches only the completed event.
            MyBase.InvokeAsync(Me.onBeginGetBlockReferencesDelegate, New Object() {v_sBlockReference, v_sTradeType, v_sMachineName, r_bOrderSent, v_FunctionMessage}, Me.onEndGetBlockReferencesDelegate, Me.onGetBlockReferencesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns nothing. Any failure reported by the channel surfaces
        ''' here as an exception.
        ''' </summary>
        Public Sub ReadAllInboundMessages() Implements PelnoVik.RS_RadarReport.IOmgeoService.ReadAllInboundMessages
            MyBase.Channel.ReadAllInboundMessages
        End Sub
        
        ''' <summary>
        ''' Begin member for the argument-less call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReadAllInboundMessages(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IOmgeoService.BeginReadAllInboundMessages
            Return MyBase.Channel.BeginReadAllInboundMessages(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End member with no result. It completes the call and rethrows any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndReadAllInboundMessages(ByVal result As System.IAsyncResult) Implements PelnoVik.RS_RadarReport.IOmgeoService.EndReadAllInboundMessages
            MyBase.Channel.EndReadAllInboundMessages(result)
        End Sub
        
        ''' <summary>
        ''' inValues is Nothing, as passed by ReadAllInboundMessagesAsync, and is not read.
        ''' </summary>
        Private Function OnBeginReadAllInboundMessages(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginReadAllInboundMessages(callback, asyncState)
        End Function
        
        Private Function OnEndReadAllInboundMessages(ByVal result As System.IAsyncResult) As Object()
            ' Still called so that failures are raised and handed to the completed event as Error;
            ' Nothing is returned because there is no result.
            Me.EndReadAllInboundMessages(result)
            Return Nothing
        End Function
        
        Private Sub OnReadAllInboundMessagesCompleted(ByVal state As Object)
            ' No handler means even an error from this call goes unseen.
            If (Not (Me.ReadAllInboundMessagesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IOmgeoService).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to carry, only
                ' Error, Cancelled and UserState.
                RaiseEvent ReadAllInboundMessagesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read all inbound messages.
        '''</summary>
        Public Overloads Sub ReadAllInboundMessagesAsync()
            ' Nothing as user state.
            Me.ReadAllInboundMessagesAsync(Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to read all inbound messages.
        '''</summary>
        Public Overloads Sub ReadAllInboundMessagesAsync(ByVal userState As Object)
            If (Me.onBeginReadAllInboundMessagesDelegate Is Nothing) Then
                Me.onBeginReadAllInboundMessagesDelegate = AddressOf Me.OnBeginReadAllInboundMessages
            End If
            If (Me.onEndReadAllInboundMessagesDelegate Is Nothing) Then
                Me.onEndReadAllInboundMessagesDelegate = AddressOf Me.OnEndReadAllInboundMessages
            End If
            If (Me.onReadAllInboundMessagesCompletedDelegate Is Nothing) Then
                Me.onReadAllInboundMessagesCompletedDelegate = AddressOf Me.OnReadAllInboundMessagesCompleted
            End If
            ' Nothing for inValues, matching OnBeginReadAllInboundMessages.
            MyBase.InvokeAsync(Me.onBeginReadAllInboundMessagesDelegate, Nothing, Me.onEndReadAllInboundMessagesDelegate, Me.onReadAllInboundMessagesCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
