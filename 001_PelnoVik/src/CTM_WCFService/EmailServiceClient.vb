' Implements a client proxy for the email service contract, exposing each of its four send
' operations in three forms that all reach the same remote call. The plain method calls the
' channel and blocks until it returns. The Begin/End pair forwards to the channel's IAsyncResult
' pattern. The Async method hands ClientBase.InvokeAsync three delegates: an OnBegin function that
' unpacks an Object array into arguments, an OnEnd function that finishes the call, and an
' On...Completed callback that raises the matching Completed event. Those delegates are cached per
' instance in private fields the first time each Async method runs.
Option Strict On
Option Explicit On

Namespace CTM_WCFService
    
    ''' <summary>
    ''' The debugger steps over every member of this class. Every operation is routed through the
    ''' ClientBase channel, so the client's open, closed or faulted state applies equally to the
    ''' synchronous, Begin/End and event-based calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EmailServiceClient
        Inherits System.ServiceModel.ClientBase(Of IEmailService)
        Implements IEmailService
        
        ''' <summary>
        ''' Begin delegate for SendMail's event-based path. It is null until the first SendMailAsync
        ''' call and is then reused for every later call on this instance.
        ''' </summary>
        Private onBeginSendMailDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End delegate for SendMail, built lazily together with the Begin delegate above.
        ''' </summary>
        Private onEndSendMailDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SendOrPostCallback is the shape InvokeAsync needs to post completion through the
        ''' synchronization context captured when the call started. In a UI application, the
        ''' SendMailCompleted handlers therefore run on the calling thread.
        ''' </summary>
        Private onSendMailCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each of the other three operations keeps the same trio of lazily cached Begin, End and
        ''' Completed delegates.
        ''' </summary>
        Private onBeginSendMail_TradeMatchingDelegate As BeginOperationDelegate
        
        Private onEndSendMail_TradeMatchingDelegate As EndOperationDelegate
        
        Private onSendMail_TradeMatchingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSendMail_ExceptionDelegate As BeginOperationDelegate
        
        Private onEndSendMail_ExceptionDelegate As EndOperationDelegate
        
        Private onSendMail_ExceptionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSendMail_TradeMatching_ReminderDelegate As BeginOperationDelegate
        
        Private onEndSendMail_TradeMatching_ReminderDelegate As EndOperationDelegate
        
        Private onSendMail_TradeMatching_ReminderCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Takes the endpoint from the application configuration entry for the IEmailService
        ''' contract, so that entry must be present before the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration when the file defines more than one
        ''' for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named configuration but sends to remoteAddress instead of the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration file entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised only by SendMailAsync, never by SendMail or BeginSendMail. The operation returns
        ''' nothing, so the args carry only Error, Cancelled and the caller's UserState.
        ''' </summary>
        Public Event SendMailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event SendMail_TradeMatchingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event SendMail_ExceptionCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event SendMail_TradeMatching_ReminderCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Blocks until the service call finishes, and any fault or communication error is thrown
        ''' from here.
        ''' </summary>
        Public Sub SendMail(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String) Implements IEmailService.SendMail
            MyBase.Channel.SendMail(v_sEmailAddress, v_sHeader, v_sBody)
        End Sub
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to EndSendMail, because that is where errors
        ''' from the call are thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSendMail(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IEmailService.BeginSendMail
            Return MyBase.Channel.BeginSendMail(v_sEmailAddress, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSendMail(ByVal result As System.IAsyncResult) Implements IEmailService.EndSendMail
            MyBase.Channel.EndSendMail(result)
        End Sub
        
        ''' <summary>
        ''' Receives the Object array built in SendMailAsync and reads it by position: 0 is the
        ''' address, 1 the header, 2 the body. All three are strings, so changing the order on one
        ''' side only would silently swap values rather than fail.
        ''' </summary>
        Private Function OnBeginSendMail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sEmailAddress As String = CType(inValues(0),String)
            Dim v_sHeader As String = CType(inValues(1),String)
            Dim v_sBody As String = CType(inValues(2),String)
            Return Me.BeginSendMail(v_sEmailAddress, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call so that its exception, if any, is caught by InvokeAsync and reported as
        ''' the Error of the completion args. It returns Nothing because the operation has no return
        ''' or out values.
        ''' </summary>
        Private Function OnEndSendMail(ByVal result As System.IAsyncResult) As Object()
            Me.EndSendMail(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Runs on the context that InvokeAsync posts to. With no subscriber on SendMailCompleted,
        ''' nothing is raised and an error from the call is not seen by anyone.
        ''' </summary>
        Private Sub OnSendMailCompleted(ByVal state As Object)
            If (Not (Me.SendMailCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that InvokeAsync built. It
                ' is re-wrapped as plain AsyncCompletedEventArgs because there are no results to
                ' expose.
                Dim e As System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SendMailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see a null UserState for calls started this
        ''' way.
        ''' </summary>
        Public Overloads Sub SendMailAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Me.SendMailAsync(v_sEmailAddress, v_sHeader, v_sBody, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on the first call and reused afterwards. For example,
        ''' SendMailAsync(addr, hdr, body, tok) packs {addr, hdr, body}. OnBeginSendMail unpacks
        ''' indices 0 to 2 and calls BeginSendMail, then OnEndSendMail calls EndSendMail. Finally
        ''' OnSendMailCompleted raises SendMailCompleted with e.UserState equal to tok.
        ''' </summary>
        Public Overloads Sub SendMailAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal userState As Object)
            If (Me.onBeginSendMailDelegate Is Nothing) Then
                Me.onBeginSendMailDelegate = AddressOf Me.OnBeginSendMail
            End If
            If (Me.onEndSendMailDelegate Is Nothing) Then
                Me.onEndSendMailDelegate = AddressOf Me.OnEndSendMail
            End If
            If (Me.onSendMailCompletedDelegate Is Nothing) Then
                Me.onSendMailCompletedDelegate = AddressOf Me.OnSendMailCompleted
            End If
            ' userState travels unchanged to the Completed args, which lets a handler tell
            ' overlapping calls on the same client apart.
            MyBase.InvokeAsync(Me.onBeginSendMailDelegate, New Object() {v_sEmailAddress, v_sHeader, v_sBody}, Me.onEndSendMailDelegate, Me.onSendMailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes two BIC strings ahead of the header and body, so it has four string parameters in
        ''' that order, and blocks until the service returns.
        ''' </summary>
        Public Sub SendMail_TradeMatching(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String) Implements IEmailService.SendMail_TradeMatching
            MyBase.Channel.SendMail_TradeMatching(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody)
        End Sub
        
        ''' <summary>
        ''' Starts SendMail_TradeMatching without blocking, and the result must be finished with
        ''' EndSendMail_TradeMatching.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSendMail_TradeMatching(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IEmailService.BeginSendMail_TradeMatching
            Return MyBase.Channel.BeginSendMail_TradeMatching(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSendMail_TradeMatching(ByVal result As System.IAsyncResult) Implements IEmailService.EndSendMail_TradeMatching
            MyBase.Channel.EndSendMail_TradeMatching(result)
        End Sub
        
        ''' <summary>
        ''' Index order broker BIC, client BIC, header, body must match the array built in
        ''' SendMail_TradeMatchingAsync. A four-element array is required, or reading index 3
        ''' throws.
        ''' </summary>
        Private Function OnBeginSendMail_TradeMatching(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sBrokerBIC As String = CType(inValues(0),String)
            Dim v_sClientBIC As String = CType(inValues(1),String)
            Dim v_sHeader As String = CType(inValues(2),String)
            Dim v_sBody As String = CType(inValues(3),String)
            Return Me.BeginSendMail_TradeMatching(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Exceptions from ending the call become the Error of the completion args. Nothing is
        ''' returned because there is no output.
        ''' </summary>
        Private Function OnEndSendMail_TradeMatching(ByVal result As System.IAsyncResult) As Object()
            Me.EndSendMail_TradeMatching(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises SendMail_TradeMatchingCompleted only when a handler is attached, copying Error,
        ''' Cancelled and UserState from the InvokeAsync args.
        ''' </summary>
        Private Sub OnSendMail_TradeMatchingCompleted(ByVal state As Object)
            If (Not (Me.SendMail_TradeMatchingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SendMail_TradeMatchingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with a null userState.
        ''' </summary>
        Public Overloads Sub SendMail_TradeMatchingAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Me.SendMail_TradeMatchingAsync(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching and InvokeAsync path as SendMailAsync, packing four values
        ''' instead of three.
        ''' </summary>
        Public Overloads Sub SendMail_TradeMatchingAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal userState As Object)
            If (Me.onBeginSendMail_TradeMatchingDelegate Is Nothing) Then
                Me.onBeginSendMail_TradeMatchingDelegate = AddressOf Me.OnBeginSendMail_TradeMatching
            End If
            If (Me.onEndSendMail_TradeMatchingDelegate Is Nothing) Then
                Me.onEndSendMail_TradeMatchingDelegate = AddressOf Me.OnEndSendMail_TradeMatching
            End If
            If (Me.onSendMail_TradeMatchingCompletedDelegate Is Nothing) Then
                Me.onSendMail_TradeMatchingCompletedDelegate = AddressOf Me.OnSendMail_TradeMatchingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSendMail_TradeMatchingDelegate, New Object() {v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody}, Me.onEndSendMail_TradeMatchingDelegate, Me.onSendMail_TradeMatchingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same three-string argument order as SendMail, but it calls the service's
        ''' SendMail_Exception operation, and it blocks until completion.
        ''' </summary>
        Public Sub SendMail_Exception(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String) Implements IEmailService.SendMail_Exception
            MyBase.Channel.SendMail_Exception(v_sEmailAddress, v_sHeader, v_sBody)
        End Sub
        
        ''' <summary>
        ''' Pair with EndSendMail_Exception on the returned result to observe errors.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSendMail_Exception(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IEmailService.BeginSendMail_Exception
            Return MyBase.Channel.BeginSendMail_Exception(v_sEmailAddress, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSendMail_Exception(ByVal result As System.IAsyncResult) Implements IEmailService.EndSendMail_Exception
            MyBase.Channel.EndSendMail_Exception(result)
        End Sub
        
        ''' <summary>
        ''' Positions 0 to 2 must stay aligned with the array built in SendMail_ExceptionAsync.
        ''' </summary>
        Private Function OnBeginSendMail_Exception(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sEmailAddress As String = CType(inValues(0),String)
            Dim v_sHeader As String = CType(inValues(1),String)
            Dim v_sBody As String = CType(inValues(2),String)
            Return Me.BeginSendMail_Exception(v_sEmailAddress, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call for InvokeAsync. There is no output, so it returns Nothing.
        ''' </summary>
        Private Function OnEndSendMail_Exception(ByVal result As System.IAsyncResult) As Object()
            Me.EndSendMail_Exception(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises SendMail_ExceptionCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSendMail_ExceptionCompleted(ByVal state As Object)
            If (Not (Me.SendMail_ExceptionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SendMail_ExceptionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a null userState.
        ''' </summary>
        Public Overloads Sub SendMail_ExceptionAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Me.SendMail_ExceptionAsync(v_sEmailAddress, v_sHeader, v_sBody, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three SendMail_Exception delegates on first use, then packs the three strings
        ''' for OnBeginSendMail_Exception.
        ''' </summary>
        Public Overloads Sub SendMail_ExceptionAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal userState As Object)
            If (Me.onBeginSendMail_ExceptionDelegate Is Nothing) Then
                Me.onBeginSendMail_ExceptionDelegate = AddressOf Me.OnBeginSendMail_Exception
            End If
            If (Me.onEndSendMail_ExceptionDelegate Is Nothing) Then
                Me.onEndSendMail_ExceptionDelegate = AddressOf Me.OnEndSendMail_Exception
            End If
            If (Me.onSendMail_ExceptionCompletedDelegate Is Nothing) Then
                Me.onSendMail_ExceptionCompletedDelegate = AddressOf Me.OnSendMail_ExceptionCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSendMail_ExceptionDelegate, New Object() {v_sEmailAddress, v_sHeader, v_sBody}, Me.onEndSendMail_ExceptionDelegate, Me.onSendMail_ExceptionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same four-string shape and order as SendMail_TradeMatching, but it calls the service's
        ''' reminder operation.
        ''' </summary>
        Public Sub SendMail_TradeMatching_Reminder(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String) Implements IEmailService.SendMail_TradeMatching_Reminder
            MyBase.Channel.SendMail_TradeMatching_Reminder(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody)
        End Sub
        
        ''' <summary>
        ''' Must be finished with EndSendMail_TradeMatching_Reminder on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSendMail_TradeMatching_Reminder(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IEmailService.BeginSendMail_TradeMatching_Reminder
            Return MyBase.Channel.BeginSendMail_TradeMatching_Reminder(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSendMail_TradeMatching_Reminder(ByVal result As System.IAsyncResult) Implements IEmailService.EndSendMail_TradeMatching_Reminder
            MyBase.Channel.EndSendMail_TradeMatching_Reminder(result)
        End Sub
        
        ''' <summary>
        ''' Indices 0 to 3 must match the array order in SendMail_TradeMatching_ReminderAsync:
        ''' broker BIC, client BIC, header, body.
        ''' </summary>
        Private Function OnBeginSendMail_TradeMatching_Reminder(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sBrokerBIC As String = CType(inValues(0),String)
            Dim v_sClientBIC As String = CType(inValues(1),String)
            Dim v_sHeader As String = CType(inValues(2),String)
            Dim v_sBody As String = CType(inValues(3),String)
            Return Me.BeginSendMail_TradeMatching_Reminder(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Lets any service fault surface through InvokeAsync as the completion Error, and returns
        ''' Nothing as there is no output.
        ''' </summary>
        Private Function OnEndSendMail_TradeMatching_Reminder(ByVal result As System.IAsyncResult) As Object()
            Me.EndSendMail_TradeMatching_Reminder(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises SendMail_TradeMatching_ReminderCompleted only when a handler is attached, using
        ''' the args built by InvokeAsync.
        ''' </summary>
        Private Sub OnSendMail_TradeMatching_ReminderCompleted(ByVal state As Object)
            If (Not (Me.SendMail_TradeMatching_ReminderCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IEmailService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SendMail_TradeMatching_ReminderCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a null userState.
        ''' </summary>
        Public Overloads Sub SendMail_TradeMatching_ReminderAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Me.SendMail_TradeMatching_ReminderAsync(v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the reminder delegates and starts the call through InvokeAsync with a
        ''' four-element argument array.
        ''' </summary>
        Public Overloads Sub SendMail_TradeMatching_ReminderAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal userState As Object)
            If (Me.onBeginSendMail_TradeMatching_ReminderDelegate Is Nothing) Then
                Me.onBeginSendMail_TradeMatching_ReminderDelegate = AddressOf Me.OnBeginSendMail_TradeMatching_Reminder
            End If
            If (Me.onEndSendMail_TradeMatching_ReminderDelegate Is Nothing) Then
                Me.onEndSendMail_TradeMatching_ReminderDelegate = AddressOf Me.OnEndSendMail_TradeMatching_Reminder
            End If
            If (Me.onSendMail_TradeMatching_ReminderCompletedDelegate Is Nothing) Then
                Me.onSendMail_TradeMatching_ReminderCompletedDelegate = AddressOf Me.OnSendMail_TradeMatching_ReminderCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSendMail_TradeMatching_ReminderDelegate, New Object() {v_sBrokerBIC, v_sClientBIC, v_sHeader, v_sBody}, Me.onEndSendMail_TradeMatching_ReminderDelegate, Me.onSendMail_TradeMatching_ReminderCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
