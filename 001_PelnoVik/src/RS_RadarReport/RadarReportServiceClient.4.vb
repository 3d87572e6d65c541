' Client-side proxy for a WCF report service, built on ClientBase so that each call goes out over
' the base class's typed Channel. Each operation here comes in three shapes: a blocking call, a
' Begin/End pair in the IAsyncResult pattern, and an event-based Async method whose outcome
' arrives through a Completed event. The public convenience methods pack plain arguments into a
' request message, call the matching interface member through a cast of Me, and take the single
' result field from the response. The event-based path chains the private OnBegin, OnEnd and
' OnCompleted helpers through ClientBase.InvokeAsync, using delegate fields that are filled on
' first use.
Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Cached begin delegate for the event-based call. It is left Nothing until the first
        ''' GetReportWizardRecordAsync call and reused after that, so repeated calls do not allocate
        ''' a new delegate.
        ''' </summary>
        Private onBeginGetReportWizardRecordDelegate As System.ServiceModel.ClientBase(Of IRadarReportService).BeginOperationDelegate
        
        ''' <summary>
        ''' Cached end delegate, filled lazily in the same way as the begin delegate above.
        ''' </summary>
        Private onEndGetReportWizardRecordDelegate As System.ServiceModel.ClientBase(Of IRadarReportService).EndOperationDelegate
        
        ''' <summary>
        ''' Operations whose Completed events use the plain AsyncCompletedEventArgs carry only
        ''' error, cancellation and user state. Events with their own args types also carry a
        ''' result.
        ''' </summary>
        Public Event UpdateCollateParamSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event CollateParamUpdateInsertCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetUserListCompleted As System.EventHandler(Of GetUserListCompletedEventArgs)
        
        Public Event PortfolioTrnDetailsCompleted As System.EventHandler(Of PortfolioTrnDetailsCompletedEventArgs)
        
        Public Event GetaaDORDAVIORptQueryCalsavoByRepIDCompleted As System.EventHandler(Of GetaaDORDAVIORptQueryCalsavoByRepIDCompletedEventArgs)
        
        Public Event InsertReportTableRecordCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteReportTableRecordCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetReportQueryDataCompleted As System.EventHandler(Of GetReportQueryDataCompletedEventArgs)
        
        Public Event GetReportPathByRepIDCompleted As System.EventHandler(Of GetReportPathByRepIDCompletedEventArgs)
        
        Public Event GetDxReportTreeListCompleted As System.EventHandler(Of GetDxReportTreeListCompletedEventArgs)
        
        Public Event GetDxReportTreeListWithPermissionCompleted As System.EventHandler(Of GetDxReportTreeListWithPermissionCompletedEventArgs)
        
        Public Event SplitReportPreviewByKeyAndExportCompleted As System.EventHandler(Of SplitReportPreviewByKeyAndExportCompletedEventArgs)
        
        Public Event GenerateDailySchedulerReportCompleted As System.EventHandler(Of GenerateDailySchedulerReportCompletedEventArgs)
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest) As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportWizardRecord
            Return MyBase.Channel.GetReportWizardRecord(request)
        End Function
        
        Public Function GetReportWizardRecord(ByVal qRepID As String) As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest = New PelnoVik.RS_RadarReport.GetReportWizardRecordRequest()
            inValue.qRepID = qRepID
            ' The cast to the interface is needed because the implementing method has a different
            ' public name. Calling through IRadarReportService dispatches to the method above.
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetReportWizardRecord(inValue)
            Return retVal.GetReportWizardRecordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportWizardRecord
            Return MyBase.Channel.BeginGetReportWizardRecord(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportWizardRecord(ByVal qRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest = New PelnoVik.RS_RadarReport.GetReportWizardRecordRequest()
            inValue.qRepID = qRepID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportWizardRecord(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportWizardRecord
            Return MyBase.Channel.EndGetReportWizardRecord(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReportWizardRecord(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportWizardRecord(result)
            Return retVal.GetReportWizardRecordResult
        End Function
        
        Private Function OnBeginGetReportWizardRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues is the array built in GetReportWizardRecordAsync, so index 0 is the qRepID.
            ' For example, GetReportWizardRecordAsync("R1") arrives here as {"R1"}, and "R1" is
            ' cast back to String.
            Dim qRepID As String = CType(inValues(0),String)
            Return Me.BeginGetReportWizardRecord(qRepID, callback, asyncState)
        End Function
        
        Private Function OnEndGetReportWizardRecord(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable = Me.EndGetReportWizardRecord(result)
            ' The table is wrapped in a one-element array because InvokeAsync carries results as
            ' Object(). This array reaches the handler as e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetReportWizardRecordCompleted(ByVal state As Object)
            ' GetReportWizardRecordCompletedEvent is the backing field Visual Basic creates for
            ' the event. Checking it first means no args object is built when no handler is
            ' attached, and in that case the result or error is simply dropped.
            If (Not (Me.GetReportWizardRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Errors and cancellation are passed to handlers through the event args instead of
                ' being thrown. Handlers should check Error before reading any result.
                RaiseEvent GetReportWizardRecordCompleted(Me, New GetReportWizardRecordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetReportWizardRecordAsync(ByVal qRepID As String)
            ' Passes Nothing as userState, so handlers cannot use it to tell overlapping calls
            ' apart.
            Me.GetReportWizardRecordAsync(qRepID, Nothing)
        End Sub
        
        Public Overloads Sub GetReportWizardRecordAsync(ByVal qRepID As String, ByVal userState As Object)
            ' All three delegates are checked separately and created on first use. InvokeAsync
            ' needs all of them on every call.
            If (Me.onBeginGetReportWizardRecordDelegate Is Nothing) Then
                Me.onBeginGetReportWizardRecordDelegate = AddressOf Me.OnBeginGetReportWizardRecord
            End If
            If (Me.onEndGetReportWizardRecordDelegate Is Nothing) Then
                Me.onEndGetReportWizardRecordDelegate = AddressOf Me.OnEndGetReportWizardRecord
            End If
            If (Me.onGetReportWizardRecordCompletedDelegate Is Nothing) Then
                Me.onGetReportWizardRecordCompletedDelegate = AddressOf Me.OnGetReportWizardRecordCompleted
            End If
            ' InvokeAsync runs the begin delegate with {qRepID}, runs the end delegate when the
            ' call completes, and then posts the completed delegate through the AsyncOperation it
            ' captured. Handlers therefore run on the caller's synchronization context, such as a
            ' UI thread, when one exists.
            Me.InvokeAsync(Me.onBeginGetReportWizardRecordDelegate, New Object() {qRepID}, Me.onEndGetReportWizardRecordDelegate, Me.onGetReportWizardRecordCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetConnectionInfo(ByVal request As PelnoVik.RS_RadarReport.GetConnectionInfoRequest) As PelnoVik.RS_RadarReport.GetConnectionInfoResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetConnectionInfo
            Return MyBase.Channel.GetConnectionInfo(request)
        End Function
        
        Public Function GetConnectionInfo() As String()
            ' The request message has no fields to fill. An empty request object is still required
            ' by the message contract.
            Dim inValue As PelnoVik.RS_RadarReport.GetConnectionInfoRequest = New PelnoVik.RS_RadarReport.GetConnectionInfoRequest()
            Dim retVal As PelnoVik.RS_RadarReport.GetConnectionInfoResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetConnectionInfo(inValue)
            Return retVal.GetConnectionInfoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetConnectionInfo(ByVal request As PelnoVik.RS_RadarReport.GetConnectionInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetConnectionInfo
            Return MyBase.Channel.BeginGetConnectionInfo(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetConnectionInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetConnectionInfoRequest = New PelnoVik.RS_RadarReport.GetConnectionInfoRequest()
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetConnectionInfo(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetConnectionInfo(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetConnectionInfoResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetConnectionInfo
            Return MyBase.Channel.EndGetConnectionInfo(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetConnectionInfo(ByVal result As System.IAsyncResult) As String()
            ' Returns the string array from the response unchanged. Any service error for the call
            ' started by BeginGetConnectionInfo is thrown here.
            Dim retVal As PelnoVik.RS_RadarReport.GetConnectionInfoResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetConnectionInfo(result)
            Return retVal.GetConnectionInfoResult
        End Function
        
        Private Function OnBeginGetConnectionInfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues is ignored because this operation sends no arguments.
            Return Me.BeginGetConnectionInfo(callback, asyncState)
        End Function
        
        Private Function OnEndGetConnectionInfo(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As String = Me.EndGetConnectionInfo(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetConnectionInfoCompleted(ByVal state As Object)
            ' Same backing-field check as for the report wizard call. A completion with no handler
            ' attached is silently discarded.
            If (Not (Me.GetConnectionInfoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetConnectionInfoCompleted(Me, New GetConnectionInfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetConnectionInfoAsync()
            ' Forwards with Nothing as the user state. The overload taking userState is the one
            ' that wires the delegates and calls InvokeAsync.
            Me.GetConnectionInfoAsync(Nothing)
        End Sub
        
    End Class
    
End Namespace
