' Exposes service operations of IRadarReportService through a WCF ClientBase proxy, each offered
' as a blocking call, a Begin/End pair on the IAsyncResult pattern, or an event-based XxxAsync
' call that later raises XxxCompleted. Flat string arguments are copied into a request message
' object and sent through the base class Channel, and the response message is either returned
' whole or unwrapped to its typed data table. The event-based path runs through
' ClientBase.InvokeAsync, which calls an OnBegin adapter with the packed arguments, then an OnEnd
' adapter, then an OnCompleted adapter that raises the event. These adapters are held in lazily
' created delegate fields, and each one relies on the argument array order matching between the
' Async method that packs it and the OnBegin adapter that unpacks it.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Begin adapter handed to InvokeAsync: unpacks the array built in
        ''' SaveUserDefinedRptFileAsync, index 0 the report name and index 1 the file stream string,
        ''' and starts the call through the flat Begin overload. Under Option Strict On each element
        ''' needs an explicit CType; a non-string element throws InvalidCastException, while Nothing
        ''' passes through as Nothing.
        ''' </summary>
        Private Function OnBeginSaveUserDefinedRptFile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Dim v_sFileStream As String = CType(inValues(1),String)
            Return Me.BeginSaveUserDefinedRptFile(v_sRptName, v_sFileStream, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter: completes the call so a service fault surfaces here as an exception, which
        ''' InvokeAsync captures into the Error of the completion arguments. The operation returns
        ''' no value, so Nothing is returned and the event receives no results array.
        ''' </summary>
        Private Function OnEndSaveUserDefinedRptFile(ByVal result As System.IAsyncResult) As Object()
            Me.EndSaveUserDefinedRptFile(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync once the call has ended, on the synchronization context captured
        ''' when the Async method was invoked, so a UI caller receives the event on its own thread.
        ''' </summary>
        Private Sub OnSaveUserDefinedRptFileCompleted(ByVal state As Object)
            ' SaveUserDefinedRptFileCompletedEvent is the backing field of the event and stays
            ' Nothing while no handler is attached; in that case the outcome, including any error,
            ' is dropped without notice.
            If (Not (Me.SaveUserDefinedRptFileCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that InvokeAsync builds, so this cast
                ' holds for every call started through SaveUserDefinedRptFileAsync.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs suffices because the operation has no result; only
                ' the error, the cancellation flag and the caller's userState are forwarded.
                RaiseEvent SaveUserDefinedRptFileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell
        ''' overlapping calls apart by their token.
        ''' </summary>
        Public Overloads Sub SaveUserDefinedRptFileAsync(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            Me.SaveUserDefinedRptFileAsync(v_sRptName, v_sFileStream, Nothing)
        End Sub
        
        Public Overloads Sub SaveUserDefinedRptFileAsync(ByVal v_sRptName As String, ByVal v_sFileStream As String, ByVal userState As Object)
            ' Each of the three adapter delegates is created on first use and cached in its field,
            ' so later calls reuse the same instances instead of allocating new ones.
            If (Me.onBeginSaveUserDefinedRptFileDelegate Is Nothing) Then
                Me.onBeginSaveUserDefinedRptFileDelegate = AddressOf Me.OnBeginSaveUserDefinedRptFile
            End If
            If (Me.onEndSaveUserDefinedRptFileDelegate Is Nothing) Then
                Me.onEndSaveUserDefinedRptFileDelegate = AddressOf Me.OnEndSaveUserDefinedRptFile
            End If
            If (Me.onSaveUserDefinedRptFileCompletedDelegate Is Nothing) Then
                Me.onSaveUserDefinedRptFileCompletedDelegate = AddressOf Me.OnSaveUserDefinedRptFileCompleted
            End If
            ' Arguments are boxed into an Object array in exactly the order
            ' OnBeginSaveUserDefinedRptFile reads them; reordering either side would swap name and
            ' stream. InvokeAsync returns at once and the outcome arrives through
            ' SaveUserDefinedRptFileCompleted together with userState.
            MyBase.InvokeAsync(Me.onBeginSaveUserDefinedRptFileDelegate, New Object() {v_sRptName, v_sFileStream}, Me.onEndSaveUserDefinedRptFileDelegate, Me.onSaveUserDefinedRptFileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form that implements the interface method: passes the request unchanged
        ''' to the channel and returns the whole response. EditorBrowsable Advanced hides it from
        ''' the default IntelliSense list, steering callers toward the flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportParamTag(ByVal request As PelnoVik.RS_RadarReport.UserReportParamTagRequest) As PelnoVik.RS_RadarReport.UserReportParamTagResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.UserReportParamTag
            Return MyBase.Channel.UserReportParamTag(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat form: copies the five strings field by field into a new
        ''' UserReportParamTagRequest and sends it. The response carries nothing returned to the
        ''' caller, but a service fault still surfaces as an exception from this call.
        ''' </summary>
        Public Sub UserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            Dim inValue As PelnoVik.RS_RadarReport.UserReportParamTagRequest = New PelnoVik.RS_RadarReport.UserReportParamTagRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamTag = v_sParamTag
            inValue.v_sControl = v_sControl
            inValue.v_sDefVal = v_sDefVal
            ' Calling through the interface cast routes to whichever public method implements the
            ' interface member, here the request overload just above.
            Dim retVal As PelnoVik.RS_RadarReport.UserReportParamTagResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).UserReportParamTag(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the request-message call on the channel without waiting; the IAsyncResult it
        ''' returns must later be handed to the matching End method on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUserReportParamTag(ByVal request As PelnoVik.RS_RadarReport.UserReportParamTagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginUserReportParamTag
            Return MyBase.Channel.BeginUserReportParamTag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin form: builds the same request as the blocking overload and starts it, passing
        ''' callback and asyncState straight through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UserReportParamTagRequest = New PelnoVik.RS_RadarReport.UserReportParamTagRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamTag = v_sParamTag
            inValue.v_sControl = v_sControl
            inValue.v_sDefVal = v_sDefVal
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginUserReportParamTag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface implementation of End kept under its own name because the public
        ''' EndUserReportParamTag below has the same parameter list, and VB cannot overload two
        ''' methods that differ only in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndUserReportParamTag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UserReportParamTagResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndUserReportParamTag
            Return MyBase.Channel.EndUserReportParamTag(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and discards the response message; if the call has not finished yet,
        ''' the channel's End blocks until it does, and any fault is rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Sub EndUserReportParamTag(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndUserReportParamTag(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks indices 0 to 4 in the order UserReportParamTagAsync packs them: report name,
        ''' parameter list, parameter tag, control, default value. An array shorter than five
        ''' elements would throw IndexOutOfRangeException.
        ''' </summary>
        Private Function OnBeginUserReportParamTag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Dim v_sParamList As String = CType(inValues(1),String)
            Dim v_sParamTag As String = CType(inValues(2),String)
            Dim v_sControl As String = CType(inValues(3),String)
            Dim v_sDefVal As String = CType(inValues(4),String)
            Return Me.BeginUserReportParamTag(v_sRptName, v_sParamList, v_sParamTag, v_sControl, v_sDefVal, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the operation has no result; an exception from End reaches the
        ''' completion handler as Error instead of escaping to the caller.
        ''' </summary>
        Private Function OnEndUserReportParamTag(ByVal result As System.IAsyncResult) As Object()
            Me.EndUserReportParamTag(result)
            Return Nothing
        End Function
        
        Private Sub OnUserReportParamTagCompleted(ByVal state As Object)
            ' Raises only when a handler is subscribed, forwarding error, cancellation and
            ' userState exactly as the other void operations do.
            If (Not (Me.UserReportParamTagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UserReportParamTagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub UserReportParamTagAsync(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            Me.UserReportParamTagAsync(v_sRptName, v_sParamList, v_sParamTag, v_sControl, v_sDefVal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapters on first use, then packs the five arguments in the index order
        ''' OnBeginUserReportParamTag expects.
        ''' </summary>
        Public Overloads Sub UserReportParamTagAsync(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String, ByVal userState As Object)
            If (Me.onBeginUserReportParamTagDelegate Is Nothing) Then
                Me.onBeginUserReportParamTagDelegate = AddressOf Me.OnBeginUserReportParamTag
            End If
            If (Me.onEndUserReportParamTagDelegate Is Nothing) Then
                Me.onEndUserReportParamTagDelegate = AddressOf Me.OnEndUserReportParamTag
            End If
            If (Me.onUserReportParamTagCompletedDelegate Is Nothing) Then
                Me.onUserReportParamTagCompletedDelegate = AddressOf Me.OnUserReportParamTagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUserReportParamTagDelegate, New Object() {v_sRptName, v_sParamList, v_sParamTag, v_sControl, v_sDefVal}, Me.onEndUserReportParamTagDelegate, Me.onUserReportParamTagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message implementation of UserReportSecurityAssign; it shares the public name
        ''' with the flat Sub because their parameter lists differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportSecurityAssign(ByVal request As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest) As PelnoVik.RS_RadarReport.UserReportSecurityAssignResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.UserReportSecurityAssign
            Return MyBase.Channel.UserReportSecurityAssign(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat call: places the report name, editor list and viewer list into the
        ''' request; each list travels as a single string, with no splitting or checking on this
        ''' side.
        ''' </summary>
        Public Sub UserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            Dim inValue As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest = New PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sEditorList = v_sEditorList
            inValue.v_sViewerList = v_sViewerList
            Dim retVal As PelnoVik.RS_RadarReport.UserReportSecurityAssignResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).UserReportSecurityAssign(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the request-message call on the channel; pair its IAsyncResult with
        ''' EndUserReportSecurityAssign.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUserReportSecurityAssign(ByVal request As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginUserReportSecurityAssign
            Return MyBase.Channel.BeginUserReportSecurityAssign(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest = New PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sEditorList = v_sEditorList
            inValue.v_sViewerList = v_sViewerList
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginUserReportSecurityAssign(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End under a separate name, for the same return-type reason as the
        ''' UserReportParamTag pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndUserReportSecurityAssign(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UserReportSecurityAssignResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndUserReportSecurityAssign
            Return MyBase.Channel.EndUserReportSecurityAssign(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Sub EndUserReportSecurityAssign(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndUserReportSecurityAssign(result)
        End Sub
        
        ''' <summary>
        ''' Index 0 is the report name, 1 the editor list and 2 the viewer list, matching the array
        ''' built in UserReportSecurityAssignAsync.
        ''' </summary>
        Private Function OnBeginUserReportSecurityAssign(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Dim v_sEditorList As String = CType(inValues(1),String)
            Dim v_sViewerList As String = CType(inValues(2),String)
            Return Me.BeginUserReportSecurityAssign(v_sRptName, v_sEditorList, v_sViewerList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No result to hand on, so Nothing is returned and the completed event carries no results.
        ''' </summary>
        Private Function OnEndUserReportSecurityAssign(ByVal result As System.IAsyncResult) As Object()
            Me.EndUserReportSecurityAssign(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises UserReportSecurityAssignCompleted only when a handler is attached, with the
        ''' error, cancellation flag and userState of the call.
        ''' </summary>
        Private Sub OnUserReportSecurityAssignCompleted(ByVal state As Object)
            If (Not (Me.UserReportSecurityAssignCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UserReportSecurityAssignCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub UserReportSecurityAssignAsync(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            Me.UserReportSecurityAssignAsync(v_sRptName, v_sEditorList, v_sViewerList, Nothing)
        End Sub
        
        Public Overloads Sub UserReportSecurityAssignAsync(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String, ByVal userState As Object)
            If (Me.onBeginUserReportSecurityAssignDelegate Is Nothing) Then
                Me.onBeginUserReportSecurityAssignDelegate = AddressOf Me.OnBeginUserReportSecurityAssign
            End If
            If (Me.onEndUserReportSecurityAssignDelegate Is Nothing) Then
                Me.onEndUserReportSecurityAssignDelegate = AddressOf Me.OnEndUserReportSecurityAssign
            End If
            If (Me.onUserReportSecurityAssignCompletedDelegate Is Nothing) Then
                Me.onUserReportSecurityAssignCompletedDelegate = AddressOf Me.OnUserReportSecurityAssignCompleted
            End If
            ' Example: UserReportSecurityAssignAsync("R1", "a;b", "c", tok) builds {"R1", "a;b",
            ' "c"}; OnBeginUserReportSecurityAssign reads them back by index, and the completed
            ' event carries tok as UserState.
            MyBase.InvokeAsync(Me.onBeginUserReportSecurityAssignDelegate, New Object() {v_sRptName, v_sEditorList, v_sViewerList}, Me.onEndUserReportSecurityAssignDelegate, Me.onUserReportSecurityAssignCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation of the list query, reached from the overloads below through the
        ''' interface cast; it returns the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetUserDefinedReportList(ByVal request As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest) As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetUserDefinedReportList
            Return MyBase.Channel.GetUserDefinedReportList(request)
        End Function
        
        ''' <summary>
        ''' Blocking query: wraps the list type string in a request and unwraps
        ''' GetUserDefinedReportListResult, so callers deal only with the typed data table and never
        ''' with the message classes.
        ''' </summary>
        Public Function GetUserDefinedReportList(ByVal v_sListType As String) As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest = New PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest()
            inValue.v_sListType = v_sListType
            Dim retVal As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetUserDefinedReportList(inValue)
            Return retVal.GetUserDefinedReportListResult
        End Function
        
        ''' <summary>
        ''' Interface Begin for the list query; it passes the request, callback and asyncState
        ''' unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetUserDefinedReportList(ByVal request As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetUserDefinedReportList
            Return MyBase.Channel.BeginGetUserDefinedReportList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin form taking only the list type; the returned IAsyncResult belongs to
        ''' EndGetUserDefinedReportList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUserDefinedReportList(ByVal v_sListType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest = New PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest()
            inValue.v_sListType = v_sListType
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetUserDefinedReportList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End returning the full response; the public End below has the same parameter
        ''' list, so this one needs its own name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetUserDefinedReportList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetUserDefinedReportList
            Return MyBase.Channel.EndGetUserDefinedReportList(result)
        End Function
        
        ''' <summary>
        ''' Finishes the query and unwraps the data table from the response; it must receive an
        ''' IAsyncResult from BeginGetUserDefinedReportList on this client and rethrows any fault of
        ''' the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUserDefinedReportList(ByVal result As System.IAsyncResult) As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetUserDefinedReportList(result)
            Return retVal.GetUserDefinedReportListResult
        End Function
        
        ''' <summary>
        ''' The single packed argument at index 0 is the list type.
        ''' </summary>
        Private Function OnBeginGetUserDefinedReportList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sListType As String = CType(inValues(0),String)
            Return Me.BeginGetUserDefinedReportList(v_sListType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array; InvokeAsync exposes that array as Results, so
        ''' the table sits at element 0 when the completed event is built.
        ''' </summary>
        Private Function OnEndGetUserDefinedReportList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable = Me.EndGetUserDefinedReportList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Unlike the void operations, this raises typed event arguments built from e.Results so
        ''' handlers can read the table; handlers should check Error first, since a failed call
        ''' yields no table.
        ''' </summary>
        Private Sub OnGetUserDefinedReportListCompleted(ByVal state As Object)
            If (Not (Me.GetUserDefinedReportListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetUserDefinedReportListCompleted(Me, New PelnoVik.RS_RadarReport.GetUserDefinedReportListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub GetUserDefinedReportListAsync(ByVal v_sListType As String)
            Me.GetUserDefinedReportListAsync(v_sListType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three list-query adapters on first use before starting the call.
        ''' </summary>
        Public Overloads Sub GetUserDefinedReportListAsync(ByVal v_sListType As String, ByVal userState As Object)
            If (Me.onBeginGetUserDefinedReportListDelegate Is Nothing) Then
                Me.onBeginGetUserDefinedReportListDelegate = AddressOf Me.OnBeginGetUserDefinedReportList
            End If
            If (Me.onEndGetUserDefinedReportListDelegate Is Nothing) Then
                Me.onEndGetUserDefinedReportListDelegate = AddressOf Me.OnEndGetUserDefinedReportList
            End If
            If (Me.onGetUserDefinedReportListCompletedDelegate Is Nothing) Then
                Me.onGetUserDefinedReportListCompletedDelegate = AddressOf Me.OnGetUserDefinedReportListCompleted
            End If
            ' Example: GetUserDefinedReportListAsync("x", tok) packs {"x"}; OnBegin reads "x" at
            ' index 0, OnEnd returns {table}, and the handler receives that table with tok as
            ' UserState.
            MyBase.InvokeAsync(Me.onBeginGetUserDefinedReportListDelegate, New Object() {v_sListType}, Me.onEndGetUserDefinedReportListDelegate, Me.onGetUserDefinedReportListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation of GetProcSetting, renamed so the public name stays with the
        ''' overload that returns the unwrapped data table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetProcSetting(ByVal request As PelnoVik.RS_RadarReport.GetProcSettingRequest) As PelnoVik.RS_RadarReport.GetProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetProcSetting
            Return MyBase.Channel.GetProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Blocking query: sends the procedure name and returns the settings table unwrapped from
        ''' GetProcSettingResult.
        ''' </summary>
        Public Function GetProcSetting(ByVal v_sProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetProcSettingRequest = New PelnoVik.RS_RadarReport.GetProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            Dim retVal As PelnoVik.RS_RadarReport.GetProcSettingResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetProcSetting(inValue)
            Return retVal.GetProcSettingResult
        End Function
        
        ''' <summary>
        ''' Interface Begin for the settings query; passes request, callback and asyncState straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetProcSetting(ByVal request As PelnoVik.RS_RadarReport.GetProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetProcSetting
            Return MyBase.Channel.BeginGetProcSetting(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetProcSetting(ByVal v_sProcName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetProcSettingRequest = New PelnoVik.RS_RadarReport.GetProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetProcSetting(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End returning the full response message; named apart because the public End
        ''' below has the same parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetProcSetting
            Return MyBase.Channel.EndGetProcSetting(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetProcSetting(ByVal result As System.IAsyncResult) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetProcSettingResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetProcSetting(result)
            Return retVal.GetProcSettingResult
        End Function
        
        Private Function OnBeginGetProcSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The single packed argument at index 0 is the procedure name.
            Dim v_sProcName As String = CType(inValues(0),String)
            Return Me.BeginGetProcSetting(v_sProcName, callback, asyncState)
        End Function
        
        Private Function OnEndGetProcSetting(ByVal result As System.IAsyncResult) As Object()
            ' Wraps the table in a one-element array so the completed event can read it as element
            ' 0 of Results.
            Dim retVal As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable = Me.EndGetProcSetting(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetProcSettingCompleted(ByVal state As Object)
            ' Raises GetProcSettingCompleted with typed arguments built from Results, but only
            ' while a handler is subscribed.
            If (Not (Me.GetProcSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetProcSettingCompleted(Me, New PelnoVik.RS_RadarReport.GetProcSettingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProcSettingAsync(ByVal v_sProcName As String)
            Me.GetProcSettingAsync(v_sProcName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the settings adapters on first use, then starts the call with the procedure name
        ''' packed at index 0.
        ''' </summary>
        Public Overloads Sub GetProcSettingAsync(ByVal v_sProcName As String, ByVal userState As Object)
            If (Me.onBeginGetProcSettingDelegate Is Nothing) Then
                Me.onBeginGetProcSettingDelegate = AddressOf Me.OnBeginGetProcSetting
            End If
            If (Me.onEndGetProcSettingDelegate Is Nothing) Then
                Me.onEndGetProcSettingDelegate = AddressOf Me.OnEndGetProcSetting
            End If
            If (Me.onGetProcSettingCompletedDelegate Is Nothing) Then
                Me.onGetProcSettingCompletedDelegate = AddressOf Me.OnGetProcSettingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetProcSettingDelegate, New Object() {v_sProcName}, Me.onEndGetProcSettingDelegate, Me.onGetProcSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message implementation of SaveProcSetting; it shares its public name with the
        ''' flat ten-string Sub, which differs in parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveProcSetting(ByVal request As PelnoVik.RS_RadarReport.SaveProcSettingRequest) As PelnoVik.RS_RadarReport.SaveProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.SaveProcSetting
            Return MyBase.Channel.SaveProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat call: copies ten strings into the request in declaration order; all are
        ''' sent as given, and the response carries nothing that is returned to the caller.
        ''' </summary>
        Public Sub SaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            Dim inValue As PelnoVik.RS_RadarReport.SaveProcSettingRequest = New PelnoVik.RS_RadarReport.SaveProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            inValue.v_sType = v_sType
            inValue.v_sExternalLink = v_sExternalLink
            inValue.v_sParam = v_sParam
            inValue.v_sAutoValue = v_sAutoValue
            inValue.v_sPath = v_sPath
            inValue.v_sTemplate = v_sTemplate
            inValue.v_sFileFormat = v_sFileFormat
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            Dim retVal As PelnoVik.RS_RadarReport.SaveProcSettingResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).SaveProcSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the request-message save on the channel; pair its IAsyncResult with
        ''' EndSaveProcSetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveProcSetting(ByVal request As PelnoVik.RS_RadarReport.SaveProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginSaveProcSetting
            Return MyBase.Channel.BeginSaveProcSetting(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.SaveProcSettingRequest = New PelnoVik.RS_RadarReport.SaveProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            inValue.v_sType = v_sType
            inValue.v_sExternalLink = v_sExternalLink
            inValue.v_sParam = v_sParam
            inValue.v_sAutoValue = v_sAutoValue
            inValue.v_sPath = v_sPath
            inValue.v_sTemplate = v_sTemplate
            inValue.v_sFileFormat = v_sFileFormat
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginSaveProcSetting(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End under a distinct name, because the public EndSaveProcSetting below has the
        ''' same parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndSaveProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndSaveProcSetting
            Return MyBase.Channel.EndSaveProcSetting(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Sub EndSaveProcSetting(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndSaveProcSetting(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks ten strings at indices 0 to 9 in parameter order, from procedure name at 0 to
        ''' caption at 9; this order must match the array built by the Async overload that starts
        ''' the call.
        ''' </summary>
        Private Function OnBeginSaveProcSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sProcName As String = CType(inValues(0),String)
            Dim v_sType As String = CType(inValues(1),String)
            Dim v_sExternalLink As String = CType(inValues(2),String)
            Dim v_sParam As String = CType(inValues(3),String)
            Dim v_sAutoValue As String = CType(inValues(4),String)
            Dim v_sPath As String = CType(inValues(5),String)
            Dim v_sTemplate As String = CType(inValues(6),String)
            Dim v_sFileFormat As String = CType(inValues(7),String)
            Dim v_sDefValue As String = CType(inValues(8),String)
            Dim v_sCaption As String = CType(inValues(9),String)
            Return Me.BeginSaveProcSetting(v_sProcName, v_sType, v_sExternalLink, v_sParam, v_sAutoValue, v_sPath, v_sTemplate, v_sFileFormat, v_sDefValue, v_sCaption, callback, asyncState)
        End Function
        
        Private Function OnEndSaveProcSetting(ByVal result As System.IAsyncResult) As Object()
            ' Returns Nothing since the save has no result; any exception from End reaches the
            ' handler as Error.
            Me.EndSaveProcSetting(result)
            Return Nothing
        End Function
        
        Private Sub OnSaveProcSettingCompleted(ByVal state As Object)
            ' Raises SaveProcSettingCompleted only when a handler is attached, forwarding error,
            ' cancellation and userState.
            If (Not (Me.SaveProcSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveProcSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one, so the
        ''' SaveProcSettingCompleted handler sees UserState as Nothing.
        ''' </summary>
        Public Overloads Sub SaveProcSettingAsync(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            Me.SaveProcSettingAsync(v_sProcName, v_sType, v_sExternalLink, v_sParam, v_sAutoValue, v_sPath, v_sTemplate, v_sFileFormat, v_sDefValue, v_sCaption, Nothing)
        End Sub
        
    End Class
    
End Namespace
