' Client-side proxy methods for a remote report service, built on the WCF ClientBase class. Each
' operation comes in three forms. A blocking call wraps plain arguments into a request object and
' sends it through the channel. A Begin/End pair follows the IAsyncResult pattern. An event-based
' Async method hands cached OnBegin, OnEnd and OnCompleted delegates to ClientBase.InvokeAsync.
' The Async path packs arguments into an Object array that OnBegin unpacks by position, and OnEnd
' packs results into an array that the Completed handler passes on as e.Results. Wrappers always
' reach the wire by casting Me to IRadarReportService, so every call runs through the
' interface-implementing member and MyBase.Channel.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Runs as InvokeAsync's completion callback for the GetReportQueryData operation, once
        ''' OnEndGetReportQueryData has produced its results array or an error has been captured. It
        ''' turns the generic completion arguments into the operation-specific event arguments.
        ''' </summary>
        Private Sub OnGetReportQueryDataCompleted(ByVal state As Object)
            ' GetReportQueryDataCompletedEvent is the hidden field Visual Basic creates for the
            ' GetReportQueryDataCompleted event. When no handler is attached it is Nothing, and
            ' the cast and the allocation of event arguments are skipped.
            If (Not (Me.GetReportQueryDataCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeAsyncCompletedEventArgs as the state object,
                ' so this cast holds only because the method is invoked through that path and not
                ' called directly.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. If the call
                ' failed, Error carries the exception instead of it being thrown to the caller.
                RaiseEvent GetReportQueryDataCompleted(Me, New PelnoVik.RS_RadarReport.GetReportQueryDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReportQueryDataAsync(ByVal v_sQuery As String)
            ' Convenience overload with no correlation token. Handlers will see Nothing in
            ' UserState, so overlapping calls made this way cannot be told apart by that value.
            Me.GetReportQueryDataAsync(v_sQuery, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReportQueryDataAsync(ByVal v_sQuery As String, ByVal userState As Object)
            ' The three delegate fields are created lazily on first use and then reused by later
            ' calls, so repeated Async calls do not allocate new delegates. Each field is only
            ' ever assigned the matching private method.
            If (Me.onBeginGetReportQueryDataDelegate Is Nothing) Then
                Me.onBeginGetReportQueryDataDelegate = AddressOf Me.OnBeginGetReportQueryData
            End If
            If (Me.onEndGetReportQueryDataDelegate Is Nothing) Then
                Me.onEndGetReportQueryDataDelegate = AddressOf Me.OnEndGetReportQueryData
            End If
            If (Me.onGetReportQueryDataCompletedDelegate Is Nothing) Then
                Me.onGetReportQueryDataCompletedDelegate = AddressOf Me.OnGetReportQueryDataCompleted
            End If
            ' The single-element array must match what OnBeginGetReportQueryData reads by index.
            ' userState flows through untouched to the Completed event.
            Me.InvokeAsync(Me.onBeginGetReportQueryDataDelegate, New Object() {v_sQuery}, Me.onEndGetReportQueryDataDelegate, Me.onGetReportQueryDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the blocking call. It sends the request object as-is
        ''' through MyBase.Channel, so any fault or communication exception propagates straight to
        ''' the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportPathByRepID(ByVal request As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest) As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportPathByRepID
            Return MyBase.Channel.GetReportPathByRepID(request)
        End Function
        
        '''<remarks/>
        Public Function GetReportPathByRepID(ByVal v_sRepID As String) As String
            ' Builds the request message from the plain string. A Nothing ID is placed in the
            ' request unchanged, and the code performs no check on it.
            Dim inValue As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest = New PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            ' Casting Me to the interface routes the call through the Implements member above
            ' rather than calling the channel directly here, so both entry points share one path
            ' to the wire.
            Dim retVal As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetReportPathByRepID(inValue)
            ' Only the result field of the response is returned. The caller never sees the
            ' response wrapper.
            Return retVal.GetReportPathByRepIDResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member. It forwards callback and asyncState unchanged, so the caller's
        ''' callback fires when the channel operation completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetReportPathByRepID(ByVal request As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportPathByRepID
            Return MyBase.Channel.BeginGetReportPathByRepID(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportPathByRepID(ByVal v_sRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same wrapping as the blocking form. The IAsyncResult returned here must later be
            ' passed to EndGetReportPathByRepID on this same client.
            Dim inValue As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest = New PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportPathByRepID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The name carries a prefix because the public String-returning EndGetReportPathByRepID
        ''' takes the same single IAsyncResult parameter. Visual Basic overloads cannot differ by
        ''' return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetReportPathByRepID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportPathByRepID
            Return MyBase.Channel.EndGetReportPathByRepID(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReportPathByRepID(ByVal result As System.IAsyncResult) As String
            ' Calling End blocks until the operation finishes and rethrows any failure that
            ' occurred during the call.
            Dim retVal As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportPathByRepID(result)
            Return retVal.GetReportPathByRepIDResult
        End Function
        
        ''' <summary>
        ''' InvokeAsync supplies the array built in GetReportPathByRepIDAsync, so index 0 is the
        ''' report ID. Under Option Strict the CType is a runtime cast from Object.
        ''' </summary>
        Private Function OnBeginGetReportPathByRepID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRepID As String = CType(inValues(0),String)
            Return Me.BeginGetReportPathByRepID(v_sRepID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The string result is boxed as element 0. The Completed handler exposes this array as
        ''' e.Results, so a handler reads the path from Results(0).
        ''' </summary>
        Private Function OnEndGetReportPathByRepID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGetReportPathByRepID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as OnGetReportQueryDataCompleted: it runs only through InvokeAsync and
        ''' raises GetReportPathByRepIDCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetReportPathByRepIDCompleted(ByVal state As Object)
            If (Not (Me.GetReportPathByRepIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReportPathByRepIDCompleted(Me, New PelnoVik.RS_RadarReport.GetReportPathByRepIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReportPathByRepIDAsync(ByVal v_sRepID As String)
            ' Delegates to the full overload with a Nothing user state.
            Me.GetReportPathByRepIDAsync(v_sRepID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReportPathByRepIDAsync(ByVal v_sRepID As String, ByVal userState As Object)
            ' The lazily cached delegates are shared by every GetReportPathByRepIDAsync call on
            ' this client instance.
            If (Me.onBeginGetReportPathByRepIDDelegate Is Nothing) Then
                Me.onBeginGetReportPathByRepIDDelegate = AddressOf Me.OnBeginGetReportPathByRepID
            End If
            If (Me.onEndGetReportPathByRepIDDelegate Is Nothing) Then
                Me.onEndGetReportPathByRepIDDelegate = AddressOf Me.OnEndGetReportPathByRepID
            End If
            If (Me.onGetReportPathByRepIDCompletedDelegate Is Nothing) Then
                Me.onGetReportPathByRepIDCompletedDelegate = AddressOf Me.OnGetReportPathByRepIDCompleted
            End If
            ' Element order in this array is the contract with OnBeginGetReportPathByRepID, which
            ' reads the ID from position 0.
            Me.InvokeAsync(Me.onBeginGetReportPathByRepIDDelegate, New Object() {v_sRepID}, Me.onEndGetReportPathByRepIDDelegate, Me.onGetReportPathByRepIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This interface member can share the public name GetDxReportTreeList because the wrapper
        ''' below takes no parameters, so the two differ by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDxReportTreeList(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest) As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetDxReportTreeList
            Return MyBase.Channel.GetDxReportTreeList(request)
        End Function
        
        '''<remarks/>
        Public Function GetDxReportTreeList() As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable
            ' The request carries no fields. The wrapper exists only so callers get the data table
            ' instead of the response envelope.
            Dim inValue As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest = New PelnoVik.RS_RadarReport.GetDxReportTreeListRequest()
            Dim retVal As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetDxReportTreeList(inValue)
            ' Returns the typed tree table from the response. The code applies no filtering on the
            ' client side.
            Return retVal.GetDxReportTreeListResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member, overloaded by name with the wrapper below because that wrapper
        ''' takes only callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDxReportTreeList(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetDxReportTreeList
            Return MyBase.Channel.BeginGetDxReportTreeList(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDxReportTreeList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' An empty request is created for each call, so no request state is reused between
            ' calls.
            Dim inValue As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest = New PelnoVik.RS_RadarReport.GetDxReportTreeListRequest()
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetDxReportTreeList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The prefix avoids a clash with the public End method, which has the identical single
        ''' IAsyncResult parameter but a different return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetDxReportTreeList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetDxReportTreeList
            Return MyBase.Channel.EndGetDxReportTreeList(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetDxReportTreeList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable
            ' Unwraps the table from the response after the channel's End completes. Exceptions
            ' raised by the operation surface here.
            Dim retVal As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetDxReportTreeList(result)
            Return retVal.GetDxReportTreeListResult
        End Function
        
        ''' <summary>
        ''' inValues is ignored because GetDxReportTreeListAsync passes Nothing for the argument
        ''' array. Indexing it here would fail with a NullReferenceException.
        ''' </summary>
        Private Function OnBeginGetDxReportTreeList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetDxReportTreeList(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table becomes Results(0) for the GetDxReportTreeListCompleted event.
        ''' </summary>
        Private Function OnEndGetDxReportTreeList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable = Me.EndGetDxReportTreeList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetDxReportTreeListCompleted only when a handler is attached, passing the
        ''' InvokeAsync results and any error through.
        ''' </summary>
        Private Sub OnGetDxReportTreeListCompleted(ByVal state As Object)
            If (Not (Me.GetDxReportTreeListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetDxReportTreeListCompleted(Me, New PelnoVik.RS_RadarReport.GetDxReportTreeListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDxReportTreeListAsync()
            ' Starts the asynchronous call with a Nothing user state.
            Me.GetDxReportTreeListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDxReportTreeListAsync(ByVal userState As Object)
            ' The delegates are created once and then reused for all later
            ' GetDxReportTreeListAsync calls.
            If (Me.onBeginGetDxReportTreeListDelegate Is Nothing) Then
                Me.onBeginGetDxReportTreeListDelegate = AddressOf Me.OnBeginGetDxReportTreeList
            End If
            If (Me.onEndGetDxReportTreeListDelegate Is Nothing) Then
                Me.onEndGetDxReportTreeListDelegate = AddressOf Me.OnEndGetDxReportTreeList
            End If
            If (Me.onGetDxReportTreeListCompletedDelegate Is Nothing) Then
                Me.onGetDxReportTreeListCompletedDelegate = AddressOf Me.OnGetDxReportTreeListCompleted
            End If
            ' The Nothing argument array is safe only because OnBeginGetDxReportTreeList never
            ' reads inValues. If a parameter is ever added, both this call and OnBegin must change
            ' together.
            Me.InvokeAsync(Me.onBeginGetDxReportTreeListDelegate, Nothing, Me.onEndGetDxReportTreeListDelegate, Me.onGetDxReportTreeListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that hands the request, including its UserId, unchanged to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetDxReportTreeListWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest) As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetDxReportTreeListWithPermission
            Return MyBase.Channel.GetDxReportTreeListWithPermission(request)
        End Function
        
        '''<remarks/>
        Public Function GetDxReportTreeListWithPermission(ByVal UserId As String) As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable
            ' The request carries only UserId. Any filtering of the tree by that user happens in
            ' the service, not here.
            Dim inValue As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest = New PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest()
            inValue.UserId = UserId
            Dim retVal As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetDxReportTreeListWithPermission(inValue)
            ' Returns the same table type as GetDxReportTreeList, so callers can handle both
            ' results the same way.
            Return retVal.GetDxReportTreeListWithPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetDxReportTreeListWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetDxReportTreeListWithPermission
            Return MyBase.Channel.BeginGetDxReportTreeListWithPermission(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDxReportTreeListWithPermission(ByVal UserId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is wrapped the same way as in the blocking form. The returned
            ' IAsyncResult must go to EndGetDxReportTreeListWithPermission.
            Dim inValue As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest = New PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest()
            inValue.UserId = UserId
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetDxReportTreeListWithPermission(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public End wrapper has the same IAsyncResult-only signature and
        ''' differs only in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetDxReportTreeListWithPermission(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetDxReportTreeListWithPermission
            Return MyBase.Channel.EndGetDxReportTreeListWithPermission(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetDxReportTreeListWithPermission(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable
            ' Blocks until the call completes, then extracts the table from the response envelope.
            Dim retVal As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetDxReportTreeListWithPermission(result)
            Return retVal.GetDxReportTreeListWithPermissionResult
        End Function
        
        ''' <summary>
        ''' Position 0 holds UserId, as packed by GetDxReportTreeListWithPermissionAsync.
        ''' </summary>
        Private Function OnBeginGetDxReportTreeListWithPermission(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim UserId As String = CType(inValues(0),String)
            Return Me.BeginGetDxReportTreeListWithPermission(UserId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as Results(0) for the completion event.
        ''' </summary>
        Private Function OnEndGetDxReportTreeListWithPermission(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsClReportWizard._ReportWizardTreeDataTable = Me.EndGetDxReportTreeListWithPermission(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetDxReportTreeListWithPermissionCompleted only if a handler is attached, and
        ''' forwards the error and user state unchanged.
        ''' </summary>
        Private Sub OnGetDxReportTreeListWithPermissionCompleted(ByVal state As Object)
            If (Not (Me.GetDxReportTreeListWithPermissionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetDxReportTreeListWithPermissionCompleted(Me, New PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDxReportTreeListWithPermissionAsync(ByVal UserId As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.GetDxReportTreeListWithPermissionAsync(UserId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDxReportTreeListWithPermissionAsync(ByVal UserId As String, ByVal userState As Object)
            ' Each delegate field is filled once per client instance and then reused.
            If (Me.onBeginGetDxReportTreeListWithPermissionDelegate Is Nothing) Then
                Me.onBeginGetDxReportTreeListWithPermissionDelegate = AddressOf Me.OnBeginGetDxReportTreeListWithPermission
            End If
            If (Me.onEndGetDxReportTreeListWithPermissionDelegate Is Nothing) Then
                Me.onEndGetDxReportTreeListWithPermissionDelegate = AddressOf Me.OnEndGetDxReportTreeListWithPermission
            End If
            If (Me.onGetDxReportTreeListWithPermissionCompletedDelegate Is Nothing) Then
                Me.onGetDxReportTreeListWithPermissionCompletedDelegate = AddressOf Me.OnGetDxReportTreeListWithPermissionCompleted
            End If
            ' The one-element array must stay aligned with
            ' OnBeginGetDxReportTreeListWithPermission, which reads UserId from index 0.
            Me.InvokeAsync(Me.onBeginGetDxReportTreeListWithPermissionDelegate, New Object() {UserId}, Me.onEndGetDxReportTreeListWithPermissionDelegate, Me.onGetDxReportTreeListWithPermissionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation, overloaded by name with the five-string wrapper below because
        ''' the two parameter lists differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SplitReportPreviewByKeyAndExport(ByVal request As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest) As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.SplitReportPreviewByKeyAndExport
            Return MyBase.Channel.SplitReportPreviewByKeyAndExport(request)
        End Function
        
        '''<remarks/>
        Public Function SplitReportPreviewByKeyAndExport(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal v_sPath As String, ByVal v_sExportFormat As String) As Integer
            ' All five arguments are copied into the request unchanged. v_arrParamValue is
            ' declared as a single String, not an array, so any list of values must already be
            ' encoded in that one string by the caller.
            Dim inValue As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest = New PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest()
            inValue.v_sRptID = v_sRptID
            inValue.v_sParamName = v_sParamName
            inValue.v_arrParamValue = v_arrParamValue
            inValue.v_sPath = v_sPath
            inValue.v_sExportFormat = v_sExportFormat
            ' Routed through the interface member, so this blocking wrapper and direct interface
            ' callers both reach MyBase.Channel the same way.
            Dim retVal As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).SplitReportPreviewByKeyAndExport(inValue)
            ' The Integer result is passed through as returned by the service. The code assigns no
            ' meaning to any particular value.
            Return retVal.SplitReportPreviewByKeyAndExportResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member. The callback and asyncState are passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSplitReportPreviewByKeyAndExport(ByVal request As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginSplitReportPreviewByKeyAndExport
            Return MyBase.Channel.BeginSplitReportPreviewByKeyAndExport(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSplitReportPreviewByKeyAndExport(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal v_sPath As String, ByVal v_sExportFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same request as the blocking overload. Both overloads fill the same five
            ' fields and must be changed together if the request gains a field.
            Dim inValue As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest = New PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest()
            inValue.v_sRptID = v_sRptID
            inValue.v_sParamName = v_sParamName
            inValue.v_arrParamValue = v_arrParamValue
            inValue.v_sPath = v_sPath
            inValue.v_sExportFormat = v_sExportFormat
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginSplitReportPreviewByKeyAndExport(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public Integer-returning End overload has the same single
        ''' IAsyncResult parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndSplitReportPreviewByKeyAndExport(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndSplitReportPreviewByKeyAndExport
            Return MyBase.Channel.EndSplitReportPreviewByKeyAndExport(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSplitReportPreviewByKeyAndExport(ByVal result As System.IAsyncResult) As Integer
            ' Blocks until completion and rethrows any failure from the call.
            Dim retVal As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndSplitReportPreviewByKeyAndExport(result)
            Return retVal.SplitReportPreviewByKeyAndExportResult
        End Function
        
        ''' <summary>
        ''' The five values are read back by position, in the order
        ''' SplitReportPreviewByKeyAndExportAsync packed them: 0 report ID, 1 parameter name, 2
        ''' parameter value, 3 path, 4 export format. Because all five are strings, reordering one
        ''' side without the other would not fail any cast. For example, path and format would
        ''' silently swap.
        ''' </summary>
        Private Function OnBeginSplitReportPreviewByKeyAndExport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptID As String = CType(inValues(0),String)
            Dim v_sParamName As String = CType(inValues(1),String)
            Dim v_arrParamValue As String = CType(inValues(2),String)
            Dim v_sPath As String = CType(inValues(3),String)
            Dim v_sExportFormat As String = CType(inValues(4),String)
            Return Me.BeginSplitReportPreviewByKeyAndExport(v_sRptID, v_sParamName, v_arrParamValue, v_sPath, v_sExportFormat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Integer is boxed into Results(0), so completion handlers must unbox it from Object.
        ''' </summary>
        Private Function OnEndSplitReportPreviewByKeyAndExport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndSplitReportPreviewByKeyAndExport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SplitReportPreviewByKeyAndExportCompleted only when a handler is attached,
        ''' forwarding results, error, cancellation flag and user state unchanged.
        ''' </summary>
        Private Sub OnSplitReportPreviewByKeyAndExportCompleted(ByVal state As Object)
            If (Not (Me.SplitReportPreviewByKeyAndExportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SplitReportPreviewByKeyAndExportCompleted(Me, New PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SplitReportPreviewByKeyAndExportAsync(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal v_sPath As String, ByVal v_sExportFormat As String)
            ' Passes Nothing as user state to the full overload.
            Me.SplitReportPreviewByKeyAndExportAsync(v_sRptID, v_sParamName, v_arrParamValue, v_sPath, v_sExportFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SplitReportPreviewByKeyAndExportAsync(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal v_sPath As String, ByVal v_sExportFormat As String, ByVal userState As Object)
            ' The three delegate fields are created on first use and shared by later calls on this
            ' instance.
            If (Me.onBeginSplitReportPreviewByKeyAndExportDelegate Is Nothing) Then
                Me.onBeginSplitReportPreviewByKeyAndExportDelegate = AddressOf Me.OnBeginSplitReportPreviewByKeyAndExport
            End If
            If (Me.onEndSplitReportPreviewByKeyAndExportDelegate Is Nothing) Then
                Me.onEndSplitReportPreviewByKeyAndExportDelegate = AddressOf Me.OnEndSplitReportPreviewByKeyAndExport
            End If
            If (Me.onSplitReportPreviewByKeyAndExportCompletedDelegate Is Nothing) Then
                Me.onSplitReportPreviewByKeyAndExportCompletedDelegate = AddressOf Me.OnSplitReportPreviewByKeyAndExportCompleted
            End If
            ' This array order is the one OnBeginSplitReportPreviewByKeyAndExport depends on.
            ' Change both together.
            Me.InvokeAsync(Me.onBeginSplitReportPreviewByKeyAndExportDelegate, New Object() {v_sRptID, v_sParamName, v_arrParamValue, v_sPath, v_sExportFormat}, Me.onEndSplitReportPreviewByKeyAndExportDelegate, Me.onSplitReportPreviewByKeyAndExportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation. The response it returns carries both the Boolean result and
        ''' the returned sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateDailySchedulerReport(ByVal request As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest) As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GenerateDailySchedulerReport
            Return MyBase.Channel.GenerateDailySchedulerReport(request)
        End Function
        
        '''<remarks/>
        Public Function GenerateDailySchedulerReport(ByVal v_sArgument As String, ByVal CurrentBizDt As Date, ByRef sErrMsg As String) As Boolean
            ' sErrMsg is both sent and received. Whatever the caller's variable holds before the
            ' call travels to the service inside the request.
            Dim inValue As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest = New PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest()
            inValue.v_sArgument = v_sArgument
            ' CurrentBizDt is copied as a Date value, so the caller's variable cannot be changed
            ' by the call.
            inValue.CurrentBizDt = CurrentBizDt
            inValue.sErrMsg = sErrMsg
            Dim retVal As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GenerateDailySchedulerReport(inValue)
            ' The caller's ByRef variable is replaced by the response's sErrMsg even when the
            ' result is True. Any input value is overwritten, possibly with Nothing.
            sErrMsg = retVal.sErrMsg
            Return retVal.GenerateDailySchedulerReportResult
        End Function
        
        ''' <summary>
        ''' Interface Begin member that sends the request, including its sErrMsg field, unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGenerateDailySchedulerReport(ByVal request As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGenerateDailySchedulerReport
            Return MyBase.Channel.BeginGenerateDailySchedulerReport(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGenerateDailySchedulerReport(ByVal v_sArgument As String, ByVal CurrentBizDt As Date, ByVal sErrMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous form takes sErrMsg ByVal because the returned message can only come
            ' back later, through EndGenerateDailySchedulerReport or the Completed event.
            Dim inValue As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest = New PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest()
            inValue.v_sArgument = v_sArgument
            inValue.CurrentBizDt = CurrentBizDt
            inValue.sErrMsg = sErrMsg
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGenerateDailySchedulerReport(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This member can keep the plain name because the wrapper End overload adds a ByRef
        ''' sErrMsg parameter, so the two signatures differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGenerateDailySchedulerReport(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGenerateDailySchedulerReport
            Return MyBase.Channel.EndGenerateDailySchedulerReport(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGenerateDailySchedulerReport(ByVal result As System.IAsyncResult, ByRef sErrMsg As String) As Boolean
            ' Blocks until completion. The returned message reaches the caller through the ByRef
            ' parameter and the Boolean through the return value.
            Dim retVal As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGenerateDailySchedulerReport(result)
            sErrMsg = retVal.sErrMsg
            Return retVal.GenerateDailySchedulerReportResult
        End Function
        
        ''' <summary>
        ''' inValues follows the packing order in GenerateDailySchedulerReportAsync: 0 argument
        ''' string, 1 business date, 2 error message.
        ''' </summary>
        Private Function OnBeginGenerateDailySchedulerReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sArgument As String = CType(inValues(0),String)
            ' The date arrives boxed in the Object array. A value other than a Date at this index
            ' would make this cast throw at runtime.
            Dim CurrentBizDt As Date = CType(inValues(1),Date)
            Dim sErrMsg As String = CType(inValues(2),String)
            Return Me.BeginGenerateDailySchedulerReport(v_sArgument, CurrentBizDt, sErrMsg, callback, asyncState)
        End Function
        
        Private Function OnEndGenerateDailySchedulerReport(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the default for String, which is Nothing.
            ' It only initialises the local before End overwrites it through ByRef.
            Dim sErrMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            ' The End call fills sErrMsg from the response and returns the Boolean result.
            Dim retVal As Boolean = Me.EndGenerateDailySchedulerReport(result, sErrMsg)
            ' The error message comes first and the Boolean second. Completion handlers reading
            ' e.Results must use Results(0) for the message and Results(1) for the result.
            Return New Object() {sErrMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GenerateDailySchedulerReportCompleted only when a handler is attached. The
        ''' two-element results array from OnEndGenerateDailySchedulerReport is passed through as
        ''' e.Results.
        ''' </summary>
        Private Sub OnGenerateDailySchedulerReportCompleted(ByVal state As Object)
            If (Not (Me.GenerateDailySchedulerReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GenerateDailySchedulerReportCompleted(Me, New PelnoVik.RS_RadarReport.GenerateDailySchedulerReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GenerateDailySchedulerReportAsync(ByVal v_sArgument As String, ByVal CurrentBizDt As Date, ByVal sErrMsg As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.GenerateDailySchedulerReportAsync(v_sArgument, CurrentBizDt, sErrMsg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GenerateDailySchedulerReportAsync(ByVal v_sArgument As String, ByVal CurrentBizDt As Date, ByVal sErrMsg As String, ByVal userState As Object)
            ' The delegates are cached per instance after the first call.
            If (Me.onBeginGenerateDailySchedulerReportDelegate Is Nothing) Then
                Me.onBeginGenerateDailySchedulerReportDelegate = AddressOf Me.OnBeginGenerateDailySchedulerReport
            End If
            If (Me.onEndGenerateDailySchedulerReportDelegate Is Nothing) Then
                Me.onEndGenerateDailySchedulerReportDelegate = AddressOf Me.OnEndGenerateDailySchedulerReport
            End If
            If (Me.onGenerateDailySchedulerReportCompletedDelegate Is Nothing) Then
                Me.onGenerateDailySchedulerReportCompletedDelegate = AddressOf Me.OnGenerateDailySchedulerReportCompleted
            End If
            ' The three-element array order must match OnBeginGenerateDailySchedulerReport. The
            ' Date is boxed here and unboxed there, so its position is part of the contract
            ' between the two methods.
            Me.InvokeAsync(Me.onBeginGenerateDailySchedulerReportDelegate, New Object() {v_sArgument, CurrentBizDt, sErrMsg}, Me.onEndGenerateDailySchedulerReportDelegate, Me.onGenerateDailySchedulerReportCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
