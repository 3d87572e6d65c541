' Wraps a WCF channel for the radar report service and gives each operation four calling styles: a
' typed synchronous call, a Begin/End pair, and an event-based Async call. Each public call builds
' a request message from its loose arguments, casts Me to the service interface, and lets the
' explicit interface member forward to MyBase.Channel, so every style reaches the wire through the
' same point. The Async style packs its arguments into an Object array and hands three cached
' delegates to ClientBase.InvokeAsync. InvokeAsync then calls the OnBegin adapter to unpack and
' start the call and the OnEnd adapter to collect the result, and posts to the OnCompleted
' adapter, which raises the matching Completed event.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' InvokeAsync calls this with the Object array built in GetCollateParambyTaskIDAsync plus
        ''' its own callback, so slot 0 must hold the task ID. It starts the call through the public
        ''' Begin wrapper so that the request message is built the same way as for a direct Begin
        ''' caller.
        ''' </summary>
        Private Function OnBeginGetCollateParambyTaskID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict On, this is an explicit unbox. A slot holding anything other than
            ' a boxed Integer throws InvalidCastException here, before any request is sent.
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Return Me.BeginGetCollateParambyTaskID(v_iTaskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call for InvokeAsync and returns a one-element array. InvokeAsync keeps
        ''' that array as the Results of the completion args, so
        ''' GetCollateParambyTaskIDCompletedEventArgs reads the table from index 0.
        ''' </summary>
        Private Function OnEndGetCollateParambyTaskID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral._CollateParamDataTable = Me.EndGetCollateParambyTaskID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync posts completion, through the synchronization context captured
        ''' when the Async call started. The state is the InvokeAsyncCompletedEventArgs that
        ''' InvokeAsync built from the OnEnd result or from the exception that End threw.
        ''' </summary>
        Private Sub OnGetCollateParambyTaskIDCompleted(ByVal state As Object)
            ' GetCollateParambyTaskIDCompletedEvent is the hidden backing field VB creates for the
            ' event. When no handler is attached, nothing is raised and the completion args are
            ' dropped, including any Error.
            If (Not (Me.GetCollateParambyTaskIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set, Results is not usable and reading the result from the typed args throws.
                RaiseEvent GetCollateParambyTaskIDCompleted(Me, New GetCollateParambyTaskIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so handlers cannot tell
        ''' overlapping calls apart by UserState.
        ''' </summary>
        Public Overloads Sub GetCollateParambyTaskIDAsync(ByVal v_iTaskID As Integer)
            Me.GetCollateParambyTaskIDAsync(v_iTaskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Entry point of the event-based pattern: it returns at once, and the outcome arrives only
        ''' through the GetCollateParambyTaskIDCompleted event.
        ''' </summary>
        Public Overloads Sub GetCollateParambyTaskIDAsync(ByVal v_iTaskID As Integer, ByVal userState As Object)
            ' Each adapter delegate is created on first use and cached in a field. Later Async
            ' calls reuse the same instances instead of allocating new ones.
            If (Me.onBeginGetCollateParambyTaskIDDelegate Is Nothing) Then
                Me.onBeginGetCollateParambyTaskIDDelegate = AddressOf Me.OnBeginGetCollateParambyTaskID
            End If
            If (Me.onEndGetCollateParambyTaskIDDelegate Is Nothing) Then
                Me.onEndGetCollateParambyTaskIDDelegate = AddressOf Me.OnEndGetCollateParambyTaskID
            End If
            If (Me.onGetCollateParambyTaskIDCompletedDelegate Is Nothing) Then
                Me.onGetCollateParambyTaskIDCompletedDelegate = AddressOf Me.OnGetCollateParambyTaskIDCompleted
            End If
            ' The one-element array {v_iTaskID} is the contract with
            ' OnBeginGetCollateParambyTaskID, which reads index 0. If a parameter is added here,
            ' it must be unpacked there at the same index.
            MyBase.InvokeAsync(Me.onBeginGetCollateParambyTaskIDDelegate, New Object() {v_iTaskID}, Me.onEndGetCollateParambyTaskIDDelegate, Me.onGetCollateParambyTaskIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member that every GetCollateEmailByMailGroup path ends in. It is the
        ''' only place that touches MyBase.Channel for this operation, and it is hidden from
        ''' IntelliSense by EditorBrowsable Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateEmailByMailGroup(ByVal request As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest) As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetCollateEmailByMailGroup
            Return MyBase.Channel.GetCollateEmailByMailGroup(request)
        End Function
        
        ''' <summary>
        ''' Synchronous typed call that wraps the single string in a
        ''' GetCollateEmailByMailGroupRequest message. It blocks until the service replies, and a
        ''' channel fault surfaces here as an exception.
        ''' </summary>
        Public Function GetCollateEmailByMailGroup(ByVal v_iMailGroup As String) As dsCALSAVOGeneral._RptMailListDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest = New PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest()
            inValue.v_iMailGroup = v_iMailGroup
            ' The cast to IRadarReportService is needed to reach the explicit implementation
            ' above. The public name with the same meaning here has a different signature and
            ' would not forward to the channel.
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetCollateEmailByMailGroup(inValue)
            ' Unwraps the response message so callers get the data table directly. A null result
            ' field comes back as Nothing, with no check.
            Return retVal.GetCollateEmailByMailGroupResult
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel without blocking. The returned IAsyncResult must later be
        ''' passed to the matching EndGetCollateEmailByMailGroup, never to another operation's End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetCollateEmailByMailGroup(ByVal request As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetCollateEmailByMailGroup
            Return MyBase.Channel.BeginGetCollateEmailByMailGroup(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin wrapper that takes the plain string, builds the request message, and starts the
        ''' call through the interface. OnBeginGetCollateEmailByMailGroup uses it too, so direct and
        ''' event-based callers send identical requests.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCollateEmailByMailGroup(ByVal v_iMailGroup As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest = New PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest()
            inValue.v_iMailGroup = v_iMailGroup
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetCollateEmailByMailGroup(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and returns the whole response message. An exception raised
        ''' by the service or the transport is rethrown here, not at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetCollateEmailByMailGroup(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetCollateEmailByMailGroup
            Return MyBase.Channel.EndGetCollateEmailByMailGroup(result)
        End Function
        
        ''' <summary>
        ''' Typed counterpart that strips the response wrapper. It must receive the IAsyncResult
        ''' that BeginGetCollateEmailByMailGroup returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCollateEmailByMailGroup(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral._RptMailListDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetCollateEmailByMailGroup(result)
            Return retVal.GetCollateEmailByMailGroupResult
        End Function
        
        ''' <summary>
        ''' Unpacks the mail group from slot 0 of the array built in
        ''' GetCollateEmailByMailGroupAsync. CType on a non-String object throws
        ''' InvalidCastException, while a Nothing slot passes through as Nothing.
        ''' </summary>
        Private Function OnBeginGetCollateEmailByMailGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_iMailGroup As String = CType(inValues(0),String)
            Return Me.BeginGetCollateEmailByMailGroup(v_iMailGroup, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the mail-list table as Results(0) for the completed event args. If End throws,
        ''' InvokeAsync catches the exception and reports it through Error instead of this return.
        ''' </summary>
        Private Function OnEndGetCollateEmailByMailGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral._RptMailListDataTable = Me.EndGetCollateEmailByMailGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same dispatch as the other Completed handlers. It converts the base completion args into
        ''' the typed GetCollateEmailByMailGroupCompletedEventArgs only when a subscriber exists.
        ''' </summary>
        Private Sub OnGetCollateEmailByMailGroupCompleted(ByVal state As Object)
            If (Not (Me.GetCollateEmailByMailGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCollateEmailByMailGroupCompleted(Me, New GetCollateEmailByMailGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts the call with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetCollateEmailByMailGroupAsync(ByVal v_iMailGroup As String)
            Me.GetCollateEmailByMailGroupAsync(v_iMailGroup, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapters on first call, then delegates scheduling, completion and error
        ''' capture to ClientBase.InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetCollateEmailByMailGroupAsync(ByVal v_iMailGroup As String, ByVal userState As Object)
            If (Me.onBeginGetCollateEmailByMailGroupDelegate Is Nothing) Then
                Me.onBeginGetCollateEmailByMailGroupDelegate = AddressOf Me.OnBeginGetCollateEmailByMailGroup
            End If
            If (Me.onEndGetCollateEmailByMailGroupDelegate Is Nothing) Then
                Me.onEndGetCollateEmailByMailGroupDelegate = AddressOf Me.OnEndGetCollateEmailByMailGroup
            End If
            If (Me.onGetCollateEmailByMailGroupCompletedDelegate Is Nothing) Then
                Me.onGetCollateEmailByMailGroupCompletedDelegate = AddressOf Me.OnGetCollateEmailByMailGroupCompleted
            End If
            ' The argument array {v_iMailGroup} must line up with the indexes that
            ' OnBeginGetCollateEmailByMailGroup reads.
            MyBase.InvokeAsync(Me.onBeginGetCollateEmailByMailGroupDelegate, New Object() {v_iMailGroup}, Me.onEndGetCollateEmailByMailGroupDelegate, Me.onGetCollateEmailByMailGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This interface member and the public Sub below share the name InsertCollateParamSetting.
        ''' VB tells them apart by parameter list: one request object here, eight strings below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest) As PelnoVik.RS_RadarReport.InsertCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.InsertCollateParamSetting
            Return MyBase.Channel.InsertCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Fire-and-wait insert: it sends all eight strings in one request message and discards the
        ''' empty response. Each argument is copied into the request unchanged, and Nothing strings
        ''' are sent as they are.
        ''' </summary>
        Public Sub InsertCollateParamSetting(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest = New PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            ' The call's return value is ignored because the operation has no result to hand back.
            ' Reaching the next line means the service replied without a fault.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).InsertCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel-level Begin for the insert. Pair it with
        ''' RS_RadarReport_IRadarReportService_EndInsertCollateParamSetting, or with the public
        ''' EndInsertCollateParamSetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginInsertCollateParamSetting
            Return MyBase.Channel.BeginInsertCollateParamSetting(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin wrapper that assigns the eight fields in the same order as the synchronous
        ''' wrapper. This keeps both request shapes identical, and OnBeginInsertCollateParamSetting
        ''' relies on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateParamSetting(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest = New PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginInsertCollateParamSetting(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response message. Only the public EndInsertCollateParamSetting Sub
        ''' discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndInsertCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateParamSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndInsertCollateParamSetting
            Return MyBase.Channel.EndInsertCollateParamSetting(result)
        End Function
        
        ''' <summary>
        ''' Completes the insert and rethrows any fault from the service. There is no value to
        ''' return, so it is a Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndInsertCollateParamSetting(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndInsertCollateParamSetting(result)
        End Sub
        
        ''' <summary>
        ''' Slots 0 through 7 must follow the order used in InsertCollateParamSettingAsync: user ID,
        ''' task name, standard parameter, type, sub search, default value, caption, mail group.
        ''' Swapping two entries in either place sends values in the wrong fields without any error,
        ''' because all eight are strings.
        ''' </summary>
        Private Function OnBeginInsertCollateParamSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sUserID As String = CType(inValues(0),String)
            Dim v_sTaskName As String = CType(inValues(1),String)
            Dim v_sStandardParameter As String = CType(inValues(2),String)
            Dim v_sType As String = CType(inValues(3),String)
            Dim v_sSubSearch As String = CType(inValues(4),String)
            Dim v_sDefValue As String = CType(inValues(5),String)
            Dim v_sCaption As String = CType(inValues(6),String)
            Dim v_sMailGroup As String = CType(inValues(7),String)
            Return Me.BeginInsertCollateParamSetting(v_sUserID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there is no result. InvokeAsync then completes with a Nothing
        ''' Results, which is why the completed handler builds plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Function OnEndInsertCollateParamSetting(ByVal result As System.IAsyncResult) As Object()
            Me.EndInsertCollateParamSetting(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises InsertCollateParamSettingCompleted only when a handler is attached, after
        ''' InvokeAsync has marshalled completion back.
        ''' </summary>
        Private Sub OnInsertCollateParamSettingCompleted(ByVal state As Object)
            If (Not (Me.InsertCollateParamSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs carries only Error, Cancelled and UserState.
                ' Handlers check Error to learn whether the insert succeeded.
                RaiseEvent InsertCollateParamSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the nine-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub InsertCollateParamSettingAsync(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            Me.InsertCollateParamSettingAsync(v_sUserID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based insert. It returns immediately, and success or failure is reported only
        ''' through InsertCollateParamSettingCompleted.
        ''' </summary>
        Public Overloads Sub InsertCollateParamSettingAsync(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal userState As Object)
            If (Me.onBeginInsertCollateParamSettingDelegate Is Nothing) Then
                Me.onBeginInsertCollateParamSettingDelegate = AddressOf Me.OnBeginInsertCollateParamSetting
            End If
            If (Me.onEndInsertCollateParamSettingDelegate Is Nothing) Then
                Me.onEndInsertCollateParamSettingDelegate = AddressOf Me.OnEndInsertCollateParamSetting
            End If
            If (Me.onInsertCollateParamSettingCompletedDelegate Is Nothing) Then
                Me.onInsertCollateParamSettingCompletedDelegate = AddressOf Me.OnInsertCollateParamSettingCompleted
            End If
            ' The eight-element array is the only link between this call and
            ' OnBeginInsertCollateParamSetting, so its order is part of the contract between them.
            MyBase.InvokeAsync(Me.onBeginInsertCollateParamSettingDelegate, New Object() {v_sUserID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup}, Me.onEndInsertCollateParamSettingDelegate, Me.onInsertCollateParamSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit channel forwarder for InsertCollateParam. Every sync and Begin overload of this
        ''' operation goes through it or through its Begin/End siblings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParam(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamRequest) As PelnoVik.RS_RadarReport.InsertCollateParamResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.InsertCollateParam
            Return MyBase.Channel.InsertCollateParam(request)
        End Function
        
        ''' <summary>
        ''' Synchronous insert of one collate parameter row. The four arguments are copied into the
        ''' request as they are, and the response is discarded.
        ''' </summary>
        Public Sub InsertCollateParam(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateParamRequest = New PelnoVik.RS_RadarReport.InsertCollateParamRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            ' The cast selects the interface overload, which takes the request object, rather than
            ' this four-argument Sub.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).InsertCollateParam(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts InsertCollateParam on the channel. The callback and asyncState go to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateParam(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginInsertCollateParam
            Return MyBase.Channel.BeginInsertCollateParam(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous wrapper, then begins the call.
        ''' OnBeginInsertCollateParam calls this after unpacking its array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateParam(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateParamRequest = New PelnoVik.RS_RadarReport.InsertCollateParamRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginInsertCollateParam(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the response message and rethrows any fault raised during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndInsertCollateParam(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateParamResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndInsertCollateParam
            Return MyBase.Channel.EndInsertCollateParam(result)
        End Function
        
        ''' <summary>
        ''' Ends the call started by BeginInsertCollateParam. Only the fault behaviour matters,
        ''' because the response is thrown away.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndInsertCollateParam(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndInsertCollateParam(result)
        End Sub
        
        ''' <summary>
        ''' Example: InsertCollateParamAsync(5, "R1", "P", 2) packs {5, "R1", "P", 2}. Here slot 0
        ''' unboxes to 5, slot 1 gives "R1", slot 2 gives "P", and slot 3 unboxes to 2. A String in
        ''' an Integer slot would throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginInsertCollateParam(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Dim v_sReportID As String = CType(inValues(1),String)
            Dim v_sParameter As String = CType(inValues(2),String)
            Dim v_iSequence As Integer = CType(inValues(3),Integer)
            Return Me.BeginInsertCollateParam(v_iTaskID, v_sReportID, v_sParameter, v_iSequence, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call and returns Nothing, so the completion carries no Results.
        ''' </summary>
        Private Function OnEndInsertCollateParam(ByVal result As System.IAsyncResult) As Object()
            Me.EndInsertCollateParam(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises InsertCollateParamCompleted from the posted completion state. With no handler
        ''' attached, the outcome is not reported anywhere.
        ''' </summary>
        Private Sub OnInsertCollateParamCompleted(ByVal state As Object)
            If (Not (Me.InsertCollateParamCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Wraps only the Error, Cancelled and UserState of the base args, because there is
                ' no result to expose.
                RaiseEvent InsertCollateParamCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the insert with a Nothing user state.
        ''' </summary>
        Public Overloads Sub InsertCollateParamAsync(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            Me.InsertCollateParamAsync(v_iTaskID, v_sReportID, v_sParameter, v_iSequence, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed adapters on first use, then queues the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub InsertCollateParamAsync(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal userState As Object)
            If (Me.onBeginInsertCollateParamDelegate Is Nothing) Then
                Me.onBeginInsertCollateParamDelegate = AddressOf Me.OnBeginInsertCollateParam
            End If
            If (Me.onEndInsertCollateParamDelegate Is Nothing) Then
                Me.onEndInsertCollateParamDelegate = AddressOf Me.OnEndInsertCollateParam
            End If
            If (Me.onInsertCollateParamCompletedDelegate Is Nothing) Then
                Me.onInsertCollateParamCompletedDelegate = AddressOf Me.OnInsertCollateParamCompleted
            End If
            ' The four values are boxed in the order OnBeginInsertCollateParam reads them: task
            ' ID, report ID, parameter, sequence.
            MyBase.InvokeAsync(Me.onBeginInsertCollateParamDelegate, New Object() {v_iTaskID, v_sReportID, v_sParameter, v_iSequence}, Me.onEndInsertCollateParamDelegate, Me.onInsertCollateParamCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface forwarder for InsertCollateEmail, and the single path to
        ''' MyBase.Channel for this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateEmail(ByVal request As PelnoVik.RS_RadarReport.InsertCollateEmailRequest) As PelnoVik.RS_RadarReport.InsertCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.InsertCollateEmail
            Return MyBase.Channel.InsertCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Synchronous insert of one mail-list entry from mail group, description, email and type.
        ''' Any fault is raised to the caller.
        ''' </summary>
        Public Sub InsertCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateEmailRequest = New PelnoVik.RS_RadarReport.InsertCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sType = v_sType
            ' The interface cast is needed to choose the request-object overload over this
            ' four-string Sub.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).InsertCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel-level start of InsertCollateEmail. Its IAsyncResult belongs with
        ''' EndInsertCollateEmail only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateEmail(ByVal request As PelnoVik.RS_RadarReport.InsertCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginInsertCollateEmail
            Return MyBase.Channel.BeginInsertCollateEmail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the four fields in the same order as the synchronous wrapper, then begins the call
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InsertCollateEmailRequest = New PelnoVik.RS_RadarReport.InsertCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sType = v_sType
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginInsertCollateEmail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the channel call and returns the response message, which the public End
        ''' ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndInsertCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndInsertCollateEmail
            Return MyBase.Channel.EndInsertCollateEmail(result)
        End Function
        
        ''' <summary>
        ''' Completes InsertCollateEmail. An exception here means the service call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndInsertCollateEmail(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndInsertCollateEmail(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks mail group, description, email and type from slots 0 to 3. All four are strings,
        ''' so a reordering in InsertCollateEmailAsync would not be caught by a cast error.
        ''' </summary>
        Private Function OnBeginInsertCollateEmail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sMailGroup As String = CType(inValues(0),String)
            Dim v_sDesc As String = CType(inValues(1),String)
            Dim v_sEmail As String = CType(inValues(2),String)
            Dim v_sType As String = CType(inValues(3),String)
            Return Me.BeginInsertCollateEmail(v_sMailGroup, v_sDesc, v_sEmail, v_sType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing after End, because there are no results to pass on.
        ''' </summary>
        Private Function OnEndInsertCollateEmail(ByVal result As System.IAsyncResult) As Object()
            Me.EndInsertCollateEmail(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises InsertCollateEmailCompleted only when a subscriber exists. Any Error is delivered
        ''' through the args.
        ''' </summary>
        Private Sub OnInsertCollateEmailCompleted(ByVal state As Object)
            If (Not (Me.InsertCollateEmailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent InsertCollateEmailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand overload that sends a Nothing user state.
        ''' </summary>
        Public Overloads Sub InsertCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            Me.InsertCollateEmailAsync(v_sMailGroup, v_sDesc, v_sEmail, v_sType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the adapter delegates, then hands the packed arguments to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub InsertCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String, ByVal userState As Object)
            If (Me.onBeginInsertCollateEmailDelegate Is Nothing) Then
                Me.onBeginInsertCollateEmailDelegate = AddressOf Me.OnBeginInsertCollateEmail
            End If
            If (Me.onEndInsertCollateEmailDelegate Is Nothing) Then
                Me.onEndInsertCollateEmailDelegate = AddressOf Me.OnEndInsertCollateEmail
            End If
            If (Me.onInsertCollateEmailCompletedDelegate Is Nothing) Then
                Me.onInsertCollateEmailCompletedDelegate = AddressOf Me.OnInsertCollateEmailCompleted
            End If
            ' The order {mail group, desc, email, type} must match the indexes read in
            ' OnBeginInsertCollateEmail.
            MyBase.InvokeAsync(Me.onBeginInsertCollateEmailDelegate, New Object() {v_sMailGroup, v_sDesc, v_sEmail, v_sType}, Me.onEndInsertCollateEmailDelegate, Me.onInsertCollateEmailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit forwarder for UpdateCollateEmail to the underlying channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateEmail(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest) As PelnoVik.RS_RadarReport.UpdateCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.UpdateCollateEmail
            Return MyBase.Channel.UpdateCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Sends both v_sMailGroup and v_sOriginalMailGroup in one request, so the service receives
        ''' the new value and the previous one together. The response is discarded.
        ''' </summary>
        Public Sub UpdateCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest = New PelnoVik.RS_RadarReport.UpdateCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sOriginalMailGroup = v_sOriginalMailGroup
            inValue.v_sType = v_sType
            ' Calls the request-object interface overload. Reaching the next line means the
            ' service replied without a fault.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).UpdateCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts UpdateCollateEmail on the channel. Finish it with the matching End using the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCollateEmail(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginUpdateCollateEmail
            Return MyBase.Channel.BeginUpdateCollateEmail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same five-field request as the synchronous wrapper, with the original mail
        ''' group in fourth position, then begins the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest = New PelnoVik.RS_RadarReport.UpdateCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sOriginalMailGroup = v_sOriginalMailGroup
            inValue.v_sType = v_sType
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginUpdateCollateEmail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and returns the response message, and rethrows any service or
        ''' transport fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndUpdateCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateCollateEmailResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndUpdateCollateEmail
            Return MyBase.Channel.EndUpdateCollateEmail(result)
        End Function
        
        ''' <summary>
        ''' Ends the update and ignores the response. Only an exception signals failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateCollateEmail(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndUpdateCollateEmail(result)
        End Sub
        
        ''' <summary>
        ''' Slot 3 holds the original mail group and slot 4 the type. Because all five are strings,
        ''' any mismatch with the order used when the array was packed goes unnoticed by the casts.
        ''' </summary>
        Private Function OnBeginUpdateCollateEmail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sMailGroup As String = CType(inValues(0),String)
            Dim v_sDesc As String = CType(inValues(1),String)
            Dim v_sEmail As String = CType(inValues(2),String)
            Dim v_sOriginalMailGroup As String = CType(inValues(3),String)
            Dim v_sType As String = CType(inValues(4),String)
            Return Me.BeginUpdateCollateEmail(v_sMailGroup, v_sDesc, v_sEmail, v_sOriginalMailGroup, v_sType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the update for InvokeAsync and returns Nothing, since the operation has no
        ''' results.
        ''' </summary>
        Private Function OnEndUpdateCollateEmail(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateCollateEmail(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises UpdateCollateEmailCompleted from the posted state when a handler is attached. The
        ''' args carry only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnUpdateCollateEmailCompleted(ByVal state As Object)
            If (Not (Me.UpdateCollateEmailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of  _
                        PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateCollateEmailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based update with a Nothing user state by forwarding to the
        ''' six-argument overload.
        ''' </summary>
        Public Overloads Sub UpdateCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            Me.UpdateCollateEmailAsync(v_sMailGroup, v_sDesc, v_sEmail, v_sOriginalMailGroup, v_sType, Nothing)
        End Sub
        
    End Class
    
End Namespace
