Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' The three delegates are created on first use and cached on the client, so later calls
        ''' reuse them. The values array order must match what the Begin delegate unpacks.
        ''' </summary>
        Public Sub GetReverseRepoRDdataAsync(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String, ByVal userState As Object)
            If (Me.onBeginGetReverseRepoRDdataDelegate Is Nothing) Then
                Me.onBeginGetReverseRepoRDdataDelegate = AddressOf Me.OnBeginGetReverseRepoRDdata
            End If
            ' InvokeAsync calls the End delegate once the operation completes and takes the object
            ' array it returns as the Results of the completion arguments. An exception thrown
            ' inside the End delegate is captured there rather than escaping to any caller.
            If (Me.onEndGetReverseRepoRDdataDelegate Is Nothing) Then
                Me.onEndGetReverseRepoRDdataDelegate = AddressOf Me.OnEndGetReverseRepoRDdata
            End If
            ' The completed delegate receives those completion arguments as its Object state, and
            ' it is the step that raises the public Completed event for this operation.
            If (Me.onGetReverseRepoRDdataCompletedDelegate Is Nothing) Then
                Me.onGetReverseRepoRDdataCompletedDelegate = AddressOf Me.OnGetReverseRepoRDdataCompleted
            End If
            ' InvokeAsync returns at once. The completed delegate is posted through the
            ' synchronization context that is current at this call, so in a UI application the
            ' event fires on the UI thread. Failures from the End call reach the handler as
            ' e.Error instead of being thrown here.
            MyBase.InvokeAsync(Me.onBeginGetReverseRepoRDdataDelegate, New Object() {v_PlacementDate, v_qFundCode, v_qTrnCode}, Me.onEndGetReverseRepoRDdataDelegate, Me.onGetReverseRepoRDdataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides the request/response overloads from IntelliSense.
        ''' Application code uses the typed overloads, which take plain parameters and return the
        ''' DataTable directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest) As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetReverseRepoREdata
            ' If the client was not opened explicitly, accessing Channel opens it on first use.
            ' After a fault the channel stays faulted, and every later call on this client fails.
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        ''' <summary>
        ''' Synchronous typed call. It fills a fresh request message from the three arguments, sends
        ''' it, and blocks the calling thread until the reply or a fault arrives. It then hands back
        ''' only the table carried by the response. A service fault surfaces here as an exception
        ''' thrown to the caller.
        ''' </summary>
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest = New PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            ' Casting Me to the interface sends the call through the member marked Implements,
            ' which forwards to Channel. Typed callers and request-message callers therefore share
            ' one path to the wire.
            Dim retVal As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetReverseRepoREdata(inValue)
            ' The response's result property is returned as it stands. No check is made on it
            ' here, so callers get whatever table the service sent.
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        ''' <summary>
        ''' Starts the request-message call without waiting. The returned IAsyncResult must later be
        ''' passed to the End member implementing EndGetReverseRepoREdata to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoREdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetReverseRepoREdata
            Return MyBase.Channel.BeginGetReverseRepoREdata(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin. It builds the same request message as the synchronous overload and starts
        ''' it through the interface, so the callback and asyncState reach the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest = New PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetReverseRepoREdata(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The interface End method is implemented under a prefixed name because the typed
        ''' EndGetReverseRepoREdata below takes the same single IAsyncResult parameter. Two
        ''' overloads that differ only in return type cannot exist side by side. The later "renamed"
        ''' notes point to this case.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetReverseRepoREdata(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetReverseRepoREdata
            ' Waits if the operation has not finished yet, and rethrows here any fault raised
            ' while it ran.
            Return MyBase.Channel.EndGetReverseRepoREdata(result)
        End Function
        
        ''' <summary>
        ''' Typed End. It goes through the prefixed implementation via the interface cast and
        ''' unwraps the table. Pass it the IAsyncResult returned by a BeginGetReverseRepoREdata
        ''' overload, not one from another operation's Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReverseRepoREdata(ByVal result As System.IAsyncResult) As DsProBndBo.ReverseRepoREListingDataDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetReverseRepoREdata(result)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        ''' <summary>
        ''' Begin delegate handed to InvokeAsync. It reads the arguments back by position: index 0
        ''' is the placement date, 1 the fund code and 2 the transaction code, matching the array
        ''' built in GetReverseRepoREdataAsync. For New Object() {d, "F1", "T1"}, v_PlacementDate
        ''' becomes d, v_qFundCode "F1" and v_qTrnCode "T1". A reordered array would feed the wrong
        ''' values in or fail the conversion.
        ''' </summary>
        Private Function OnBeginGetReverseRepoREdata(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_PlacementDate As Date = CType(inValues(0),Date)
            Dim v_qFundCode As String = CType(inValues(1),String)
            Dim v_qTrnCode As String = CType(inValues(2),String)
            Return Me.BeginGetReverseRepoREdata(v_PlacementDate, v_qFundCode, v_qTrnCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate handed to InvokeAsync. It collects the table and wraps it as a one-element
        ''' array, so the table sits at Results(0) of the completion arguments. If the End call
        ''' throws, InvokeAsync catches the exception and reports it as the completion error.
        ''' </summary>
        Private Function OnEndGetReverseRepoREdata(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.ReverseRepoREListingDataDataTable = Me.EndGetReverseRepoREdata(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetReverseRepoREdataCompleted(ByVal state As Object)
            ' With no handler attached, nothing is raised, so the result and any error captured
            ' from the End call are dropped without notice.
            If (Not (Me.GetReverseRepoREdataCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that ClientBase built from
                ' the End delegate's output and any captured error, so this cast matches what
                ' InvokeAsync posts.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' e.Error and e.Cancelled pass through unchanged, so handlers should check Error
                ' before reading the result.
                RaiseEvent GetReverseRepoREdataCompleted(Me, New GetReverseRepoREdataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as userState leaves the handler no way to tell overlapping calls apart.
        ''' Use the four-argument overload when several calls may be in flight.
        ''' </summary>
        Public Sub GetReverseRepoREdataAsync(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String)
            ' Forwards to the four-argument overload, which caches the delegates and starts the
            ' call.
            Me.GetReverseRepoREdataAsync(v_PlacementDate, v_qFundCode, v_qTrnCode, Nothing)
        End Sub
        
        Public Sub GetReverseRepoREdataAsync(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String, ByVal userState As Object)
            ' The delegates are built on the first call and reused for every later call on this
            ' client instance.
            If (Me.onBeginGetReverseRepoREdataDelegate Is Nothing) Then
                Me.onBeginGetReverseRepoREdataDelegate = AddressOf Me.OnBeginGetReverseRepoREdata
            End If
            If (Me.onEndGetReverseRepoREdataDelegate Is Nothing) Then
                Me.onEndGetReverseRepoREdataDelegate = AddressOf Me.OnEndGetReverseRepoREdata
            End If
            If (Me.onGetReverseRepoREdataCompletedDelegate Is Nothing) Then
                Me.onGetReverseRepoREdataCompletedDelegate = AddressOf Me.OnGetReverseRepoREdataCompleted
            End If
            ' The array order (date, fund code, transaction code) must stay aligned with
            ' OnBeginGetReverseRepoREdata. InvokeAsync returns at once, and failures reach the
            ' handler as e.Error.
            MyBase.InvokeAsync(Me.onBeginGetReverseRepoREdataDelegate, New Object() {v_PlacementDate, v_qFundCode, v_qTrnCode}, Me.onEndGetReverseRepoREdataDelegate, Me.onGetReverseRepoREdataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the master fund view. It hands the caller's prebuilt request to
        ''' the channel unchanged and blocks until the reply or a fault arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest) As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so the history date cannot be Nothing; an unset variable arrives
        ''' as Date.MinValue.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable
            ' Fills the request in parameter order: fund code, history date, product type. In the
            ' reverse repo call the date comes first, so the two requests are not filled in the
            ' same order.
            Dim inValue As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest = New PelnoVik.RS_RadarReport.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            ' Dispatches through the interface implementation above, which reaches the channel. A
            ' fault is thrown from this line to the caller, and on success only the fund view
            ' table is passed back.
            Dim retVal As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. Pair the returned IAsyncResult with the prefixed End
        ''' implementation or with the typed EndGetBondMstFundView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondMstFundView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBondMstFundView
            Return MyBase.Channel.BeginGetBondMstFundView(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin. It fills the request from the three arguments, in the same order as the
        ''' synchronous overload, and starts it through the interface. The callback and asyncState
        ''' reach the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest = New PelnoVik.RS_RadarReport.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetBondMstFundView(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason: EndGetBondMstFundView below has an identical parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetBondMstFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBondMstFundView
            ' Waits if the operation is still running, and rethrows any fault it raised.
            Return MyBase.Channel.EndGetBondMstFundView(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBondMstFundView(ByVal result As System.IAsyncResult) As DsProBndBo.sp_GetBndMstFundViewDataTable
            ' Goes through the prefixed implementation via the interface and returns only the fund
            ' view table from the response.
            Dim retVal As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetBondMstFundView(result)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Positions differ from the reverse repo delegate: index 0 is the fund code, 1 the history
        ''' date and 2 the product type, the order that GetBondMstFundViewAsync packs. For {"F1", d,
        ''' "P1"} the call becomes BeginGetBondMstFundView("F1", d, "P1", callback, asyncState).
        ''' </summary>
        Private Function OnBeginGetBondMstFundView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFundCode As String = CType(inValues(0),String)
            Dim v_HistoryDate As Date = CType(inValues(1),Date)
            Dim v_qProductType As String = CType(inValues(2),String)
            Return Me.BeginGetBondMstFundView(v_qFundCode, v_HistoryDate, v_qProductType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the fund view table as the single element of the results array, so the completion
        ''' arguments hold it at index 0.
        ''' </summary>
        Private Function OnEndGetBondMstFundView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.sp_GetBndMstFundViewDataTable = Me.EndGetBondMstFundView(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' With no handler attached, the result and any captured error are dropped without notice.
        ''' </summary>
        Private Sub OnGetBondMstFundViewCompleted(ByVal state As Object)
            ' The event is checked when the operation completes, not when it starts. A handler
            ' attached after the Async call but before completion still receives the result.
            If (Not (Me.GetBondMstFundViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' UserState is the value given to the four-argument Async overload, which lets a
                ' handler match this completion to the request that started it.
                RaiseEvent GetBondMstFundViewCompleted(Me, New GetBondMstFundViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With userState Nothing, overlapping calls cannot be told apart in the handler.
        ''' </summary>
        Public Sub GetBondMstFundViewAsync(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String)
            ' Forwards with userState Nothing to the four-argument overload.
            Me.GetBondMstFundViewAsync(v_qFundCode, v_HistoryDate, v_qProductType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields are checked and filled on first use, in the same way as for the
        ''' reverse repo operation, and each belongs to this operation alone.
        ''' </summary>
        Public Sub GetBondMstFundViewAsync(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String, ByVal userState As Object)
            ' The delegates are built on the first call and reused afterwards.
            If (Me.onBeginGetBondMstFundViewDelegate Is Nothing) Then
                Me.onBeginGetBondMstFundViewDelegate = AddressOf Me.OnBeginGetBondMstFundView
            End If
            If (Me.onEndGetBondMstFundViewDelegate Is Nothing) Then
                Me.onEndGetBondMstFundViewDelegate = AddressOf Me.OnEndGetBondMstFundView
            End If
            If (Me.onGetBondMstFundViewCompletedDelegate Is Nothing) Then
                Me.onGetBondMstFundViewCompletedDelegate = AddressOf Me.OnGetBondMstFundViewCompleted
            End If
            ' The array order fund code, history date, product type must match the positions read
            ' in OnBeginGetBondMstFundView. InvokeAsync returns at once, and the table arrives
            ' through the GetBondMstFundViewCompleted event.
            MyBase.InvokeAsync(Me.onBeginGetBondMstFundViewDelegate, New Object() {v_qFundCode, v_HistoryDate, v_qProductType}, Me.onEndGetBondMstFundViewDelegate, Me.onGetBondMstFundViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the master stock view. It sends the given request unchanged and
        ''' blocks for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest) As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code in the first position where the fund view takes the fund code. The
        ''' date and product type keep the same positions.
        ''' </summary>
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable
            ' Fills the request from stock code, history date and product type. The first argument
            ' lands in the request's stock code field, not a fund code field.
            Dim inValue As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest = New PelnoVik.RS_RadarReport.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            ' Dispatches through the interface implementation, so faults are thrown here to the
            ' caller just as in the fund view call.
            Dim retVal As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        ''' <summary>
        ''' Starts the stock view request without waiting. The returned IAsyncResult belongs to this
        ''' operation and goes to its End implementation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondMstStockView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBondMstStockView
            Return MyBase.Channel.BeginGetBondMstStockView(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin. It builds the stock view request from its three arguments and starts it
        ''' through the interface, passing callback and asyncState through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest = New PelnoVik.RS_RadarReport.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetBondMstStockView(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason: EndGetBondMstStockView below has an identical parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetBondMstStockView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBondMstStockView
            ' Waits if the stock view call is still running, and rethrows any fault it raised.
            Return MyBase.Channel.EndGetBondMstStockView(result)
        End Function
        
        ''' <summary>
        ''' Typed End. It reaches the prefixed implementation through the interface cast and returns
        ''' only the stock view table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBondMstStockView(ByVal result As System.IAsyncResult) As DsProBndBo.sp_GetBndMstStockViewDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetBondMstStockView(result)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        ''' <summary>
        ''' Reads index 0 as the stock code, 1 as the history date and 2 as the product type. These
        ''' positions must stay aligned with the array packed in the four-argument
        ''' GetBondMstStockViewAsync.
        ''' </summary>
        Private Function OnBeginGetBondMstStockView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qStockCode As String = CType(inValues(0),String)
            Dim v_HistoryDate As Date = CType(inValues(1),Date)
            Dim v_qProductType As String = CType(inValues(2),String)
            Return Me.BeginGetBondMstStockView(v_qStockCode, v_HistoryDate, v_qProductType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the stock view table as a one-element array, which becomes Results in the
        ''' completion arguments.
        ''' </summary>
        Private Function OnEndGetBondMstStockView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.sp_GetBndMstStockViewDataTable = Me.EndGetBondMstStockView(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' With no handler attached, the result and any captured error are dropped without notice.
        ''' </summary>
        Private Sub OnGetBondMstStockViewCompleted(ByVal state As Object)
            ' If no handler is attached, the stock view table and any captured error are dropped
            ' without notice.
            If (Not (Me.GetBondMstStockViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged from the
                ' ClientBase completion arguments into the operation's own event arguments.
                RaiseEvent GetBondMstStockViewCompleted(Me, New GetBondMstStockViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing. Overlapping calls made this way cannot be told apart in
        ''' the handler.
        ''' </summary>
        Public Sub GetBondMstStockViewAsync(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String)
            Me.GetBondMstStockViewAsync(v_qStockCode, v_HistoryDate, v_qProductType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are filled on the first call and reused afterwards. Each is
        ''' private to the stock view operation.
        ''' </summary>
        Public Sub GetBondMstStockViewAsync(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String, ByVal userState As Object)
            If (Me.onBeginGetBondMstStockViewDelegate Is Nothing) Then
                Me.onBeginGetBondMstStockViewDelegate = AddressOf Me.OnBeginGetBondMstStockView
            End If
            If (Me.onEndGetBondMstStockViewDelegate Is Nothing) Then
                Me.onEndGetBondMstStockViewDelegate = AddressOf Me.OnEndGetBondMstStockView
            End If
            If (Me.onGetBondMstStockViewCompletedDelegate Is Nothing) Then
                Me.onGetBondMstStockViewCompletedDelegate = AddressOf Me.OnGetBondMstStockViewCompleted
            End If
            ' The array order stock code, history date, product type must match
            ' OnBeginGetBondMstStockView. InvokeAsync returns at once, and failures reach the
            ' handler as e.Error.
            MyBase.InvokeAsync(Me.onBeginGetBondMstStockViewDelegate, New Object() {v_qStockCode, v_HistoryDate, v_qProductType}, Me.onEndGetBondMstStockViewDelegate, Me.onGetBondMstStockViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the front-office fund view, implemented under a prefixed name.
        ''' Code on the class reaches it through a cast to the interface, as the typed overload
        ''' below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest) As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Unlike the master fund view, this front-office view takes only the fund code, with no
        ''' date or product type.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable
            ' Builds a request that holds just the fund code. The code is placed in the request as
            ' given, with no check here.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest = New PelnoVik.RS_RadarReport.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            ' The interface cast routes the call to the prefixed implementation above. It blocks
            ' until the reply arrives, and a fault is thrown from here.
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetFoBondFundView(inValue)
            ' Returns the front-office fund view table carried by the response.
            Return retVal.GetFoBondFundViewResult
        End Function
        
        ''' <summary>
        ''' Prefixed Begin implementation. The typed BeginGetFoBondFundView below reaches it through
        ''' the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginGetFoBondFundView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBondFundView
            Return MyBase.Channel.BeginGetFoBondFundView(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin. It wraps the single fund code in a request and starts it through the
        ''' interface, passing callback and asyncState unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBondFundView(ByVal v_qFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest = New PelnoVik.RS_RadarReport.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBondFundView(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason: EndGetFoBondFundView below has an identical parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetFoBondFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBondFundView
            ' Waits if the front-office fund view call is still running, and rethrows any fault it
            ' raised.
            Return MyBase.Channel.EndGetFoBondFundView(result)
        End Function
        
        ''' <summary>
        ''' Typed End. It goes through the prefixed implementation and returns only the fund view
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoBondFundView(ByVal result As System.IAsyncResult) As dsProBndFo.FoBndFundViewDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBondFundView(result)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        ''' <summary>
        ''' Only one argument travels through InvokeAsync, so only index 0 is read. It must hold the
        ''' fund code packed by GetFoBondFundViewAsync.
        ''' </summary>
        Private Function OnBeginGetFoBondFundView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFundCode As String = CType(inValues(0),String)
            Return Me.BeginGetFoBondFundView(v_qFundCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as the one element of Results for the completion arguments.
        ''' </summary>
        Private Function OnEndGetFoBondFundView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.FoBndFundViewDataTable = Me.EndGetFoBondFundView(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetFoBondFundViewCompleted(ByVal state As Object)
            ' Checked at completion time. With no handler attached, the table and any captured
            ' error are dropped without notice.
            If (Not (Me.GetFoBondFundViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoBondFundViewCompleted(Me, New GetFoBondFundViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing to the two-argument overload.
        ''' </summary>
        Public Sub GetFoBondFundViewAsync(ByVal v_qFundCode As String)
            Me.GetFoBondFundViewAsync(v_qFundCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are created on first use and cached on this client for every later
        ''' front-office fund view call.
        ''' </summary>
        Public Sub GetFoBondFundViewAsync(ByVal v_qFundCode As String, ByVal userState As Object)
            If (Me.onBeginGetFoBondFundViewDelegate Is Nothing) Then
                Me.onBeginGetFoBondFundViewDelegate = AddressOf Me.OnBeginGetFoBondFundView
            End If
            If (Me.onEndGetFoBondFundViewDelegate Is Nothing) Then
                Me.onEndGetFoBondFundViewDelegate = AddressOf Me.OnEndGetFoBondFundView
            End If
            If (Me.onGetFoBondFundViewCompletedDelegate Is Nothing) Then
                Me.onGetFoBondFundViewCompletedDelegate = AddressOf Me.OnGetFoBondFundViewCompleted
            End If
            ' The one-element array carries the fund code that OnBeginGetFoBondFundView reads from
            ' index 0. InvokeAsync returns at once, and the result comes through
            ' GetFoBondFundViewCompleted.
            MyBase.InvokeAsync(Me.onBeginGetFoBondFundViewDelegate, New Object() {v_qFundCode}, Me.onEndGetFoBondFundViewDelegate, Me.onGetFoBondFundViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-message form of the front-office stock view, under a prefixed name. The typed
        ''' overload reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest) As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        ''' <summary>
        ''' Takes only the stock code, with no date or product type, unlike the master stock view.
        ''' </summary>
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
            ' Builds a request that holds only the stock code, passed as given.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest = New PelnoVik.RS_RadarReport.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            ' Blocks until the service replies. The call goes through the prefixed implementation,
            ' so faults surface here.
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        ''' <summary>
        ''' Prefixed Begin implementation. It forwards the request, callback and asyncState to the
        ''' channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginGetFoBondStockView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBondStockView
            Return MyBase.Channel.BeginGetFoBondStockView(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin. It wraps the stock code in a request and starts it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBondStockView(ByVal v_qStockCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest = New PelnoVik.RS_RadarReport.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBondStockView(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason: EndGetFoBondStockView below has an identical parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetFoBondStockView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBondStockView
            ' Waits if the front-office stock view call is still running, and rethrows any fault
            ' it raised.
            Return MyBase.Channel.EndGetFoBondStockView(result)
        End Function
        
        ''' <summary>
        ''' Typed End. It reaches the prefixed implementation through the interface and returns only
        ''' the stock view table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoBondStockView(ByVal result As System.IAsyncResult) As dsProBndFo.FoBndStockViewDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBondStockView(result)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        ''' <summary>
        ''' Reads the stock code from index 0, the only slot that GetFoBondStockViewAsync fills.
        ''' </summary>
        Private Function OnBeginGetFoBondStockView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qStockCode As String = CType(inValues(0),String)
            Return Me.BeginGetFoBondStockView(v_qStockCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the stock view table as a one-element array, so it sits at Results(0).
        ''' </summary>
        Private Function OnEndGetFoBondStockView(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.FoBndStockViewDataTable = Me.EndGetFoBondStockView(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetFoBondStockViewCompleted(ByVal state As Object)
            ' With no handler attached, the table and any captured error are dropped without
            ' notice.
            If (Not (Me.GetFoBondStockViewCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoBondStockViewCompleted(Me, New GetFoBondStockViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing. Overlapping calls made this way cannot be told apart in
        ''' the handler.
        ''' </summary>
        Public Sub GetFoBondStockViewAsync(ByVal v_qStockCode As String)
            Me.GetFoBondStockViewAsync(v_qStockCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegate fields for this operation are filled once and reused on every later call on
        ''' this client.
        ''' </summary>
        Public Sub GetFoBondStockViewAsync(ByVal v_qStockCode As String, ByVal userState As Object)
            If (Me.onBeginGetFoBondStockViewDelegate Is Nothing) Then
                Me.onBeginGetFoBondStockViewDelegate = AddressOf Me.OnBeginGetFoBondStockView
            End If
            If (Me.onEndGetFoBondStockViewDelegate Is Nothing) Then
                Me.onEndGetFoBondStockViewDelegate = AddressOf Me.OnEndGetFoBondStockView
            End If
            If (Me.onGetFoBondStockViewCompletedDelegate Is Nothing) Then
                Me.onGetFoBondStockViewCompletedDelegate = AddressOf Me.OnGetFoBondStockViewCompleted
            End If
            ' The one-element array must stay aligned with OnBeginGetFoBondStockView. Completion,
            ' including any error, is reported through GetFoBondStockViewCompleted.
            MyBase.InvokeAsync(Me.onBeginGetFoBondStockViewDelegate, New Object() {v_qStockCode}, Me.onEndGetFoBondStockViewDelegate, Me.onGetFoBondStockViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' With this prefixed name, UpdateFoBndTransaction on the class always resolves to the Sub
        ''' that takes a DataTable. The response object is reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTransactionResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateFoBndTransaction
            ' Forwards the request to the channel and blocks until the reply. The Sub below
            ' reaches this member through the interface cast.
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the service replies. The response carries no data, so success shows only as
        ''' the absence of an exception, and faults arrive as exceptions from the channel.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
            ' Wraps the DataTable in the request message as the operation's only argument.
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            ' The reply is awaited before the Sub returns. Reaching the end of the Sub therefore
            ' means the service answered without a fault.
            Dim retVal As PelnoVik.RS_RadarReport.UpdateFoBndTransactionResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateFoBndTransaction(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginUpdateFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateFoBndTransaction
            ' Prefixed Begin implementation. It forwards the request, callback and asyncState to
            ' the channel without change and returns at once.
            Return MyBase.Channel.BeginUpdateFoBndTransaction(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to the matching End call to finish the update.
        ''' Service faults surface there, not here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            ' Dispatches through the prefixed interface implementation above, which hands the
            ' request to the channel.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateFoBndTransaction(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
