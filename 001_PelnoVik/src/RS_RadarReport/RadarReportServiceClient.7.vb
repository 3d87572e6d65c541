' Wraps the IRadarReportService contract over ClientBase so callers can read report types, update
' a report type, create, fetch or delete report templates, and save a user-defined report file.
' Each operation comes in up to four forms. An explicit interface member hands a request message
' to MyBase.Channel. A plain method packs loose string arguments into that request message and
' calls back through the interface. There is also a Begin/End pair for the IAsyncResult pattern,
' and an XxxAsync method with a Completed event. The Async form runs through
' ClientBase.InvokeAsync, which calls an OnBegin delegate that unpacks an Object array by
' position, an OnEnd delegate that repacks the result, and an OnCompleted delegate that raises the
' event; these delegates are cached in fields on first use.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ComponentModel


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Explicit interface implementation under a different name, so it runs only when called
        ''' through IRadarReportService. It passes the request message straight to the channel proxy
        ''' and returns its response untouched. The synchronous String overload below reaches the
        ''' channel only through this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetReportType(ByVal request As PelnoVik.RS_RadarReport.GetReportTypeRequest) As PelnoVik.RS_RadarReport.GetReportTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportType
            Return MyBase.Channel.GetReportType(request)
        End Function
        
        ''' <summary>
        ''' Builds the request message from the single type code, sends it synchronously and unwraps
        ''' GetReportTypeResult, so callers get the typed table rather than the response envelope.
        ''' The call blocks until the service replies, and a fault or communication error surfaces
        ''' here as an exception. A Nothing v_sRptType is passed through unchanged; the client does
        ''' no checking.
        ''' </summary>
        Function GetReportType(ByVal v_sRptType As String) As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportTypeRequest = New PelnoVik.RS_RadarReport.GetReportTypeRequest()
            inValue.v_sRptType = v_sRptType
            ' The cast is needed because the implementing member carries a prefixed name. With
            ' Option Strict, no GetReportType overload on the class itself accepts a
            ' GetReportTypeRequest, so calling through the interface is what routes to the
            ' explicit implementation.
            Dim retVal As PelnoVik.RS_RadarReport.GetReportTypeResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetReportType(inValue)
            Return retVal.GetReportTypeResult
        End Function
        
        ''' <summary>
        ''' Starts the asynchronous channel call for the IAsyncResult pattern. The callback fires
        ''' when the reply arrives, and asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetReportType(ByVal request As PelnoVik.RS_RadarReport.GetReportTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportType
            Return MyBase.Channel.BeginGetReportType(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the request the same way as the synchronous overload but returns at once. The
        ''' caller must pass the returned IAsyncResult to EndGetReportType on this same client to
        ''' get the table. OnBeginGetReportType also uses this method as its target in the
        ''' event-based path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetReportType(ByVal v_sRptType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReportTypeRequest = New PelnoVik.RS_RadarReport.GetReportTypeRequest()
            inValue.v_sRptType = v_sRptType
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportType(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call started by the matching Begin. It blocks if the reply has not
        ''' yet arrived and rethrows any fault from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetReportType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportType
            Return MyBase.Channel.EndGetReportType(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the typed table from the response, mirroring the synchronous overload.
        ''' OnEndGetReportType calls this, so in the event-based path an exception thrown here is
        ''' reported as the Error of GetReportTypeCompleted rather than reaching the caller of
        ''' GetReportTypeAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetReportType(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportTypeResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportType(result)
            Return retVal.GetReportTypeResult
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync that recovers the arguments from the Object array in the order
        ''' GetReportTypeAsync stored them, here only index 0, and then starts the call. CType to
        ''' String turns a Nothing element back into a Nothing string; a non-string element would
        ''' throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginGetReportType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptType As String = CType(inValues(0),String)
            Return Me.BeginGetReportType(v_sRptType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array, which InvokeAsync hands to the completed
        ''' callback as e.Results. GetReportTypeCompletedEventArgs receives that array, so the table
        ''' sits at Results(0).
        ''' </summary>
        Private Function OnEndGetReportType(ByVal result As System.IAsyncResult) As Object()
            Dim results As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable = Me.EndGetReportType(result)
            Return New Object() {results}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync reports completion, with state holding the base class's
        ''' InvokeAsyncCompletedEventArgs. It skips building arguments when no handler is attached.
        ''' Otherwise it copies the results, error, cancellation flag and user state into the
        ''' operation-specific event arguments.
        ''' </summary>
        Private Sub OnGetReportTypeCompleted(ByVal state As Object)
            If (Not (Me.GetReportTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReportTypeCompleted(Me, New PelnoVik.RS_RadarReport.GetReportTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so handlers see UserState as Nothing.
        ''' </summary>
        Public Overloads Sub GetReportTypeAsync(ByVal v_sRptType As String)
            Me.GetReportTypeAsync(v_sRptType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates each of the three adapter delegates once per client and reuses them on later
        ''' calls. The method returns before the reply arrives, so the outcome comes only through
        ''' GetReportTypeCompleted; userState lets a handler tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub GetReportTypeAsync(ByVal v_sRptType As String, ByVal userState As Object)
            If (Me.onBeginGetReportTypeDelegate Is Nothing) Then
                Me.onBeginGetReportTypeDelegate = AddressOf Me.OnBeginGetReportType
            End If
            If (Me.onEndGetReportTypeDelegate Is Nothing) Then
                Me.onEndGetReportTypeDelegate = AddressOf Me.OnEndGetReportType
            End If
            If (Me.onGetReportTypeCompletedDelegate Is Nothing) Then
                Me.onGetReportTypeCompletedDelegate = AddressOf Me.OnGetReportTypeCompleted
            End If
            ' The argument array puts v_sRptType at index 0, which is where OnBeginGetReportType
            ' reads it, so adding a parameter means changing both places together. InvokeAsync
            ' captures the caller's synchronization context, so the Completed event is raised
            ' there, for example on a UI thread.
            MyBase.InvokeAsync(Me.onBeginGetReportTypeDelegate, New Object() {v_sRptType}, Me.onEndGetReportTypeDelegate, Me.onGetReportTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the update operation. Unlike the get operations, it keeps the
        ''' interface member's own name. The String overload below differs only by parameter list,
        ''' so overload resolution picks this one for an UpdateRptTypeRequest argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRptType(ByVal request As PelnoVik.RS_RadarReport.UpdateRptTypeRequest) As PelnoVik.RS_RadarReport.UpdateRptTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.UpdateRptType
            Return MyBase.Channel.UpdateRptType(request)
        End Function
        
        ''' <summary>
        ''' Sends the type code, description and associate in one request and discards the response,
        ''' since the caller gets no data back. A failure shows up only as an exception.
        ''' </summary>
        Sub UpdateRptType(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            Dim inValue As PelnoVik.RS_RadarReport.UpdateRptTypeRequest = New PelnoVik.RS_RadarReport.UpdateRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            inValue.v_sDesc = v_sDesc
            inValue.v_sAssociate = v_sAssociate
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).UpdateRptType(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the asynchronous update through the channel. No value is exposed, so the End call
        ''' serves to observe completion and errors.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateRptType(ByVal request As PelnoVik.RS_RadarReport.UpdateRptTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginUpdateRptType
            Return MyBase.Channel.BeginUpdateRptType(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the three strings the same way as the synchronous update and starts the call. Pair
        ''' it with EndUpdateRptType to learn whether the update succeeded.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateRptType(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateRptTypeRequest = New PelnoVik.RS_RadarReport.UpdateRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            inValue.v_sDesc = v_sDesc
            inValue.v_sAssociate = v_sAssociate
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginUpdateRptType(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the channel-level update call and returns the response envelope unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndUpdateRptType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateRptTypeResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndUpdateRptType
            Return MyBase.Channel.EndUpdateRptType(result)
        End Function
        
        ''' <summary>
        ''' Completes the update and drops the response. Call it even though it returns no value,
        ''' because it is where a fault from the service is rethrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndUpdateRptType(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndUpdateRptType(result)
        End Sub
        
        ''' <summary>
        ''' Reads three arguments by position, matching the array built in UpdateRptTypeAsync: index
        ''' 0 is the type code, 1 the description and 2 the associate. Swapping two entries there
        ''' would send the description as the type code without any error.
        ''' </summary>
        Private Function OnBeginUpdateRptType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptType As String = CType(inValues(0),String)
            Dim v_sDesc As String = CType(inValues(1),String)
            Dim v_sAssociate As String = CType(inValues(2),String)
            Return Me.BeginUpdateRptType(v_sRptType, v_sDesc, v_sAssociate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing rather than an array because the update yields no value, and the
        ''' completed callback below never reads e.Results.
        ''' </summary>
        Private Function OnEndUpdateRptType(ByVal result As System.IAsyncResult) As Object()
            Me.EndUpdateRptType(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises UpdateRptTypeCompleted with the plain AsyncCompletedEventArgs, since there is no
        ''' result to carry. Handlers should check e.Error before treating the update as done.
        ''' </summary>
        Private Sub OnUpdateRptTypeCompleted(ByVal state As Object)
            If (Not (Me.UpdateRptTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateRptTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the update with no user state.
        ''' </summary>
        Public Overloads Sub UpdateRptTypeAsync(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            Me.UpdateRptTypeAsync(v_sRptType, v_sDesc, v_sAssociate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate setup as the other Async methods, keyed to the update
        ''' adapters. The array {v_sRptType, v_sDesc, v_sAssociate} must keep this order for
        ''' OnBeginUpdateRptType.
        ''' </summary>
        Public Overloads Sub UpdateRptTypeAsync(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String, ByVal userState As Object)
            If (Me.onBeginUpdateRptTypeDelegate Is Nothing) Then
                Me.onBeginUpdateRptTypeDelegate = AddressOf Me.OnBeginUpdateRptType
            End If
            If (Me.onEndUpdateRptTypeDelegate Is Nothing) Then
                Me.onEndUpdateRptTypeDelegate = AddressOf Me.OnEndUpdateRptType
            End If
            If (Me.onUpdateRptTypeCompletedDelegate Is Nothing) Then
                Me.onUpdateRptTypeCompletedDelegate = AddressOf Me.OnUpdateRptTypeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUpdateRptTypeDelegate, New Object() {v_sRptType, v_sDesc, v_sAssociate}, Me.onEndUpdateRptTypeDelegate, Me.onUpdateRptTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation for template creation that forwards the request message to the
        ''' channel. The eleven-string overload below shares the name and differs only by parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateRptTemplate(ByVal request As PelnoVik.RS_RadarReport.CreateRptTemplateRequest) As PelnoVik.RS_RadarReport.CreateRptTemplateResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.CreateRptTemplate
            Return MyBase.Channel.CreateRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Copies all eleven strings onto the request message one for one, then sends it
        ''' synchronously and discards the response. Arguments left as Nothing are sent as they are;
        ''' nothing here checks that the table name, procedure or file content are present. The
        ''' content goes as a String, not a stream.
        ''' </summary>
        Sub CreateRptTemplate(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            Dim inValue As PelnoVik.RS_RadarReport.CreateRptTemplateRequest = New PelnoVik.RS_RadarReport.CreateRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sRptType = v_sRptType
            inValue.v_sRptTitle = v_sRptTitle
            inValue.v_sTableName = v_sTableName
            inValue.v_sProc = v_sProc
            inValue.v_sParam = v_sParam
            inValue.v_sDisplay = v_sDisplay
            inValue.v_sOperator = v_sOperator
            inValue.v_sVal = v_sVal
            inValue.v_sLink = v_sLink
            inValue.v_sFileStream = v_sFileStream
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).CreateRptTemplate(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the channel call for template creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCreateRptTemplate(ByVal request As PelnoVik.RS_RadarReport.CreateRptTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginCreateRptTemplate
            Return MyBase.Channel.BeginCreateRptTemplate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the eleven-argument creation. The IAsyncResult it returns must be
        ''' passed to EndCreateRptTemplate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCreateRptTemplate(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.CreateRptTemplateRequest = New PelnoVik.RS_RadarReport.CreateRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sRptType = v_sRptType
            inValue.v_sRptTitle = v_sRptTitle
            inValue.v_sTableName = v_sTableName
            inValue.v_sProc = v_sProc
            inValue.v_sParam = v_sParam
            inValue.v_sDisplay = v_sDisplay
            inValue.v_sOperator = v_sOperator
            inValue.v_sVal = v_sVal
            inValue.v_sLink = v_sLink
            inValue.v_sFileStream = v_sFileStream
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginCreateRptTemplate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call for template creation and returns the response envelope.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndCreateRptTemplate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.CreateRptTemplateResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndCreateRptTemplate
            Return MyBase.Channel.EndCreateRptTemplate(result)
        End Function
        
        ''' <summary>
        ''' Finishes creation and rethrows any fault. There is no result to return.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndCreateRptTemplate(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndCreateRptTemplate(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks positions 0 through 10 in the order CreateRptTemplateAsync lists them; for
        ''' example, index 7 is v_sOperator and index 8 is v_sVal. The two lists must change
        ''' together, because a reordered array still casts cleanly and sends values under the wrong
        ''' fields.
        ''' </summary>
        Private Function OnBeginCreateRptTemplate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Dim v_sRptType As String = CType(inValues(1),String)
            Dim v_sRptTitle As String = CType(inValues(2),String)
            Dim v_sTableName As String = CType(inValues(3),String)
            Dim v_sProc As String = CType(inValues(4),String)
            Dim v_sParam As String = CType(inValues(5),String)
            Dim v_sDisplay As String = CType(inValues(6),String)
            Dim v_sOperator As String = CType(inValues(7),String)
            Dim v_sVal As String = CType(inValues(8),String)
            Dim v_sLink As String = CType(inValues(9),String)
            Dim v_sFileStream As String = CType(inValues(10),String)
            Return Me.BeginCreateRptTemplate(v_sRptName, v_sRptType, v_sRptTitle, v_sTableName, v_sProc, v_sParam, v_sDisplay, v_sOperator, v_sVal, v_sLink, v_sFileStream, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because creation yields no value.
        ''' </summary>
        Private Function OnEndCreateRptTemplate(ByVal result As System.IAsyncResult) As Object()
            Me.EndCreateRptTemplate(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises CreateRptTemplateCompleted with AsyncCompletedEventArgs, carrying only the error,
        ''' cancellation flag and user state.
        ''' </summary>
        Private Sub OnCreateRptTemplateCompleted(ByVal state As Object)
            If (Not (Me.CreateRptTemplateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CreateRptTemplateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts creation with no user state.
        ''' </summary>
        Public Overloads Sub CreateRptTemplateAsync(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            Me.CreateRptTemplateAsync(v_sRptName, v_sRptType, v_sRptTitle, v_sTableName, v_sProc, v_sParam, v_sDisplay, v_sOperator, v_sVal, v_sLink, v_sFileStream, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three creation adapters once per client, then hands InvokeAsync an
        ''' eleven-element array whose order OnBeginCreateRptTemplate depends on.
        ''' </summary>
        Public Overloads Sub CreateRptTemplateAsync(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String, ByVal userState As Object)
            If (Me.onBeginCreateRptTemplateDelegate Is Nothing) Then
                Me.onBeginCreateRptTemplateDelegate = AddressOf Me.OnBeginCreateRptTemplate
            End If
            If (Me.onEndCreateRptTemplateDelegate Is Nothing) Then
                Me.onEndCreateRptTemplateDelegate = AddressOf Me.OnEndCreateRptTemplate
            End If
            If (Me.onCreateRptTemplateCompletedDelegate Is Nothing) Then
                Me.onCreateRptTemplateCompletedDelegate = AddressOf Me.OnCreateRptTemplateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCreateRptTemplateDelegate, New Object() {v_sRptName, v_sRptType, v_sRptTitle, v_sTableName, v_sProc, v_sParam, v_sDisplay, v_sOperator, v_sVal, v_sLink, v_sFileStream}, Me.onEndCreateRptTemplateDelegate, Me.onCreateRptTemplateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation, under a distinct name, of template deletion. It forwards the
        ''' request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_DeleteRptTemplate(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest) As PelnoVik.RS_RadarReport.DeleteRptTemplateResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteRptTemplate
            Return MyBase.Channel.DeleteRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Deletes a template by name alone, synchronously, and returns nothing. A failure appears
        ''' only as an exception.
        ''' </summary>
        Sub DeleteRptTemplate(ByVal v_sRptName As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest = New PelnoVik.RS_RadarReport.DeleteRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).DeleteRptTemplate(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the channel deletion call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginDeleteRptTemplate(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteRptTemplate
            Return MyBase.Channel.BeginDeleteRptTemplate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the name and starts deletion asynchronously. Finish it with EndDeleteRptTemplate
        ''' on the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginDeleteRptTemplate(ByVal v_sRptName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest = New PelnoVik.RS_RadarReport.DeleteRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteRptTemplate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel deletion call and returns its envelope.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteRptTemplate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteRptTemplateResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteRptTemplate
            Return MyBase.Channel.EndDeleteRptTemplate(result)
        End Function
        
        ''' <summary>
        ''' Finishes deletion and surfaces any fault as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndDeleteRptTemplate(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteRptTemplate(result)
        End Sub
        
        ''' <summary>
        ''' Reads the name from index 0, the only element DeleteRptTemplateAsync stores.
        ''' </summary>
        Private Function OnBeginDeleteRptTemplate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Return Me.BeginDeleteRptTemplate(v_sRptName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because deletion has no result.
        ''' </summary>
        Private Function OnEndDeleteRptTemplate(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteRptTemplate(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises DeleteRptTemplateCompleted with only the error, cancellation flag and user state.
        ''' </summary>
        Private Sub OnDeleteRptTemplateCompleted(ByVal state As Object)
            If (Not (Me.DeleteRptTemplateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteRptTemplateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts deletion with no user state.
        ''' </summary>
        Public Overloads Sub DeleteRptTemplateAsync(ByVal v_sRptName As String)
            Me.DeleteRptTemplateAsync(v_sRptName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy adapter setup; the one-element array carries the template name for
        ''' OnBeginDeleteRptTemplate.
        ''' </summary>
        Public Overloads Sub DeleteRptTemplateAsync(ByVal v_sRptName As String, ByVal userState As Object)
            If (Me.onBeginDeleteRptTemplateDelegate Is Nothing) Then
                Me.onBeginDeleteRptTemplateDelegate = AddressOf Me.OnBeginDeleteRptTemplate
            End If
            If (Me.onEndDeleteRptTemplateDelegate Is Nothing) Then
                Me.onEndDeleteRptTemplateDelegate = AddressOf Me.OnEndDeleteRptTemplate
            End If
            If (Me.onDeleteRptTemplateCompletedDelegate Is Nothing) Then
                Me.onDeleteRptTemplateCompletedDelegate = AddressOf Me.OnDeleteRptTemplateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDeleteRptTemplateDelegate, New Object() {v_sRptName}, Me.onEndDeleteRptTemplateDelegate, Me.onDeleteRptTemplateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation, under a distinct name, of fetching a template by name. It
        ''' forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetReportTemplateByName(ByVal request As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest) As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportTemplateByName
            Return MyBase.Channel.GetReportTemplateByName(request)
        End Function
        
        ''' <summary>
        ''' Sends the name and unwraps GetReportTemplateByNameResult, giving the caller the typed
        ''' template table instead of the response envelope. The call blocks until the reply
        ''' arrives.
        ''' </summary>
        Function GetReportTemplateByName(ByVal v_sRptName As String) As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest = New PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest()
            inValue.v_sRptName = v_sRptName
            Dim retVal As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetReportTemplateByName(inValue)
            Return retVal.GetReportTemplateByNameResult
        End Function
        
        ''' <summary>
        ''' Starts the channel call for fetching a template.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetReportTemplateByName(ByVal request As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportTemplateByName
            Return MyBase.Channel.BeginGetReportTemplateByName(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the name and starts the fetch. EndGetReportTemplateByName then returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetReportTemplateByName(ByVal v_sRptName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest = New PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest()
            inValue.v_sRptName = v_sRptName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportTemplateByName(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel fetch and returns the envelope.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetReportTemplateByName(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportTemplateByName
            Return MyBase.Channel.EndGetReportTemplateByName(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the table from the envelope. In the event-based path, an exception thrown here
        ''' becomes the event's Error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetReportTemplateByName(ByVal result As System.IAsyncResult) As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportTemplateByName(result)
            Return retVal.GetReportTemplateByNameResult
        End Function
        
        ''' <summary>
        ''' Reads the name from index 0 of the array built in GetReportTemplateByNameAsync.
        ''' </summary>
        Private Function OnBeginGetReportTemplateByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sRptName As String = CType(inValues(0),String)
            Return Me.BeginGetReportTemplateByName(v_sRptName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array so the completed event arguments find the table at
        ''' Results(0).
        ''' </summary>
        Private Function OnEndGetReportTemplateByName(ByVal result As System.IAsyncResult) As Object()
            Dim results As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable = Me.EndGetReportTemplateByName(result)
            Return New Object() {results}
        End Function
        
        ''' <summary>
        ''' Raises GetReportTemplateByNameCompleted with the typed arguments, which receive
        ''' e.Results so handlers can reach the fetched table. It does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetReportTemplateByNameCompleted(ByVal state As Object)
            If (Not (Me.GetReportTemplateByNameCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReportTemplateByNameCompleted(Me, New PelnoVik.RS_RadarReport.GetReportTemplateByNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the fetch with no user state.
        ''' </summary>
        Public Overloads Sub GetReportTemplateByNameAsync(ByVal v_sRptName As String)
            Me.GetReportTemplateByNameAsync(v_sRptName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy setup. The result arrives only through
        ''' GetReportTemplateByNameCompleted, raised on the context captured by InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetReportTemplateByNameAsync(ByVal v_sRptName As String, ByVal userState As Object)
            If (Me.onBeginGetReportTemplateByNameDelegate Is Nothing) Then
                Me.onBeginGetReportTemplateByNameDelegate = AddressOf Me.OnBeginGetReportTemplateByName
            End If
            If (Me.onEndGetReportTemplateByNameDelegate Is Nothing) Then
                Me.onEndGetReportTemplateByNameDelegate = AddressOf Me.OnEndGetReportTemplateByName
            End If
            If (Me.onGetReportTemplateByNameCompletedDelegate Is Nothing) Then
                Me.onGetReportTemplateByNameCompletedDelegate = AddressOf Me.OnGetReportTemplateByNameCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetReportTemplateByNameDelegate, New Object() {v_sRptName}, Me.onEndGetReportTemplateByNameDelegate, Me.onGetReportTemplateByNameCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of saving a user-defined report file, keeping the interface
        ''' member's name. The two-string overload below differs only by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUserDefinedRptFile(ByVal request As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest) As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.SaveUserDefinedRptFile
            Return MyBase.Channel.SaveUserDefinedRptFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the report name and the file content together in one message and discards the
        ''' response. The content is passed as a single String, so the whole file is held in memory
        ''' and sent in one request.
        ''' </summary>
        Sub SaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            Dim inValue As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest = New PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sFileStream = v_sFileStream
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).SaveUserDefinedRptFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the channel save call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSaveUserDefinedRptFile(ByVal request As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginSaveUserDefinedRptFile
            Return MyBase.Channel.BeginSaveUserDefinedRptFile(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous save of the name and content. Finish it with EndSaveUserDefinedRptFile on
        ''' the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest = New PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sFileStream = v_sFileStream
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginSaveUserDefinedRptFile(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel save call and returns its envelope.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndSaveUserDefinedRptFile(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndSaveUserDefinedRptFile
            Return MyBase.Channel.EndSaveUserDefinedRptFile(result)
        End Function
        
        ''' <summary>
        ''' Finishes the save and drops the response, rethrowing any fault from the service.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndSaveUserDefinedRptFile(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndSaveUserDefinedRptFile(result)
        End Sub
        
    End Class
    
End Namespace
