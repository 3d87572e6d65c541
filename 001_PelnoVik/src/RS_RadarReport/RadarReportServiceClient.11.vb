' Forwards a set of collate task, parameter and mail-group operations to a WCF service through the
' channel held by ClientBase, and offers each one in three calling styles. The synchronous
' wrappers copy loose arguments into a request message object and call the interface
' implementation, which hands that request to the channel. The Begin/End pairs do the same with an
' IAsyncResult. The event-based Async methods pack their arguments into an Object array for
' ClientBase.InvokeAsync, which calls a private begin handler that unpacks the array by index,
' then an end handler that finishes the call, then a completed handler that raises the matching
' Completed event. The only state kept between calls is the set of lazily created delegate fields
' that each Async method reuses, and because Option Strict is on, every value read back out of the
' Object array needs an explicit CType.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Event-based entry point for the mail update. The five strings are boxed in the order
        ''' mail group, description, email, original mail group, type, and the begin handler reads
        ''' them back purely by position at indices 0 through 4. Reordering the parameters without
        ''' reordering that unpacking would send each value to the wrong field with no error.
        ''' </summary>
        Public Overloads Sub UpdateCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first Async call and cached in a
            ' field, so later calls reuse the same instances. Every full Async overload in the
            ' class guards its delegates with this same check-then-assign pattern.
            If (Me.onBeginUpdateCollateEmailDelegate Is Nothing) Then
                Me.onBeginUpdateCollateEmailDelegate = AddressOf Me.OnBeginUpdateCollateEmail
            End If
            If (Me.onEndUpdateCollateEmailDelegate Is Nothing) Then
                Me.onEndUpdateCollateEmailDelegate = AddressOf Me.OnEndUpdateCollateEmail
            End If
            If (Me.onUpdateCollateEmailCompletedDelegate Is Nothing) Then
                Me.onUpdateCollateEmailCompletedDelegate = AddressOf Me.OnUpdateCollateEmailCompleted
            End If
            ' InvokeAsync runs the begin delegate with the packed array, then runs the end
            ' delegate on the IAsyncResult, and finally passes the outcome to the completed
            ' delegate as InvokeAsyncCompletedEventArgs together with userState. A failure while
            ' ending the call reaches handlers as that args' Error and is not thrown from this
            ' method.
            MyBase.InvokeAsync(Me.onBeginUpdateCollateEmailDelegate, New Object() {v_sMailGroup, v_sDesc, v_sEmail, v_sOriginalMailGroup, v_sType}, Me.onEndUpdateCollateEmailDelegate, Me.onUpdateCollateEmailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that takes the full request message, sends it unchanged over
        ''' the channel and returns the service's response object. The Advanced attribute only hides
        ''' the member from IntelliSense listings; it can still be called.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest) As PelnoVik.RS_RadarReport.DeleteCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteCollateParamSetting
            Return MyBase.Channel.DeleteCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience form that copies the two arguments into a new request object, so
        ''' callers never build the message type themselves. It returns once the channel call
        ''' returns.
        ''' </summary>
        Public Sub DeleteCollateParamSetting(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest = New PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            ' The cast to IRadarReportService selects the request-typed implementation above
            ' rather than this loose-argument overload. Any fault or communication exception
            ' raised by the channel propagates straight to the caller.
            Dim retVal As PelnoVik.RS_RadarReport.DeleteCollateParamSettingResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).DeleteCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the call with a prebuilt request. The returned IAsyncResult must later be passed
        ''' to an End method to complete the call and surface any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteCollateParamSetting
            Return MyBase.Channel.BeginDeleteCollateParamSetting(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument form called by OnBeginDeleteCollateParamSetting. It fills the request
        ''' exactly as the synchronous wrapper does, so the blocking and non-blocking paths send
        ''' identical messages for identical arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteCollateParamSetting(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest = New PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteCollateParamSetting(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member, kept under a prefixed name. The public Sub
        ''' EndDeleteCollateParamSetting below has the same parameter list, and VB cannot tell two
        ''' members apart by return type alone, so both cannot share the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteCollateParamSetting
            Return MyBase.Channel.EndDeleteCollateParamSetting(result)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by either Begin overload and drops the response, so callers learn
        ''' of failure only through an exception thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteCollateParamSetting(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteCollateParamSetting(result)
        End Sub
        
        ''' <summary>
        ''' Begin handler handed to InvokeAsync. It unpacks the array built in
        ''' DeleteCollateParamSettingAsync by position, so index 0 must hold the task ID and index 1
        ''' the task name.
        ''' </summary>
        Private Function OnBeginDeleteCollateParamSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType unboxes the stored Integer. If the slots were swapped, a task name such as
            ' "Daily" here would throw InvalidCastException, while a numeric string such as "12"
            ' would be parsed silently into the ID 12.
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Dim v_sTaskName As String = CType(inValues(1),String)
            Return Me.BeginDeleteCollateParamSetting(v_iTaskID, v_sTaskName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler that finishes the call through the public End method. It returns Nothing
        ''' because the operation has no values to hand on to the completed callback.
        ''' </summary>
        Private Function OnEndDeleteCollateParamSetting(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteCollateParamSetting(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completed handler. InvokeAsync calls it with the operation's outcome as its state
        ''' argument.
        ''' </summary>
        Private Sub OnDeleteCollateParamSettingCompleted(ByVal state As Object)
            ' DeleteCollateParamSettingCompletedEvent is the event's backing field and is Nothing
            ' while no handler is attached. In that case the outcome, including any error, is
            ' dropped without being reported.
            If (Not (Me.DeleteCollateParamSettingCompletedEvent) Is Nothing) Then
                ' The narrowing cast from Object is written out because Option Strict forbids the
                ' implicit conversion. InvokeAsync supplies this args type as the state.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Only the error, cancellation flag and userState are forwarded. The end handler
                ' returned Nothing, so there are no results to pass on.
                RaiseEvent DeleteCollateParamSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState. Handlers for overlapping calls made through
        ''' this overload cannot tell those calls apart by their state.
        ''' </summary>
        Public Sub DeleteCollateParamSettingAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            Me.DeleteCollateParamSettingAsync(v_iTaskID, v_sTaskName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the call has been started. The outcome arrives later through
        ''' DeleteCollateParamSettingCompleted, with this userState echoed back in the event args.
        ''' </summary>
        Public Sub DeleteCollateParamSettingAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal userState As Object)
            If (Me.onBeginDeleteCollateParamSettingDelegate Is Nothing) Then
                Me.onBeginDeleteCollateParamSettingDelegate = AddressOf Me.OnBeginDeleteCollateParamSetting
            End If
            If (Me.onEndDeleteCollateParamSettingDelegate Is Nothing) Then
                Me.onEndDeleteCollateParamSettingDelegate = AddressOf Me.OnEndDeleteCollateParamSetting
            End If
            If (Me.onDeleteCollateParamSettingCompletedDelegate Is Nothing) Then
                Me.onDeleteCollateParamSettingCompletedDelegate = AddressOf Me.OnDeleteCollateParamSettingCompleted
            End If
            ' The array holds exactly the two values that OnBeginDeleteCollateParamSetting reads
            ' at indices 0 and 1, so any new parameter must be added to both places in the same
            ' position.
            MyBase.InvokeAsync(Me.onBeginDeleteCollateParamSettingDelegate, New Object() {v_iTaskID, v_sTaskName}, Me.onEndDeleteCollateParamSettingDelegate, Me.onDeleteCollateParamSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the request-wrapped operations, this one hands the bare integer straight to the
        ''' channel with no message object. This synchronous Sub is itself the interface
        ''' implementation.
        ''' </summary>
        Public Sub DeleteCollateParam(ByVal v_iTaskID As Integer) Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteCollateParam
            MyBase.Channel.DeleteCollateParam(v_iTaskID)
        End Sub
        
        ''' <summary>
        ''' Begin and End here are the interface members themselves and forward directly to the
        ''' channel. No loose-argument overload exists because the contract already takes the bare
        ''' task ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteCollateParam(ByVal v_iTaskID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteCollateParam
            Return MyBase.Channel.BeginDeleteCollateParam(v_iTaskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginDeleteCollateParam. Channel errors for the call
        ''' are thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteCollateParam(ByVal result As System.IAsyncResult) Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteCollateParam
            MyBase.Channel.EndDeleteCollateParam(result)
        End Sub
        
        ''' <summary>
        ''' Reads the single boxed task ID from index 0 of the one-element array built in
        ''' DeleteCollateParamAsync.
        ''' </summary>
        Private Function OnBeginDeleteCollateParam(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Return Me.BeginDeleteCollateParam(v_iTaskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the operation produces nothing for the completed handler.
        ''' </summary>
        Private Function OnEndDeleteCollateParam(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteCollateParam(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises DeleteCollateParamCompleted only when a handler is attached, forwarding the
        ''' error, cancellation flag and userState from InvokeAsync's args.
        ''' </summary>
        Private Sub OnDeleteCollateParamCompleted(ByVal state As Object)
            If (Not (Me.DeleteCollateParamCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteCollateParamCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Sub DeleteCollateParamAsync(ByVal v_iTaskID As Integer)
            Me.DeleteCollateParamAsync(v_iTaskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, here with this operation's own
        ''' three cached fields.
        ''' </summary>
        Public Sub DeleteCollateParamAsync(ByVal v_iTaskID As Integer, ByVal userState As Object)
            If (Me.onBeginDeleteCollateParamDelegate Is Nothing) Then
                Me.onBeginDeleteCollateParamDelegate = AddressOf Me.OnBeginDeleteCollateParam
            End If
            If (Me.onEndDeleteCollateParamDelegate Is Nothing) Then
                Me.onEndDeleteCollateParamDelegate = AddressOf Me.OnEndDeleteCollateParam
            End If
            If (Me.onDeleteCollateParamCompletedDelegate Is Nothing) Then
                Me.onDeleteCollateParamCompletedDelegate = AddressOf Me.OnDeleteCollateParamCompleted
            End If
            ' One-element array that matches the single read in OnBeginDeleteCollateParam.
            MyBase.InvokeAsync(Me.onBeginDeleteCollateParamDelegate, New Object() {v_iTaskID}, Me.onEndDeleteCollateParamDelegate, Me.onDeleteCollateParamCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-typed implementation kept under a prefixed name, which leaves the short name
        ''' DeleteCollateEmail to the loose-argument Sub. Callers using the short name reach this
        ''' member through an IRadarReportService reference, as the wrappers below do.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_DeleteCollateEmail(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest) As PelnoVik.RS_RadarReport.DeleteCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteCollateEmail
            Return MyBase.Channel.DeleteCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single mail-group string in a DeleteCollateEmailRequest. A Nothing argument is
        ''' copied into the request unchanged, because this method performs no check.
        ''' </summary>
        Public Sub DeleteCollateEmail(ByVal v_iMailGroup As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest = New PelnoVik.RS_RadarReport.DeleteCollateEmailRequest()
            inValue.v_iMailGroup = v_iMailGroup
            ' Goes through the interface because the implementation sits under the prefixed name,
            ' while the short name in this class belongs to this Sub.
            Dim retVal As PelnoVik.RS_RadarReport.DeleteCollateEmailResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).DeleteCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface Begin member under a prefixed name. The public BeginDeleteCollateEmail below
        ''' is the loose-argument overload that feeds it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginDeleteCollateEmail(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteCollateEmail
            Return MyBase.Channel.BeginDeleteCollateEmail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request and starts the call through the interface, which resolves to the
        ''' prefixed Begin implementation above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteCollateEmail(ByVal v_iMailGroup As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest = New PelnoVik.RS_RadarReport.DeleteCollateEmailRequest()
            inValue.v_iMailGroup = v_iMailGroup
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteCollateEmail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member that returns the response object for the call started by either
        ''' Begin form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteCollateEmail
            Return MyBase.Channel.EndDeleteCollateEmail(result)
        End Function
        
        ''' <summary>
        ''' Returns nothing to the caller. Any failure the channel reports for the call is thrown
        ''' from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteCollateEmail(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteCollateEmail(result)
        End Sub
        
        ''' <summary>
        ''' Casts index 0 back to String. CType of a Nothing Object gives Nothing, so a Nothing mail
        ''' group passes through to the request unchanged.
        ''' </summary>
        Private Function OnBeginDeleteCollateEmail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_iMailGroup As String = CType(inValues(0),String)
            Return Me.BeginDeleteCollateEmail(v_iMailGroup, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns Nothing, since there is no result to forward.
        ''' </summary>
        Private Function OnEndDeleteCollateEmail(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteCollateEmail(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' If no handler is attached to DeleteCollateEmailCompleted, the outcome, including any
        ''' error, is not reported anywhere.
        ''' </summary>
        Private Sub OnDeleteCollateEmailCompleted(ByVal state As Object)
            If (Not (Me.DeleteCollateEmailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteCollateEmailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Sub DeleteCollateEmailAsync(ByVal v_iMailGroup As String)
            Me.DeleteCollateEmailAsync(v_iMailGroup, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without waiting. The three handlers are created on first use and
        ''' reused afterwards.
        ''' </summary>
        Public Sub DeleteCollateEmailAsync(ByVal v_iMailGroup As String, ByVal userState As Object)
            If (Me.onBeginDeleteCollateEmailDelegate Is Nothing) Then
                Me.onBeginDeleteCollateEmailDelegate = AddressOf Me.OnBeginDeleteCollateEmail
            End If
            If (Me.onEndDeleteCollateEmailDelegate Is Nothing) Then
                Me.onEndDeleteCollateEmailDelegate = AddressOf Me.OnEndDeleteCollateEmail
            End If
            If (Me.onDeleteCollateEmailCompletedDelegate Is Nothing) Then
                Me.onDeleteCollateEmailCompletedDelegate = AddressOf Me.OnDeleteCollateEmailCompleted
            End If
            ' The one-element array matches the single index read in OnBeginDeleteCollateEmail.
            MyBase.InvokeAsync(Me.onBeginDeleteCollateEmailDelegate, New Object() {v_iMailGroup}, Me.onEndDeleteCollateEmailDelegate, Me.onDeleteCollateEmailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-typed implementation for the eight-field parameter setting update. The Sub
        ''' overload below fills a request and calls back into this member through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest) As PelnoVik.RS_RadarReport.UpdateCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.UpdateCollateParamSetting
            Return MyBase.Channel.UpdateCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Copies all eight arguments field by field. Here the task ID comes last, unlike in
        ''' DeleteCollateParamSetting where it comes first, so positional callers must follow this
        ''' signature.
        ''' </summary>
        Public Sub UpdateCollateParamSetting(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest = New PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest()
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sParameter = v_sParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_iTaskID = v_iTaskID
            ' The cast routes to the request-typed implementation above, and channel exceptions
            ' propagate from this call.
            Dim retVal As PelnoVik.RS_RadarReport.UpdateCollateParamSettingResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).UpdateCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the update with a prebuilt request. Pair the result with
        ''' EndUpdateCollateParamSetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginUpdateCollateParamSetting
            Return MyBase.Channel.BeginUpdateCollateParamSetting(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Overload called by OnBeginUpdateCollateParamSetting. Its argument order matches the
        ''' unpacking order in that handler.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCollateParamSetting(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest = New PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest()
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sParameter = v_sParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginUpdateCollateParamSetting(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public End Sub below has the same parameter list and VB cannot tell
        ''' two members apart by return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndUpdateCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndUpdateCollateParamSetting
            Return MyBase.Channel.EndUpdateCollateParamSetting(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateCollateParamSetting(ByVal result As System.IAsyncResult)
            ' Discards the response, so only an exception thrown here signals failure.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndUpdateCollateParamSetting(result)
        End Sub
        
        ''' <summary>
        ''' Indices 0 to 6 hold the strings and index 7 holds the task ID, mirroring the array built
        ''' in UpdateCollateParamSettingAsync.
        ''' </summary>
        Private Function OnBeginUpdateCollateParamSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTaskName As String = CType(inValues(0),String)
            Dim v_sParameter As String = CType(inValues(1),String)
            Dim v_sType As String = CType(inValues(2),String)
            Dim v_sSubSearch As String = CType(inValues(3),String)
            Dim v_sDefValue As String = CType(inValues(4),String)
            Dim v_sCaption As String = CType(inValues(5),String)
            Dim v_sMailGroup As String = CType(inValues(6),String)
            ' Suppose the last two array slots were swapped. CType would turn a boxed 42 at index
            ' 6 into the mail group "42", and would then try to parse the mail-group text at index
            ' 7 as the ID.
            Dim v_iTaskID As Integer = CType(inValues(7),Integer)
            Return Me.BeginUpdateCollateParamSetting(v_sTaskName,v_sParameter,v_sType,v_sSubSearch,v_sDefValue,v_sCaption,v_sMailGroup,v_iTaskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the update yields nothing for the completed handler.
        ''' </summary>
        Private Function OnEndUpdateCollateParamSetting(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateCollateParamSetting(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises UpdateCollateParamSettingCompleted only when a handler is attached. Without one,
        ''' errors from the call are not reported.
        ''' </summary>
        Private Sub OnUpdateCollateParamSettingCompleted(ByVal state As Object)
            If (Not (Me.UpdateCollateParamSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateCollateParamSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all eight values with a Nothing userState.
        ''' </summary>
        Public Sub UpdateCollateParamSettingAsync(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            Me.UpdateCollateParamSettingAsync(v_sTaskName, v_sParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_iTaskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the call has been started, and the outcome comes back through
        ''' UpdateCollateParamSettingCompleted.
        ''' </summary>
        Public Sub UpdateCollateParamSettingAsync(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer, ByVal userState As Object)
            If (Me.onBeginUpdateCollateParamSettingDelegate Is Nothing) Then
                Me.onBeginUpdateCollateParamSettingDelegate = AddressOf Me.OnBeginUpdateCollateParamSetting
            End If
            If (Me.onEndUpdateCollateParamSettingDelegate Is Nothing) Then
                Me.onEndUpdateCollateParamSettingDelegate = AddressOf Me.OnEndUpdateCollateParamSetting
            End If
            If (Me.onUpdateCollateParamSettingCompletedDelegate Is Nothing) Then
                Me.onUpdateCollateParamSettingCompletedDelegate = AddressOf Me.OnUpdateCollateParamSettingCompleted
            End If
            ' The array order must stay the same as the index reads in
            ' OnBeginUpdateCollateParamSetting, because positions are the only link between the
            ' two.
            MyBase.InvokeAsync(Me.onBeginUpdateCollateParamSettingDelegate, New Object() {v_sTaskName, v_sParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_iTaskID}, Me.onEndUpdateCollateParamSettingDelegate, Me.onUpdateCollateParamSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the fifteen-field insert-or-update request, which is sent
        ''' to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CollateParamUpdateInsert(ByVal request As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest) As PelnoVik.RS_RadarReport.CollateParamUpdateInsertResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.CollateParamUpdateInsert
            Return MyBase.Channel.CollateParamUpdateInsert(request)
        End Function
        
        ''' <summary>
        ''' Copies fifteen arguments into the request as given, including the integers v_iSequence
        ''' and v_iDelete and both v_sTaskName and v_sOriginalTaskName. No field is checked or
        ''' defaulted here.
        ''' </summary>
        Public Sub CollateParamUpdateInsert(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            Dim inValue As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest = New PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sUserID = v_sUserID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            inValue.v_sFunction = v_sFunction
            inValue.v_iDelete = v_iDelete
            inValue.v_sOriginalTaskName = v_sOriginalTaskName
            ' Routes through the interface to the request-typed implementation, so channel
            ' exceptions reach the caller directly.
            Dim retVal As PelnoVik.RS_RadarReport.CollateParamUpdateInsertResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).CollateParamUpdateInsert(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the insert-or-update with a prebuilt request. Pair the result with
        ''' EndCollateParamUpdateInsert.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCollateParamUpdateInsert(ByVal request As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginCollateParamUpdateInsert
            Return MyBase.Channel.BeginCollateParamUpdateInsert(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin overload called from OnBeginCollateParamUpdateInsert. Its seventeen
        ''' parameters are the fifteen request fields followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCollateParamUpdateInsert(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest = New PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sUserID = v_sUserID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            inValue.v_sFunction = v_sFunction
            inValue.v_iDelete = v_iDelete
            inValue.v_sOriginalTaskName = v_sOriginalTaskName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginCollateParamUpdateInsert(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public EndCollateParamUpdateInsert Sub has the same parameter list
        ''' and VB cannot tell two members apart by return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndCollateParamUpdateInsert(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.CollateParamUpdateInsertResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndCollateParamUpdateInsert
            Return MyBase.Channel.EndCollateParamUpdateInsert(result)
        End Function
        
        ''' <summary>
        ''' Discards the response, so failures surface only as exceptions thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndCollateParamUpdateInsert(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndCollateParamUpdateInsert(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks fifteen positions. Integers sit at indices 0, 11 and 13 and every other slot is
        ''' a String, so the array built in CollateParamUpdateInsertAsync must keep exactly this
        ''' layout.
        ''' </summary>
        Private Function OnBeginCollateParamUpdateInsert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Dim v_sTaskName As String = CType(inValues(1),String)
            Dim v_sStandardParameter As String = CType(inValues(2),String)
            Dim v_sType As String = CType(inValues(3),String)
            Dim v_sSubSearch As String = CType(inValues(4),String)
            Dim v_sDefValue As String = CType(inValues(5),String)
            Dim v_sCaption As String = CType(inValues(6),String)
            Dim v_sMailGroup As String = CType(inValues(7),String)
            Dim v_sUserID As String = CType(inValues(8),String)
            Dim v_sReportID As String = CType(inValues(9),String)
            Dim v_sParameter As String = CType(inValues(10),String)
            Dim v_iSequence As Integer = CType(inValues(11),Integer)
            Dim v_sFunction As String = CType(inValues(12),String)
            Dim v_iDelete As Integer = CType(inValues(13),Integer)
            Dim v_sOriginalTaskName As String = CType(inValues(14),String)
            Return Me.BeginCollateParamUpdateInsert(v_iTaskID,v_sTaskName,v_sStandardParameter,v_sType,v_sSubSearch,v_sDefValue,v_sCaption,v_sMailGroup,v_sUserID,v_sReportID,v_sParameter,v_iSequence,v_sFunction,v_iDelete,v_sOriginalTaskName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there is no result for the completed handler.
        ''' </summary>
        Private Function OnEndCollateParamUpdateInsert(ByVal result As System.IAsyncResult) As Object()
            Me.EndCollateParamUpdateInsert(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises CollateParamUpdateInsertCompleted only when a handler is attached, passing on the
        ''' error, cancellation flag and userState.
        ''' </summary>
        Private Sub OnCollateParamUpdateInsertCompleted(ByVal state As Object)
            If (Not (Me.CollateParamUpdateInsertCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CollateParamUpdateInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all fifteen values with a Nothing userState.
        ''' </summary>
        Public Sub CollateParamUpdateInsertAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            Me.CollateParamUpdateInsertAsync(v_iTaskID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_sUserID, v_sReportID, v_sParameter, v_iSequence, v_sFunction, v_iDelete, v_sOriginalTaskName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the call has been started, and reports the outcome through
        ''' CollateParamUpdateInsertCompleted.
        ''' </summary>
        Public Sub CollateParamUpdateInsertAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String, ByVal userState As Object)
            If (Me.onBeginCollateParamUpdateInsertDelegate Is Nothing) Then
                Me.onBeginCollateParamUpdateInsertDelegate = AddressOf Me.OnBeginCollateParamUpdateInsert
            End If
            If (Me.onEndCollateParamUpdateInsertDelegate Is Nothing) Then
                Me.onEndCollateParamUpdateInsertDelegate = AddressOf Me.OnEndCollateParamUpdateInsert
            End If
            If (Me.onCollateParamUpdateInsertCompletedDelegate Is Nothing) Then
                Me.onCollateParamUpdateInsertCompletedDelegate = AddressOf Me.OnCollateParamUpdateInsertCompleted
            End If
            ' The fifteen values appear in the same order as this method's parameters, which is
            ' the index order OnBeginCollateParamUpdateInsert expects. No names travel with the
            ' values, so the two orders must be changed together.
            MyBase.InvokeAsync(Me.onBeginCollateParamUpdateInsertDelegate, New Object() {v_iTaskID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_sUserID, v_sReportID, v_sParameter, v_iSequence, v_sFunction, v_iDelete, v_sOriginalTaskName}, Me.onEndCollateParamUpdateInsertDelegate, Me.onCollateParamUpdateInsertCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
