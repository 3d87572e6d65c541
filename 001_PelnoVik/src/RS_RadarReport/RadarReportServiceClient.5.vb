' Proxy-side client for a report service, built on the WCF ClientBase, covering report wizard
' records (insert, delete, lookup), the report wizard tree (with and without a user filter) and
' support data export. Each operation is offered several ways. A request-message method forwards
' to MyBase.Channel. A convenience overload builds the request from plain arguments and unwraps
' one field of the response. A Begin/End pair gives the IAsyncResult pattern. An event-based
' *Async method runs through private OnBegin/OnEnd/On*Completed adapters held in lazily created
' delegate fields. Convenience overloads always reach the channel by casting Me to
' IRadarReportService, so every call ends in the Implements method for that operation.
Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Starts the event-based GetConnectionInfo call with no input values, so the begin adapter
        ''' receives Nothing as its inValues array. The outcome arrives later through the completed
        ''' delegate, not as a return value.
        ''' </summary>
        Public Overloads Sub GetConnectionInfoAsync(ByVal userState As Object)
            ' Each of the three delegate fields is created on first use and then reused, so later
            ' *Async calls pass the same delegate instances to InvokeAsync. The same lazy set-up
            ' is repeated for every operation below.
            If (Me.onBeginGetConnectionInfoDelegate Is Nothing) Then
                Me.onBeginGetConnectionInfoDelegate = AddressOf Me.OnBeginGetConnectionInfo
            End If
            If (Me.onEndGetConnectionInfoDelegate Is Nothing) Then
                Me.onEndGetConnectionInfoDelegate = AddressOf Me.OnEndGetConnectionInfo
            End If
            If (Me.onGetConnectionInfoCompletedDelegate Is Nothing) Then
                Me.onGetConnectionInfoCompletedDelegate = AddressOf Me.OnGetConnectionInfoCompleted
            End If
            ' InvokeAsync calls the begin delegate with the given inValues, then calls the end
            ' delegate when the call finishes. It then invokes the completed delegate with an
            ' InvokeAsyncCompletedEventArgs carrying the end delegate's array as Results, plus
            ' Error, Cancelled and userState.
            MyBase.InvokeAsync(Me.onBeginGetConnectionInfoDelegate, Nothing, Me.onEndGetConnectionInfoDelegate, Me.onGetConnectionInfoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's request-message operation by handing the whole request to the
        ''' channel unchanged. The convenience overload below reaches this method through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest) As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.InsertReportWizardRecord
            Return MyBase.Channel.InsertReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience form: copies all eleven arguments into a new request and sends
        ''' it. Only sRepPath is read back from the response. sRepPath is ByRef and serves as both
        ''' input and output: a value of "a" goes out in the request, and if the response carries
        ''' "b", the caller's variable holds "b" afterwards.
        ''' </summary>
        Public Sub InsertReportWizardRecord(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByRef sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Dim inValue As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest = New PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest()
            inValue.sRepID = sRepID
            inValue.sRepDesc = sRepDesc
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            inValue.sRepPath = sRepPath
            inValue.sSubSearch = sSubSearch
            inValue.sVisible = sVisible
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            ' The cast to IRadarReportService routes the call to the interface-implementing method
            ' above, which then forwards to MyBase.Channel.
            Dim retVal As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).InsertReportWizardRecord(inValue)
            ' Overwrites the caller's sRepPath with the server's value, even when the server sends
            ' back the same or an empty value.
            sRepPath = retVal.sRepPath
        End Sub
        
        ''' <summary>
        ''' Begin half of the request-message asynchronous form. The caller must pass the returned
        ''' IAsyncResult to the matching End method to get the response or any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginInsertReportWizardRecord
            Return MyBase.Channel.BeginInsertReportWizardRecord(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form taking plain arguments. Unlike the synchronous overload, sRepPath is ByVal
        ''' here, and its returned value is only available from EndInsertReportWizardRecord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertReportWizardRecord(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest = New PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest()
            inValue.sRepID = sRepID
            inValue.sRepDesc = sRepDesc
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            inValue.sRepPath = sRepPath
            inValue.sSubSearch = sSubSearch
            inValue.sVisible = sVisible
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            ' Goes through the interface so the call reaches the Implements Begin method and then
            ' the channel, with callback and asyncState passed along untouched.
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginInsertReportWizardRecord(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the contract's End operation under a different name. The public
        ''' EndInsertReportWizardRecord below has the same IAsyncResult parameter but returns a
        ''' String, and Visual Basic cannot overload on return type alone. The Implements clause
        ''' binds this method to the interface regardless of its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndInsertReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndInsertReportWizardRecord
            Return MyBase.Channel.EndInsertReportWizardRecord(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginInsertReportWizardRecord overload and returns
        ''' only the response's sRepPath. Any service fault surfaces here, when the response is
        ''' retrieved.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInsertReportWizardRecord(ByVal result As System.IAsyncResult) As String
            Dim retVal As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndInsertReportWizardRecord(result)
            Return retVal.sRepPath
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. It unpacks the object array built in
        ''' InsertReportWizardRecordAsync purely by position: index 0 is sRepID, 6 is sRepPath, 9 is
        ''' KeyinDate and 10 is KeyInBy. Reordering either side without the other silently mixes up
        ''' fields or fails the casts.
        ''' </summary>
        Private Function OnBeginInsertReportWizardRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim sRepID As String = CType(inValues(0),String)
            Dim sRepDesc As String = CType(inValues(1),String)
            Dim sCaption As String = CType(inValues(2),String)
            Dim sCtlType As String = CType(inValues(3),String)
            Dim sDefValue As String = CType(inValues(4),String)
            Dim sParamName As String = CType(inValues(5),String)
            Dim sRepPath As String = CType(inValues(6),String)
            Dim sSubSearch As String = CType(inValues(7),String)
            Dim sVisible As String = CType(inValues(8),String)
            ' The only non-string slot in the array. It holds a boxed Date because
            ' InsertReportWizardRecordAsync always puts its Date parameter at index 9.
            Dim KeyinDate As Date = CType(inValues(9),Date)
            Dim KeyInBy As String = CType(inValues(10),String)
            Return Me.BeginInsertReportWizardRecord(sRepID, sRepDesc, sCaption, sCtlType, sDefValue, sParamName, sRepPath, sSubSearch, sVisible, KeyinDate, KeyInBy, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter: wraps the single returned path in a one-element array. That array becomes
        ''' e.Results, and the completed event args are built from it.
        ''' </summary>
        Private Function OnEndInsertReportWizardRecord(ByVal result As System.IAsyncResult) As Object()
            Dim sRepPath As String = Me.EndInsertReportWizardRecord(result)
            Return New Object() {sRepPath}
        End Function
        
        ''' <summary>
        ''' Completed adapter. Its state argument is the InvokeAsyncCompletedEventArgs produced by
        ''' InvokeAsync, and it turns that into the operation-specific event args.
        ''' </summary>
        Private Sub OnInsertReportWizardRecordCompleted(ByVal state As Object)
            ' InsertReportWizardRecordCompletedEvent is the backing field Visual Basic creates for
            ' the event. Testing it for Nothing skips building event args when no handler is
            ' attached, so the result is then dropped without notice.
            If (Not (Me.InsertReportWizardRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Passes the Results array from the end adapter, so the event args can expose the
                ' returned path. Error, Cancelled and UserState are copied as they stand, so a
                ' failed call reaches handlers through Error rather than as a thrown exception.
                RaiseEvent InsertReportWizardRecordCompleted(Me, New PelnoVik.RS_RadarReport.InsertReportWizardRecordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts the insert with a Nothing userState, so handlers cannot tell calls
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub InsertReportWizardRecordAsync(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Me.InsertReportWizardRecordAsync(sRepID, sRepDesc, sCaption, sCtlType, sDefValue, sParamName, sRepPath, sSubSearch, sVisible, KeyinDate, KeyInBy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based insert. It returns at once, and the outcome, including the server's
        ''' sRepPath, is delivered only through the InsertReportWizardRecordCompleted event.
        ''' </summary>
        Public Overloads Sub InsertReportWizardRecordAsync(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal userState As Object)
            If (Me.onBeginInsertReportWizardRecordDelegate Is Nothing) Then
                Me.onBeginInsertReportWizardRecordDelegate = AddressOf Me.OnBeginInsertReportWizardRecord
            End If
            If (Me.onEndInsertReportWizardRecordDelegate Is Nothing) Then
                Me.onEndInsertReportWizardRecordDelegate = AddressOf Me.OnEndInsertReportWizardRecord
            End If
            If (Me.onInsertReportWizardRecordCompletedDelegate Is Nothing) Then
                Me.onInsertReportWizardRecordCompletedDelegate = AddressOf Me.OnInsertReportWizardRecordCompleted
            End If
            ' The array order here is the contract that OnBeginInsertReportWizardRecord reads by
            ' index. KeyinDate is boxed into slot 9.
            MyBase.InvokeAsync(Me.onBeginInsertReportWizardRecordDelegate, New Object() {sRepID, sRepDesc, sCaption, sCtlType, sDefValue, sParamName, sRepPath, sSubSearch, sVisible, KeyinDate, KeyInBy}, Me.onEndInsertReportWizardRecordDelegate, Me.onInsertReportWizardRecordCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Renamed Implements method for the delete operation. Callers reach it through the
        ''' interface cast in the convenience overloads below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest) As PelnoVik.RS_RadarReport.DeleteReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteReportWizardRecord
            Return MyBase.Channel.DeleteReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Synchronous delete by report ID. The response object is discarded, so only a thrown
        ''' exception signals failure.
        ''' </summary>
        Public Sub DeleteReportWizardRecord(ByVal sRepID As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest = New PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest()
            inValue.sRepID = sRepID
            CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).DeleteReportWizardRecord(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginDeleteReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteReportWizardRecord
            Return MyBase.Channel.BeginDeleteReportWizardRecord(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form taking just the report ID. Pair it with EndDeleteReportWizardRecord to finish
        ''' the call and surface any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteReportWizardRecord(ByVal sRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest = New PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest()
            inValue.sRepID = sRepID
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteReportWizardRecord(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the contract's End operation under a renamed identifier, because the public
        ''' EndDeleteReportWizardRecord below takes the same IAsyncResult parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndDeleteReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteReportWizardRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteReportWizardRecord
            Return MyBase.Channel.EndDeleteReportWizardRecord(result)
        End Function
        
        ''' <summary>
        ''' Completes the delete and discards the response message. Its only effect for the caller
        ''' is to throw if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteReportWizardRecord(ByVal result As System.IAsyncResult)
            CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteReportWizardRecord(result)
        End Sub
        
        ''' <summary>
        ''' Reads the single report ID from slot 0 of the array built in
        ''' DeleteReportWizardRecordAsync.
        ''' </summary>
        Private Function OnBeginDeleteReportWizardRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim sRepID As String = CType(inValues(0),String)
            Return Me.BeginDeleteReportWizardRecord(sRepID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the delete yields no value. InvokeAsync therefore hands the
        ''' completed adapter a Results of Nothing, which the adapter never reads.
        ''' </summary>
        Private Function OnEndDeleteReportWizardRecord(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteReportWizardRecord(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Unlike the other completed adapters, this one raises a plain AsyncCompletedEventArgs
        ''' without Results, since no value comes back from a delete.
        ''' </summary>
        Private Sub OnDeleteReportWizardRecordCompleted(ByVal state As Object)
            If (Not (Me.DeleteReportWizardRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteReportWizardRecordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the delete with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DeleteReportWizardRecordAsync(ByVal sRepID As String)
            Me.DeleteReportWizardRecordAsync(sRepID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete. The outcome is reported only through
        ''' DeleteReportWizardRecordCompleted, and only if a handler is attached when the call
        ''' finishes.
        ''' </summary>
        Public Overloads Sub DeleteReportWizardRecordAsync(ByVal sRepID As String, ByVal userState As Object)
            If (Me.onBeginDeleteReportWizardRecordDelegate Is Nothing) Then
                Me.onBeginDeleteReportWizardRecordDelegate = AddressOf Me.OnBeginDeleteReportWizardRecord
            End If
            If (Me.onEndDeleteReportWizardRecordDelegate Is Nothing) Then
                Me.onEndDeleteReportWizardRecordDelegate = AddressOf Me.OnEndDeleteReportWizardRecord
            End If
            If (Me.onDeleteReportWizardRecordCompletedDelegate Is Nothing) Then
                Me.onDeleteReportWizardRecordCompletedDelegate = AddressOf Me.OnDeleteReportWizardRecordCompleted
            End If
            ' Slot 0 holds sRepID, matching what OnBeginDeleteReportWizardRecord reads.
            MyBase.InvokeAsync(Me.onBeginDeleteReportWizardRecordDelegate, New Object() {sRepID}, Me.onEndDeleteReportWizardRecordDelegate, Me.onDeleteReportWizardRecordCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message lookup, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepWizardLookUp(ByVal request As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest) As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetRepWizardLookUp
            Return MyBase.Channel.GetRepWizardLookUp(request)
        End Function
        
        ''' <summary>
        ''' Sends qRepID and v_sSelectTop as given, with no checks on either value. It returns only
        ''' the typed data table from the response.
        ''' </summary>
        Public Function GetRepWizardLookUp(ByVal qRepID As String, ByVal v_sSelectTop As String) As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest = New PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest()
            inValue.qRepID = qRepID
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetRepWizardLookUp(inValue)
            Return retVal.GetRepWizardLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRepWizardLookUp(ByVal request As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetRepWizardLookUp
            Return MyBase.Channel.BeginGetRepWizardLookUp(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form of the lookup taking the two plain strings. EndGetRepWizardLookUp returns the
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRepWizardLookUp(ByVal qRepID As String, ByVal v_sSelectTop As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest = New PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest()
            inValue.qRepID = qRepID
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetRepWizardLookUp(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed Implements End method, so that the public EndGetRepWizardLookUp can return the
        ''' table type with the same parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetRepWizardLookUp(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetRepWizardLookUp
            Return MyBase.Channel.EndGetRepWizardLookUp(result)
        End Function
        
        ''' <summary>
        ''' Finishes the lookup and unwraps GetRepWizardLookUpResult from the response. Faults are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRepWizardLookUp(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetRepWizardLookUp(result)
            Return retVal.GetRepWizardLookUpResult
        End Function
        
        ''' <summary>
        ''' Slot 0 is qRepID and slot 1 is v_sSelectTop, in the order GetRepWizardLookUpAsync builds
        ''' the array.
        ''' </summary>
        Private Function OnBeginGetRepWizardLookUp(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim qRepID As String = CType(inValues(0),String)
            Dim v_sSelectTop As String = CType(inValues(1),String)
            Return Me.BeginGetRepWizardLookUp(qRepID, v_sSelectTop, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned table as the single entry of the results array used by the completed
        ''' event args.
        ''' </summary>
        Private Function OnEndGetRepWizardLookUp(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable = Me.EndGetRepWizardLookUp(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetRepWizardLookUpCompleted with the results array, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetRepWizardLookUpCompleted(ByVal state As Object)
            If (Not (Me.GetRepWizardLookUpCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRepWizardLookUpCompleted(Me, New PelnoVik.RS_RadarReport.GetRepWizardLookUpCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the lookup with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetRepWizardLookUpAsync(ByVal qRepID As String, ByVal v_sSelectTop As String)
            Me.GetRepWizardLookUpAsync(qRepID, v_sSelectTop, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based lookup. Its result table is delivered through the
        ''' GetRepWizardLookUpCompleted event.
        ''' </summary>
        Public Overloads Sub GetRepWizardLookUpAsync(ByVal qRepID As String, ByVal v_sSelectTop As String, ByVal userState As Object)
            If (Me.onBeginGetRepWizardLookUpDelegate Is Nothing) Then
                Me.onBeginGetRepWizardLookUpDelegate = AddressOf Me.OnBeginGetRepWizardLookUp
            End If
            If (Me.onEndGetRepWizardLookUpDelegate Is Nothing) Then
                Me.onEndGetRepWizardLookUpDelegate = AddressOf Me.OnEndGetRepWizardLookUp
            End If
            If (Me.onGetRepWizardLookUpCompletedDelegate Is Nothing) Then
                Me.onGetRepWizardLookUpCompletedDelegate = AddressOf Me.OnGetRepWizardLookUpCompleted
            End If
            ' The two-element array order must match the indexes read in
            ' OnBeginGetRepWizardLookUp.
            MyBase.InvokeAsync(Me.onBeginGetRepWizardLookUpDelegate, New Object() {qRepID, v_sSelectTop}, Me.onEndGetRepWizardLookUpDelegate, Me.onGetRepWizardLookUpCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the tree query, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportWizardTree(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest) As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportWizardTree
            Return MyBase.Channel.GetReportWizardTree(request)
        End Function
        
        ''' <summary>
        ''' The tree query takes no arguments, so an empty request is sent and only
        ''' GetReportWizardTreeResult is returned.
        ''' </summary>
        Public Function GetReportWizardTree() As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest = New PelnoVik.RS_RadarReport.GetReportWizardTreeRequest()
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetReportWizardTree(inValue)
            Return retVal.GetReportWizardTreeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportWizardTree(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportWizardTree
            Return MyBase.Channel.BeginGetReportWizardTree(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportWizardTree(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds an empty request. No fields are set because the operation takes no
            ' parameters.
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest = New PelnoVik.RS_RadarReport.GetReportWizardTreeRequest()
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportWizardTree(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetReportWizardTree(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportWizardTree
            Return MyBase.Channel.EndGetReportWizardTree(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReportWizardTree(ByVal result As System.IAsyncResult) As dsClReportWizard._ReportWizardTreeDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportWizardTree(result)
            Return retVal.GetReportWizardTreeResult
        End Function
        
        ''' <summary>
        ''' Ignores inValues, which is Nothing here because GetReportWizardTreeAsync passes no input
        ''' array.
        ''' </summary>
        Private Function OnBeginGetReportWizardTree(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetReportWizardTree(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the tree table in a one-element results array for the completed event args.
        ''' </summary>
        Private Function OnEndGetReportWizardTree(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsClReportWizard._ReportWizardTreeDataTable = Me.EndGetReportWizardTree(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetReportWizardTreeCompleted with the results array when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetReportWizardTreeCompleted(ByVal state As Object)
            If (Not (Me.GetReportWizardTreeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReportWizardTreeCompleted(Me, New PelnoVik.RS_RadarReport.GetReportWizardTreeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetReportWizardTreeAsync()
            Me.GetReportWizardTreeAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based tree query. The table arrives only through GetReportWizardTreeCompleted.
        ''' </summary>
        Public Overloads Sub GetReportWizardTreeAsync(ByVal userState As Object)
            If (Me.onBeginGetReportWizardTreeDelegate Is Nothing) Then
                Me.onBeginGetReportWizardTreeDelegate = AddressOf Me.OnBeginGetReportWizardTree
            End If
            If (Me.onEndGetReportWizardTreeDelegate Is Nothing) Then
                Me.onEndGetReportWizardTreeDelegate = AddressOf Me.OnEndGetReportWizardTree
            End If
            If (Me.onGetReportWizardTreeCompletedDelegate Is Nothing) Then
                Me.onGetReportWizardTreeCompletedDelegate = AddressOf Me.OnGetReportWizardTreeCompleted
            End If
            ' Passes Nothing as inValues, which is fine only because OnBeginGetReportWizardTree
            ' never reads them.
            MyBase.InvokeAsync(Me.onBeginGetReportWizardTreeDelegate, Nothing, Me.onEndGetReportWizardTreeDelegate, Me.onGetReportWizardTreeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the per-user tree operation under a renamed identifier, forwarding the
        ''' request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportWizardTreeWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest) As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportWizardTreeWithPermission
            Return MyBase.Channel.GetReportWizardTreeWithPermission(request)
        End Function
        
        ''' <summary>
        ''' Same tree table type as GetReportWizardTree, but the request carries userId, so the
        ''' service can return a different set of rows for each user.
        ''' </summary>
        Public Function GetReportWizardTreeWithPermission(ByVal userId As String) As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest = New PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest()
            inValue.userId = userId
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).GetReportWizardTreeWithPermission(inValue)
            Return retVal.GetReportWizardTreeWithPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetReportWizardTreeWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportWizardTreeWithPermission
            Return MyBase.Channel.BeginGetReportWizardTreeWithPermission(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form taking userId. Finish it with EndGetReportWizardTreeWithPermission.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportWizardTreeWithPermission(ByVal userId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest = New PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest()
            inValue.userId = userId
            Return CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportWizardTreeWithPermission(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetReportWizardTreeWithPermission(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportWizardTreeWithPermission
            Return MyBase.Channel.EndGetReportWizardTreeWithPermission(result)
        End Function
        
        ''' <summary>
        ''' Unwraps GetReportWizardTreeWithPermissionResult. Faults from the call are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReportWizardTreeWithPermission(ByVal result As System.IAsyncResult) As dsClReportWizard._ReportWizardTreeDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportWizardTreeWithPermission(result)
            Return retVal.GetReportWizardTreeWithPermissionResult
        End Function
        
        ''' <summary>
        ''' Reads userId from slot 0, the only entry placed by
        ''' GetReportWizardTreeWithPermissionAsync.
        ''' </summary>
        Private Function OnBeginGetReportWizardTreeWithPermission(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim userId As String = CType(inValues(0),String)
            Return Me.BeginGetReportWizardTreeWithPermission(userId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the filtered tree table as the single results entry.
        ''' </summary>
        Private Function OnEndGetReportWizardTreeWithPermission(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsClReportWizard._ReportWizardTreeDataTable = Me.EndGetReportWizardTreeWithPermission(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetReportWizardTreeWithPermissionCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetReportWizardTreeWithPermissionCompleted(ByVal state As Object)
            If (Not (Me.GetReportWizardTreeWithPermissionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReportWizardTreeWithPermissionCompleted(Me, New PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the per-user tree query with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetReportWizardTreeWithPermissionAsync(ByVal userId As String)
            Me.GetReportWizardTreeWithPermissionAsync(userId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based per-user tree query. Its delegates are cached separately from the plain tree
        ''' query's delegates.
        ''' </summary>
        Public Overloads Sub GetReportWizardTreeWithPermissionAsync(ByVal userId As String, ByVal userState As Object)
            If (Me.onBeginGetReportWizardTreeWithPermissionDelegate Is Nothing) Then
                Me.onBeginGetReportWizardTreeWithPermissionDelegate = AddressOf Me.OnBeginGetReportWizardTreeWithPermission
            End If
            If (Me.onEndGetReportWizardTreeWithPermissionDelegate Is Nothing) Then
                Me.onEndGetReportWizardTreeWithPermissionDelegate = AddressOf Me.OnEndGetReportWizardTreeWithPermission
            End If
            If (Me.onGetReportWizardTreeWithPermissionCompletedDelegate Is Nothing) Then
                Me.onGetReportWizardTreeWithPermissionCompletedDelegate = AddressOf Me.OnGetReportWizardTreeWithPermissionCompleted
            End If
            ' A single-element array holding userId, matching the index read by the begin adapter.
            MyBase.InvokeAsync(Me.onBeginGetReportWizardTreeWithPermissionDelegate, New Object() {userId}, Me.onEndGetReportWizardTreeWithPermissionDelegate, Me.onGetReportWizardTreeWithPermissionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message export, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExportSupportData(ByVal request As PelnoVik.RS_RadarReport.ExportSupportDataRequest) As PelnoVik.RS_RadarReport.ExportSupportDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.ExportSupportData
            Return MyBase.Channel.ExportSupportData(request)
        End Function
        
        ''' <summary>
        ''' Copies the fund code, date range and company ID into the request and returns an untyped
        ''' DataSet. No check is made that v_dtDateFrom comes before v_dtDateTo.
        ''' </summary>
        Public Function ExportSupportData(ByVal v_sFundCode As String, ByVal v_dtDateFrom As Date, ByVal v_dtDateTo As Date, ByVal v_sCompanyID As String) As System.Data.DataSet
            Dim inValue As PelnoVik.RS_RadarReport.ExportSupportDataRequest = New PelnoVik.RS_RadarReport.ExportSupportDataRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDateFrom = v_dtDateFrom
            inValue.v_dtDateTo = v_dtDateTo
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_RadarReport.ExportSupportDataResponse = CType(Me, PelnoVik.RS_RadarReport.IRadarReportService).ExportSupportData(inValue)
            Return retVal.ExportSupportDataResult
        End Function
        
        ''' <summary>
        ''' Begin half of the request-message export. The caller keeps the IAsyncResult to complete
        ''' the call later.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginExportSupportData(ByVal request As PelnoVik.RS_RadarReport.ExportSupportDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginExportSupportData
            Return MyBase.Channel.BeginExportSupportData(request, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
