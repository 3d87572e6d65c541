' Exposes the report service operations shown here as ordinary methods, by wrapping each caller's
' arguments in a request message and unwrapping the reply. Each operation comes in up to three
' forms. A blocking call goes through the interface member to MyBase.Channel. A Begin/End pair
' does the same on the channel's asynchronous methods. An XxxAsync method hands cached begin, end
' and completion delegates to ClientBase.InvokeAsync, which later raises an XxxCompleted event.
' The object array given to InvokeAsync and the indexes read in the matching OnBeginXxx must stay
' in the same order, and each OnEndXxx builds the array that reaches handlers as e.Results.
Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Starts SaveProcSetting without blocking, and the outcome arrives only through the
        ''' completion delegate. userState travels untouched into the completion event arguments so
        ''' a caller can match results to calls.
        ''' </summary>
        Public Overloads Sub SaveProcSettingAsync(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and stored on the instance, so
            ' later calls on the same client reuse them instead of allocating new ones.
            If (Me.onBeginSaveProcSettingDelegate Is Nothing) Then
                Me.onBeginSaveProcSettingDelegate = AddressOf Me.OnBeginSaveProcSetting
            End If
            If (Me.onEndSaveProcSettingDelegate Is Nothing) Then
                Me.onEndSaveProcSettingDelegate = AddressOf Me.OnEndSaveProcSetting
            End If
            If (Me.onSaveProcSettingCompletedDelegate Is Nothing) Then
                Me.onSaveProcSettingCompletedDelegate = AddressOf Me.OnSaveProcSettingCompleted
            End If
            ' InvokeAsync gives this array to the begin delegate as inValues, so the position of
            ' each of the ten values, v_sProcName at 0 through v_sCaption at 9, is the contract
            ' that delegate reads by index.
            MyBase.InvokeAsync(Me.onBeginSaveProcSettingDelegate, New Object() {v_sProcName, v_sType, v_sExternalLink, v_sParam, v_sAutoValue, v_sPath, v_sTemplate, v_sFileFormat, v_sDefValue, v_sCaption}, Me.onEndSaveProcSettingDelegate, Me.onSaveProcSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member that sends the request on the channel. The attribute hides it
        ''' from editor member lists, and the public DeleteRptType and BeginDeleteRptType reach it
        ''' through a cast to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_DeleteRptType(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTypeRequest) As PelnoVik.RS_RadarReport.DeleteRptTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteRptType
            Return MyBase.Channel.DeleteRptType(request)
        End Function
        
        ''' <summary>
        ''' Blocking delete. The caller gets no value back, and any failure from the channel
        ''' propagates as an exception out of this call.
        ''' </summary>
        Public Sub DeleteRptType(ByVal v_sRptType As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteRptTypeRequest = New PelnoVik.RS_RadarReport.DeleteRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            ' The cast is what routes the call to the explicit interface member, since that member
            ' has a different name on the class. The returned response is assigned but never read.
            Dim retVal As PelnoVik.RS_RadarReport.DeleteRptTypeResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).DeleteRptType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginDeleteRptType(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteRptType
            Return MyBase.Channel.BeginDeleteRptType(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking DeleteRptType but returns immediately with an
        ''' IAsyncResult. The callback and asyncState pass straight through to the channel, and the
        ''' result must later be handed to EndDeleteRptType on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteRptType(ByVal v_sRptType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteRptTypeRequest = New PelnoVik.RS_RadarReport.DeleteRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteRptType(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel's asynchronous call for the given IAsyncResult and returns the raw
        ''' response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteRptType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteRptTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteRptType
            Return MyBase.Channel.EndDeleteRptType(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call begun by BeginDeleteRptType. It is the point where a service failure
        ''' surfaces as an exception, and because the reply carries nothing, it returns nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteRptType(ByVal result As System.IAsyncResult)
            Dim retVal As PelnoVik.RS_RadarReport.DeleteRptTypeResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteRptType(result)
        End Sub
        
        ''' <summary>
        ''' Begin delegate used by InvokeAsync. Index 0 must hold the string placed there by
        ''' DeleteRptTypeAsync, and a different element type there would fail the CType conversion.
        ''' </summary>
        Private Function OnBeginDeleteRptType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptType As String = CType(inValues(0),String)
            Return Me.BeginDeleteRptType(v_sRptType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returning Nothing means the completion arguments carry no results for this operation,
        ''' which is why the completed handler builds a plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDeleteRptType(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteRptType(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync posts completion, with state holding the
        ''' InvokeAsyncCompletedEventArgs that carries any error, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Private Sub OnDeleteRptTypeCompleted(ByVal state As Object)
            ' DeleteRptTypeCompletedEvent is the backing delegate of the DeleteRptTypeCompleted
            ' event. When nothing has subscribed, the outcome, including any error, is not passed
            ' on to anyone.
            If (Not (Me.DeleteRptTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Only the error, cancelled flag and userState are forwarded, since this operation
                ' produces no result values.
                RaiseEvent DeleteRptTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState, so handlers see Nothing in e.UserState.
        ''' </summary>
        Public Sub DeleteRptTypeAsync(ByVal v_sRptType As String)
            Me.DeleteRptTypeAsync(v_sRptType, Nothing)
        End Sub
        
        Public Sub DeleteRptTypeAsync(ByVal v_sRptType As String, ByVal userState As Object)
            If (Me.onBeginDeleteRptTypeDelegate Is Nothing) Then
                Me.onBeginDeleteRptTypeDelegate = AddressOf Me.OnBeginDeleteRptType
            End If
            If (Me.onEndDeleteRptTypeDelegate Is Nothing) Then
                Me.onEndDeleteRptTypeDelegate = AddressOf Me.OnEndDeleteRptType
            End If
            If (Me.onDeleteRptTypeCompletedDelegate Is Nothing) Then
                Me.onDeleteRptTypeCompletedDelegate = AddressOf Me.OnDeleteRptTypeCompleted
            End If
            ' The single string is wrapped in a one-element array, matching OnBeginDeleteRptType
            ' reading inValues(0).
            MyBase.InvokeAsync(Me.onBeginDeleteRptTypeDelegate, New Object() {v_sRptType}, Me.onEndDeleteRptTypeDelegate, Me.onDeleteRptTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member for DeleteProcSetting. It hands the request message to the
        ''' channel unchanged, and it is reached from the public wrappers only through the interface
        ''' cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_DeleteProcSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteProcSettingRequest) As PelnoVik.RS_RadarReport.DeleteProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteProcSetting
            Return MyBase.Channel.DeleteProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper that sets the one request field from v_sProc. Like DeleteRptType, it
        ''' exposes no reply data to the caller.
        ''' </summary>
        Public Sub DeleteProcSetting(ByVal v_sProc As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteProcSettingRequest = New PelnoVik.RS_RadarReport.DeleteProcSettingRequest()
            inValue.v_sProc = v_sProc
            Dim retVal As PelnoVik.RS_RadarReport.DeleteProcSettingResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).DeleteProcSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginDeleteProcSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteProcSetting
            Return MyBase.Channel.BeginDeleteProcSetting(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for DeleteProcSetting with the caller's own callback. It does not use
        ''' the cached delegates or raise DeleteProcSettingCompleted; those belong to
        ''' DeleteProcSettingAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteProcSetting(ByVal v_sProc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteProcSettingRequest = New PelnoVik.RS_RadarReport.DeleteProcSettingRequest()
            inValue.v_sProc = v_sProc
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteProcSetting(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteProcSettingResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteProcSetting
            Return MyBase.Channel.EndDeleteProcSetting(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteProcSetting(ByVal result As System.IAsyncResult)
            Dim retVal As PelnoVik.RS_RadarReport.DeleteProcSettingResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteProcSetting(result)
        End Sub
        
        ''' <summary>
        ''' Reads v_sProc from position 0, the only element DeleteProcSettingAsync supplies.
        ''' </summary>
        Private Function OnBeginDeleteProcSetting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sProc As String = CType(inValues(0),String)
            Return Me.BeginDeleteProcSetting(v_sProc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply has no data, so no results array is built.
        ''' </summary>
        Private Function OnEndDeleteProcSetting(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteProcSetting(result)
            Return Nothing
        End Function
        
        Private Sub OnDeleteProcSettingCompleted(ByVal state As Object)
            ' The handler test reads the event's backing field DeleteProcSettingCompletedEvent. A
            ' client with no subscribers completes the call quietly.
            If (Not (Me.DeleteProcSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteProcSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub DeleteProcSettingAsync(ByVal v_sProc As String)
            Me.DeleteProcSettingAsync(v_sProc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as DeleteRptTypeAsync. Each field is filled once per client
        ''' instance and then reused for every later DeleteProcSettingAsync call.
        ''' </summary>
        Public Sub DeleteProcSettingAsync(ByVal v_sProc As String, ByVal userState As Object)
            If (Me.onBeginDeleteProcSettingDelegate Is Nothing) Then
                Me.onBeginDeleteProcSettingDelegate = AddressOf Me.OnBeginDeleteProcSetting
            End If
            If (Me.onEndDeleteProcSettingDelegate Is Nothing) Then
                Me.onEndDeleteProcSettingDelegate = AddressOf Me.OnEndDeleteProcSetting
            End If
            If (Me.onDeleteProcSettingCompletedDelegate Is Nothing) Then
                Me.onDeleteProcSettingCompletedDelegate = AddressOf Me.OnDeleteProcSettingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDeleteProcSettingDelegate, New Object() {v_sProc}, Me.onEndDeleteProcSettingDelegate, Me.onDeleteProcSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This explicit member shares the name ReportTrack with the public overload below. The two
        ''' are told apart only by their signatures: one takes a request message, the other a string
        ''' and a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReportTrack(ByVal request As PelnoVik.RS_RadarReport.ReportTrackRequest) As PelnoVik.RS_RadarReport.ReportTrackResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.ReportTrack
            Return MyBase.Channel.ReportTrack(request)
        End Function
        
        ''' <summary>
        ''' r_DT is passed ByRef because the service sends a table back. After the call, the
        ''' caller's variable refers to the table from the response, not to the one it passed in.
        ''' </summary>
        Public Sub ReportTrack(ByVal v_sFunction As String, ByRef r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            Dim inValue As PelnoVik.RS_RadarReport.ReportTrackRequest = New PelnoVik.RS_RadarReport.ReportTrackRequest()
            inValue.v_sFunction = v_sFunction
            ' The caller's table goes out in the request, so whatever it holds is sent to the
            ' service together with v_sFunction.
            inValue.r_DT = r_DT
            Dim retVal As PelnoVik.RS_RadarReport.ReportTrackResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).ReportTrack(inValue)
            ' Replaces the caller's reference with the returned table. For example, if the caller
            ' passed table A and the reply holds table B, the caller's variable holds B
            ' afterwards.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Explicit interface Begin member for ReportTrack, which passes the request, callback and
        ''' state straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReportTrack(ByVal request As PelnoVik.RS_RadarReport.ReportTrackRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginReportTrack
            Return MyBase.Channel.BeginReportTrack(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking overload, r_DT is ByVal here, because the updated table can only be
        ''' returned later by EndReportTrack.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReportTrack(ByVal v_sFunction As String, ByVal r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.ReportTrackRequest = New PelnoVik.RS_RadarReport.ReportTrackRequest()
            inValue.v_sFunction = v_sFunction
            inValue.r_DT = r_DT
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginReportTrack(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndReportTrack(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ReportTrackResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndReportTrack
            Return MyBase.Channel.EndReportTrack(result)
        End Function
        
        ''' <summary>
        ''' Returns the r_DT field of the reply. This is how the asynchronous path delivers the
        ''' table that the blocking overload writes back through its ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReportTrack(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Dim retVal As PelnoVik.RS_RadarReport.ReportTrackResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndReportTrack(result)
            Return retVal.r_DT
        End Function
        
        ''' <summary>
        ''' Unpacks two positions: 0 is the function string and 1 is the table. This matches the
        ''' order ReportTrackAsync builds.
        ''' </summary>
        Private Function OnBeginReportTrack(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFunction As String = CType(inValues(0),String)
            Dim r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable = CType(inValues(1),dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            Return Me.BeginReportTrack(v_sFunction, r_DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned table as element 0 of the results array, which is where
        ''' ReportTrackCompletedEventArgs receives it through e.Results.
        ''' </summary>
        Private Function OnEndReportTrack(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable = Me.EndReportTrack(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnReportTrackCompleted(ByVal state As Object)
            If (Not (Me.ReportTrackCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Unlike the delete operations, this passes e.Results on, so handlers get the
                ' table EndReportTrack returned. If EndReportTrack threw, e.Error is set instead.
                RaiseEvent ReportTrackCompleted(Me, New PelnoVik.RS_RadarReport.ReportTrackCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the three-argument overload with userState set to Nothing.
        ''' </summary>
        Public Sub ReportTrackAsync(ByVal v_sFunction As String, ByVal r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            Me.ReportTrackAsync(v_sFunction, r_DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ReportTrack through InvokeAsync. The table returned by the service is delivered
        ''' in the ReportTrackCompleted event rather than by updating r_DT.
        ''' </summary>
        Public Sub ReportTrackAsync(ByVal v_sFunction As String, ByVal r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable, ByVal userState As Object)
            If (Me.onBeginReportTrackDelegate Is Nothing) Then
                Me.onBeginReportTrackDelegate = AddressOf Me.OnBeginReportTrack
            End If
            If (Me.onEndReportTrackDelegate Is Nothing) Then
                Me.onEndReportTrackDelegate = AddressOf Me.OnEndReportTrack
            End If
            If (Me.onReportTrackCompletedDelegate Is Nothing) Then
                Me.onReportTrackCompletedDelegate = AddressOf Me.OnReportTrackCompleted
            End If
            ' v_sFunction at 0 and r_DT at 1, the order OnBeginReportTrack reads.
            MyBase.InvokeAsync(Me.onBeginReportTrackDelegate, New Object() {v_sFunction, r_DT}, Me.onEndReportTrackDelegate, Me.onReportTrackCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member that shares its name with the two-string public overload. It
        ''' forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRptDataDependencyList(ByVal request As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest) As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetRptDataDependencyList
            Return MyBase.Channel.GetRptDataDependencyList(request)
        End Function
        
        ''' <summary>
        ''' Blocking query keyed by report name and v_sSPName. It returns the
        ''' GetRptDataDependencyListResult field of the reply as a typed table, so a failed call
        ''' throws instead of returning.
        ''' </summary>
        Public Function GetRptDataDependencyList(ByVal v_sRptName As String, ByVal v_sSPName As String) As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest = New PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sSPName = v_sSPName
            Dim retVal As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetRptDataDependencyList(inValue)
            Return retVal.GetRptDataDependencyListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetRptDataDependencyList(ByVal request As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetRptDataDependencyList
            Return MyBase.Channel.BeginGetRptDataDependencyList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking start that fills both request fields exactly as the blocking overload does.
        ''' Pair it with EndGetRptDataDependencyList to obtain the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRptDataDependencyList(ByVal v_sRptName As String, ByVal v_sSPName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest = New PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sSPName = v_sSPName
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetRptDataDependencyList(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetRptDataDependencyList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetRptDataDependencyList
            Return MyBase.Channel.EndGetRptDataDependencyList(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and extracts the result table. This is the same field the blocking
        ''' overload returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRptDataDependencyList(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetRptDataDependencyList(result)
            Return retVal.GetRptDataDependencyListResult
        End Function
        
        ''' <summary>
        ''' Two positions, v_sRptName at 0 and v_sSPName at 1. Swapping them in
        ''' GetRptDataDependencyListAsync would send the names to the wrong request fields without
        ''' any type error, since both are strings.
        ''' </summary>
        Private Function OnBeginGetRptDataDependencyList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Dim v_sSPName As String = CType(inValues(1),String)
            Return Me.BeginGetRptDataDependencyList(v_sRptName, v_sSPName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single table becomes element 0 of e.Results for
        ''' GetRptDataDependencyListCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGetRptDataDependencyList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable = Me.EndGetRptDataDependencyList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetRptDataDependencyListCompleted only when a handler is attached, passing along
        ''' the results array together with the error, cancelled and userState values.
        ''' </summary>
        Private Sub OnGetRptDataDependencyListCompleted(ByVal state As Object)
            If (Not (Me.GetRptDataDependencyListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRptDataDependencyListCompleted(Me, New PelnoVik.RS_RadarReport.GetRptDataDependencyListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub GetRptDataDependencyListAsync(ByVal v_sRptName As String, ByVal v_sSPName As String)
            Me.GetRptDataDependencyListAsync(v_sRptName, v_sSPName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then queues the call. The names are packed in
        ''' the order the begin delegate expects.
        ''' </summary>
        Public Sub GetRptDataDependencyListAsync(ByVal v_sRptName As String, ByVal v_sSPName As String, ByVal userState As Object)
            If (Me.onBeginGetRptDataDependencyListDelegate Is Nothing) Then
                Me.onBeginGetRptDataDependencyListDelegate = AddressOf Me.OnBeginGetRptDataDependencyList
            End If
            If (Me.onEndGetRptDataDependencyListDelegate Is Nothing) Then
                Me.onEndGetRptDataDependencyListDelegate = AddressOf Me.OnEndGetRptDataDependencyList
            End If
            If (Me.onGetRptDataDependencyListCompletedDelegate Is Nothing) Then
                Me.onGetRptDataDependencyListCompletedDelegate = AddressOf Me.OnGetRptDataDependencyListCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetRptDataDependencyListDelegate, New Object() {v_sRptName, v_sSPName}, Me.onEndGetRptDataDependencyListDelegate, Me.onGetRptDataDependencyListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member for GetCollateParamSettingbyTaskID. It forwards the request
        ''' message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetCollateParamSettingbyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetCollateParamSettingbyTaskID
            Return MyBase.Channel.GetCollateParamSettingbyTaskID(request)
        End Function
        
        ''' <summary>
        ''' Blocking lookup by an integer task ID. It returns the
        ''' GetCollateParamSettingbyTaskIDResult table from the reply.
        ''' </summary>
        Public Function GetCollateParamSettingbyTaskID(ByVal v_iTaskID As Integer) As dsCALSAVOGeneral._CollateParamSettingDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest = New PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetCollateParamSettingbyTaskID(inValue)
            Return retVal.GetCollateParamSettingbyTaskIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetCollateParamSettingbyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetCollateParamSettingbyTaskID
            Return MyBase.Channel.BeginGetCollateParamSettingbyTaskID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking start by task ID. The returned IAsyncResult must go to
        ''' EndGetCollateParamSettingbyTaskID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCollateParamSettingbyTaskID(ByVal v_iTaskID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest = New PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetCollateParamSettingbyTaskID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetCollateParamSettingbyTaskID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetCollateParamSettingbyTaskID
            Return MyBase.Channel.EndGetCollateParamSettingbyTaskID(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns the typed table from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCollateParamSettingbyTaskID(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral._CollateParamSettingDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetCollateParamSettingbyTaskID(result)
            Return retVal.GetCollateParamSettingbyTaskIDResult
        End Function
        
        Private Function OnBeginGetCollateParamSettingbyTaskID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The task ID arrives boxed in the object array. CType unboxes it, so position 0 must
            ' hold an Integer. For example, GetCollateParamSettingbyTaskIDAsync(42) stores 42
            ' there, and it is read back as 42.
            Dim v_iTaskID As Integer = CType(inValues(0),Integer)
            Return Me.BeginGetCollateParamSettingbyTaskID(v_iTaskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result table as e.Results(0) for the completion handler.
        ''' </summary>
        Private Function OnEndGetCollateParamSettingbyTaskID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral._CollateParamSettingDataTable = Me.EndGetCollateParamSettingbyTaskID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the InvokeAsync completion state into
        ''' GetCollateParamSettingbyTaskIDCompletedEventArgs and raises the event when anyone has
        ''' subscribed.
        ''' </summary>
        Private Sub OnGetCollateParamSettingbyTaskIDCompleted(ByVal state As Object)
            If (Not (Me.GetCollateParamSettingbyTaskIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCollateParamSettingbyTaskIDCompleted(Me, New PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub GetCollateParamSettingbyTaskIDAsync(ByVal v_iTaskID As Integer)
            Me.GetCollateParamSettingbyTaskIDAsync(v_iTaskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates and queues the call. The integer is boxed into a one-element array
        ''' for OnBeginGetCollateParamSettingbyTaskID.
        ''' </summary>
        Public Sub GetCollateParamSettingbyTaskIDAsync(ByVal v_iTaskID As Integer, ByVal userState As Object)
            If (Me.onBeginGetCollateParamSettingbyTaskIDDelegate Is Nothing) Then
                Me.onBeginGetCollateParamSettingbyTaskIDDelegate = AddressOf Me.OnBeginGetCollateParamSettingbyTaskID
            End If
            If (Me.onEndGetCollateParamSettingbyTaskIDDelegate Is Nothing) Then
                Me.onEndGetCollateParamSettingbyTaskIDDelegate = AddressOf Me.OnEndGetCollateParamSettingbyTaskID
            End If
            If (Me.onGetCollateParamSettingbyTaskIDCompletedDelegate Is Nothing) Then
                Me.onGetCollateParamSettingbyTaskIDCompletedDelegate = AddressOf Me.OnGetCollateParamSettingbyTaskIDCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetCollateParamSettingbyTaskIDDelegate, New Object() {v_iTaskID}, Me.onEndGetCollateParamSettingbyTaskIDDelegate, Me.onGetCollateParamSettingbyTaskIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member for GetCollateParambyTaskID. It sends the request on the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetCollateParambyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest) As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetCollateParambyTaskID
            Return MyBase.Channel.GetCollateParambyTaskID(request)
        End Function
        
        ''' <summary>
        ''' Blocking lookup by task ID that returns a _CollateParamDataTable. This is a different
        ''' table type from the one GetCollateParamSettingbyTaskID returns for the same kind of ID.
        ''' </summary>
        Public Function GetCollateParambyTaskID(ByVal v_iTaskID As Integer) As dsCALSAVOGeneral._CollateParamDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest = New PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetCollateParambyTaskID(inValue)
            Return retVal.GetCollateParambyTaskIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetCollateParambyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetCollateParambyTaskID
            Return MyBase.Channel.BeginGetCollateParambyTaskID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from v_iTaskID and starts the channel call. The callback and
        ''' asyncState are passed through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCollateParambyTaskID(ByVal v_iTaskID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest = New PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetCollateParambyTaskID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the channel's asynchronous call and returns the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetCollateParambyTaskID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetCollateParambyTaskID
            Return MyBase.Channel.EndGetCollateParambyTaskID(result)
        End Function
        
        ''' <summary>
        ''' Completes a BeginGetCollateParambyTaskID call on this client and returns the result
        ''' table from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCollateParambyTaskID(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral._CollateParamDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetCollateParambyTaskID(result)
            Return retVal.GetCollateParambyTaskIDResult
        End Function
        
    End Class
    
End Namespace
