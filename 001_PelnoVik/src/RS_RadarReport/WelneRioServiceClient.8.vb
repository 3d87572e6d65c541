' Client-side proxy for a WCF service contract, covering five operations that send fund, stock,
' trade and query parameters and get back data tables. Each operation comes in up to three styles:
' a synchronous wrapper that packs flat arguments into a request message and unwraps the response,
' a Begin/End pair for the IAsyncResult pattern, and an event-based Async method built on
' ClientBase.InvokeAsync. Every call ends at MyBase.Channel through the interface implementation,
' so the request and response message classes are the only shapes that travel. In the event-based
' path, InvokeAsync calls the OnBegin handler with a packed Object array, then the OnEnd handler,
' then the OnCompleted handler, which raises the matching Completed event. The per-instance
' delegate fields those handlers are stored in are created on first use and then reused by every
' later Async call on the same client.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' Interface implementation that hands the IAsyncResult back to the channel and returns the
        ''' whole response message. The public End method below reaches it through a cast to the
        ''' interface, which is why it needs a name that does not clash with the public method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetFoBndTranbyUploadedFlagwithHolding(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.EndGetFoBndTranbyUploadedFlagwithHolding(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response to its single result table. The result must be the IAsyncResult
        ''' returned by the matching Begin call on this client. Any fault or communication error
        ''' raised while finishing the call surfaces here, not at Begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoBndTranbyUploadedFlagwithHolding(ByVal result As System.IAsyncResult) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBndTranbyUploadedFlagwithHolding(result).GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in
        ''' GetFoBndTranbyUploadedFlagwithHoldingAsync. The index order 0..3 must match the order
        ''' used when packing: flag, transaction code, stock, fund. A swapped index would pass the
        ''' wrong string to the service without any error.
        ''' </summary>
        Private Function OnBeginGetFoBndTranbyUploadedFlagwithHolding(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFlag As String = CType(inValues(0),String)
            Dim v_sTrnCode As String = CType(inValues(1),String)
            Dim v_sStock As String = CType(inValues(2),String)
            Dim v_sFund As String = CType(inValues(3),String)
            ' Delegates to the flat-argument Begin overload, which builds the request message, so
            ' the wire format is defined in one place.
            Return Me.BeginGetFoBndTranbyUploadedFlagwithHolding(v_sFlag, v_sTrnCode, v_sStock, v_sFund, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Run by InvokeAsync once the operation finishes. Wrapping the table in a one-element
        ''' array puts it at Results(0) of the completed event args, where the event-args class can
        ''' read it.
        ''' </summary>
        Private Function OnEndGetFoBndTranbyUploadedFlagwithHolding(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable = Me.EndGetFoBndTranbyUploadedFlagwithHolding(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that InvokeAsync posts through the
        ''' AsyncOperation it created. Because of that, handlers run on the synchronization context
        ''' that was current when the Async method was called, for example the UI thread.
        ''' </summary>
        Private Sub OnGetFoBndTranbyUploadedFlagwithHoldingCompleted(ByVal state As Object)
            ' The implicit backing field of a VB event is Nothing while no handler is attached, so
            ' completions with no listener are dropped quietly, including any error they carry.
            If (Not (Me.GetFoBndTranbyUploadedFlagwithHoldingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled are copied across unchanged. When Error is set, reading the
                ' Result of the new event args will throw instead of returning a table.
                RaiseEvent GetFoBndTranbyUploadedFlagwithHoldingCompleted(Me, New GetFoBndTranbyUploadedFlagwithHoldingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. With this overload, handlers
        ''' cannot tell concurrent calls apart by UserState.
        ''' </summary>
        Public Overloads Sub GetFoBndTranbyUploadedFlagwithHoldingAsync(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String)
            Me.GetFoBndTranbyUploadedFlagwithHoldingAsync(v_sFlag, v_sTrnCode, v_sStock, v_sFund, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once, and the result arrives later through the
        ''' GetFoBndTranbyUploadedFlagwithHoldingCompleted event.
        ''' </summary>
        Public Overloads Sub GetFoBndTranbyUploadedFlagwithHoldingAsync(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String, ByVal userState As Object)
            ' The three delegates are created lazily and cached, so repeated calls reuse the same
            ' instances instead of allocating new ones. The three checks are not synchronized with
            ' each other.
            If (Me.onBeginGetFoBndTranbyUploadedFlagwithHoldingDelegate Is Nothing) Then
                Me.onBeginGetFoBndTranbyUploadedFlagwithHoldingDelegate = AddressOf Me.OnBeginGetFoBndTranbyUploadedFlagwithHolding
            End If
            If (Me.onEndGetFoBndTranbyUploadedFlagwithHoldingDelegate Is Nothing) Then
                Me.onEndGetFoBndTranbyUploadedFlagwithHoldingDelegate = AddressOf Me.OnEndGetFoBndTranbyUploadedFlagwithHolding
            End If
            If (Me.onGetFoBndTranbyUploadedFlagwithHoldingCompletedDelegate Is Nothing) Then
                Me.onGetFoBndTranbyUploadedFlagwithHoldingCompletedDelegate = AddressOf Me.OnGetFoBndTranbyUploadedFlagwithHoldingCompleted
            End If
            ' The argument array order here is the contract that
            ' OnBeginGetFoBndTranbyUploadedFlagwithHolding reads back by index. userState travels
            ' untouched to the completed event args.
            MyBase.InvokeAsync(Me.onBeginGetFoBndTranbyUploadedFlagwithHoldingDelegate, New Object() {v_sFlag, v_sTrnCode, v_sStock, v_sFund}, Me.onEndGetFoBndTranbyUploadedFlagwithHoldingDelegate, Me.onGetFoBndTranbyUploadedFlagwithHoldingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that sends the request message as is over the channel and
        ''' returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataDynamically(ByVal request As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest) As PelnoVik.RS_RadarReport.GetDataDynamicallyResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper that copies all six strings into a request message. None of them is
        ''' checked or changed on the client, so empty or Nothing values reach the service exactly
        ''' as given. It returns only the typed table from the response.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest = New PelnoVik.RS_RadarReport.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            ' The cast to the interface routes the call to the Implements method above, not back
            ' into this overload. The call blocks until the service replies or the channel faults.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetDataDynamically(inValue).GetDataDynamicallyResult
        End Function
        
        ''' <summary>
        ''' Starts the operation from a ready-made request message; the returned IAsyncResult must
        ''' later be passed to EndGetDataDynamically.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetDataDynamically(ByVal request As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetDataDynamically
            Return MyBase.Channel.BeginGetDataDynamically(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request message as the synchronous wrapper but starts the call
        ''' asynchronously. callback and asyncState are passed through to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest = New PelnoVik.RS_RadarReport.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetDataDynamically(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the channel call and returns the whole response message; the unwrapping happens
        ''' in EndGetDataDynamically.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetDataDynamically(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDataDynamicallyResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetDataDynamically
            Return MyBase.Channel.EndGetDataDynamically(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response to its typed table. A fault from the service is thrown here rather
        ''' than from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetDataDynamically(ByVal result As System.IAsyncResult) As dsProBndFo.pBondTransactionsDynamicDataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetDataDynamically(result).GetDataDynamicallyResult
        End Function
        
        ''' <summary>
        ''' Unpacks six strings by position: column, table, field, sign, value and extra condition,
        ''' in the same order GetDataDynamicallyAsync packs them. With Option Strict On, the CType
        ''' calls fail with InvalidCastException if an element is not a String, while Nothing passes
        ''' through as Nothing.
        ''' </summary>
        Private Function OnBeginGetDataDynamically(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sColumn As String = CType(inValues(0),String)
            Dim v_sTable As String = CType(inValues(1),String)
            Dim v_sField As String = CType(inValues(2),String)
            Dim v_sSign As String = CType(inValues(3),String)
            Dim v_sValue As String = CType(inValues(4),String)
            Dim v_sExtraCondition As String = CType(inValues(5),String)
            ' callback here is the completion routine supplied by InvokeAsync, not a user
            ' callback, so the rest of the event-based flow depends on it being forwarded.
            Return Me.BeginGetDataDynamically(v_sColumn, v_sTable, v_sField, v_sSign, v_sValue _
                            , v_sExtraCondition, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the typed table at index 0 of the results array; the
        ''' GetDataDynamicallyCompletedEventArgs class reads it from there.
        ''' </summary>
        Private Function OnEndGetDataDynamically(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.pBondTransactionsDynamicDataTable = Me.EndGetDataDynamically(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion args into the operation-specific event args and raises
        ''' the event on the context captured when the call started.
        ''' </summary>
        Private Sub OnGetDataDynamicallyCompleted(ByVal state As Object)
            If (Not (Me.GetDataDynamicallyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetDataDynamicallyCompleted(Me, New GetDataDynamicallyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing so the completed event carries no caller
        ''' token.
        ''' </summary>
        Public Overloads Sub GetDataDynamicallyAsync(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String)
            Me.GetDataDynamicallyAsync(v_sColumn, v_sTable, v_sField, v_sSign, v_sValue, v_sExtraCondition, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the six strings are boxed into an array in the
        ''' exact order OnBeginGetDataDynamically expects.
        ''' </summary>
        Public Overloads Sub GetDataDynamicallyAsync(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String, ByVal userState As Object)
            If (Me.onBeginGetDataDynamicallyDelegate Is Nothing) Then
                Me.onBeginGetDataDynamicallyDelegate = AddressOf Me.OnBeginGetDataDynamically
            End If
            If (Me.onEndGetDataDynamicallyDelegate Is Nothing) Then
                Me.onEndGetDataDynamicallyDelegate = AddressOf Me.OnEndGetDataDynamically
            End If
            If (Me.onGetDataDynamicallyCompletedDelegate Is Nothing) Then
                Me.onGetDataDynamicallyCompletedDelegate = AddressOf Me.OnGetDataDynamicallyCompleted
            End If
            ' InvokeAsync runs Begin, End and Completed in that order, so the Completed handler
            ' always sees the outcome of this single call.
            MyBase.InvokeAsync(Me.onBeginGetDataDynamicallyDelegate, New Object() {v_sColumn, v_sTable, v_sField, v_sSign, v_sValue, v_sExtraCondition}, Me.onEndGetDataDynamicallyDelegate, Me.onGetDataDynamicallyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that forwards the request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest) As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper returning an untyped DataTable. v_iRange and v_dtTradeDate are value
        ''' types, so they are always sent even when the caller never set them: 0 and Date.MinValue
        ''' respectively.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest = New PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).InitializeBondPurchaseDT(inValue).InitializeBondPurchaseDTResult
        End Function
        
        ''' <summary>
        ''' Starts the operation from a prepared request message; pair it with
        ''' EndInitializeBondPurchaseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginInitializeBondPurchaseDT(ByVal request As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginInitializeBondPurchaseDT
            Return MyBase.Channel.BeginInitializeBondPurchaseDT(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the request message from the four flat arguments and starts the asynchronous
        ''' channel call with the caller's callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginInitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest = New PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginInitializeBondPurchaseDT(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndInitializeBondPurchaseDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndInitializeBondPurchaseDT
            Return MyBase.Channel.EndInitializeBondPurchaseDT(result)
        End Function
        
        ''' <summary>
        ''' Extracts the DataTable from the response message; errors raised during the call are
        ''' rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndInitializeBondPurchaseDT(ByVal result As System.IAsyncResult) As System.Data.DataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndInitializeBondPurchaseDT(result).InitializeBondPurchaseDTResult
        End Function
        
        ''' <summary>
        ''' Reads the boxed arguments back in the order InitializeBondPurchaseDTAsync packed them:
        ''' fund code, stock code, range, trade date.
        ''' </summary>
        Private Function OnBeginInitializeBondPurchaseDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sStockCode As String = CType(inValues(1),String)
            ' Unboxes the range. For example, a range of 5 is boxed at index 2 and comes back here
            ' as 5. A Nothing element would become 0, while an element of another type would
            ' throw.
            Dim v_iRange As Integer = CType(inValues(2),Integer)
            ' Unboxes the trade date from index 3; an element that is not a Date throws here,
            ' inside the asynchronous call, and is reported as the completion error.
            Dim v_dtTradeDate As Date = CType(inValues(3),Date)
            Return Me.BeginInitializeBondPurchaseDT(v_sFundCode, v_sStockCode, v_iRange, v_dtTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataTable as Results(0) for InitializeBondPurchaseDTCompletedEventArgs.
        ''' </summary>
        Private Function OnEndInitializeBondPurchaseDT(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndInitializeBondPurchaseDT(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises InitializeBondPurchaseDTCompleted only when a handler is attached; otherwise the
        ''' result and any error are discarded.
        ''' </summary>
        Private Sub OnInitializeBondPurchaseDTCompleted(ByVal state As Object)
            If (Not (Me.InitializeBondPurchaseDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent InitializeBondPurchaseDTCompleted(Me, New InitializeBondPurchaseDTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub InitializeBondPurchaseDTAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date)
            Me.InitializeBondPurchaseDTAsync(v_sFundCode, v_sStockCode, v_iRange, v_dtTradeDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based version: the result is delivered later through
        ''' InitializeBondPurchaseDTCompleted, not returned.
        ''' </summary>
        Public Overloads Sub InitializeBondPurchaseDTAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginInitializeBondPurchaseDTDelegate Is Nothing) Then
                Me.onBeginInitializeBondPurchaseDTDelegate = AddressOf Me.OnBeginInitializeBondPurchaseDT
            End If
            If (Me.onEndInitializeBondPurchaseDTDelegate Is Nothing) Then
                Me.onEndInitializeBondPurchaseDTDelegate = AddressOf Me.OnEndInitializeBondPurchaseDT
            End If
            If (Me.onInitializeBondPurchaseDTCompletedDelegate Is Nothing) Then
                Me.onInitializeBondPurchaseDTCompletedDelegate = AddressOf Me.OnInitializeBondPurchaseDTCompleted
            End If
            ' Integer and Date arguments are boxed into the Object array here and unboxed again in
            ' OnBeginInitializeBondPurchaseDT.
            MyBase.InvokeAsync(Me.onBeginInitializeBondPurchaseDTDelegate, New Object() {v_sFundCode, v_sStockCode, v_iRange, v_dtTradeDate}, Me.onEndInitializeBondPurchaseDTDelegate, Me.onInitializeBondPurchaseDTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation; the request carries the table in r_DT, and the response
        ''' carries a table back in a field of the same name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest) As PelnoVik.RS_RadarReport.AssignVetoandLimitTableResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper with an in/out table. The caller's table is sent with the request,
        ''' and after the reply r_DT points to the table from the response. The caller's original
        ''' object is therefore not modified in place; the variable is simply reassigned.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest = New PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest()
            ' The table is sent as the request's r_DT; whatever the service does with it is
            ' returned only through the response.
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            ' Blocks until the reply arrives; a fault throws before r_DT is touched, so the caller
            ' keeps its original reference on failure.
            Dim retVal As PelnoVik.RS_RadarReport.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).AssignVetoandLimitTable(inValue)
            ' Only the table is copied back. The other parameters are passed by value, so any
            ' values the service returns for them are ignored.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Starts the operation from a prepared request message; finish it with
        ''' EndAssignVetoandLimitTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginAssignVetoandLimitTable(ByVal request As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginAssignVetoandLimitTable
            Return MyBase.Channel.BeginAssignVetoandLimitTable(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous start. r_DT is ByVal here because the updated table comes back from
        ''' EndAssignVetoandLimitTable, not through this parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginAssignVetoandLimitTable(ByVal r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest = New PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginAssignVetoandLimitTable(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and returns the whole response message, including the
        ''' returned r_DT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndAssignVetoandLimitTable(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.AssignVetoandLimitTableResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndAssignVetoandLimitTable
            Return MyBase.Channel.EndAssignVetoandLimitTable(result)
        End Function
        
        ''' <summary>
        ''' Returns the table from the response. With the Begin/End pattern, this is the only way to
        ''' get the updated table, since Begin cannot update a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndAssignVetoandLimitTable(ByVal result As System.IAsyncResult) As System.Data.DataTable
            ' Reads r_DT from the response message rather than a Result member, because this
            ' operation reports its output through the in/out table.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndAssignVetoandLimitTable(result).r_DT
        End Function
        
        ''' <summary>
        ''' Unpacks seven values in the order AssignVetoandLimitTableAsync packed them. The table is
        ''' at index 0, the integer at 3, the date at 4 and the Boolean at 6, and each must be of
        ''' its declared type or the cast throws.
        ''' </summary>
        Private Function OnBeginAssignVetoandLimitTable(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType to DataTable succeeds for Nothing and for any DataTable, including typed
            ' subclasses.
            Dim r_DT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sStockCode As String = CType(inValues(1),String)
            Dim v_sTrn As String = CType(inValues(2),String)
            Dim v_iRange As Integer = CType(inValues(3),Integer)
            Dim v_dtTradeDate As Date = CType(inValues(4),Date)
            Dim v_sAction As String = CType(inValues(5),String)
            Dim v_bCrossTrade As Boolean = CType(inValues(6),Boolean)
            Return Me.BeginAssignVetoandLimitTable(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtTradeDate _
                            , v_sAction, v_bCrossTrade, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the returned table at Results(0) for AssignVetoandLimitTableCompletedEventArgs.
        ''' </summary>
        Private Function OnEndAssignVetoandLimitTable(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndAssignVetoandLimitTable(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AssignVetoandLimitTableCompleted with the returned table, error, cancel flag and
        ''' caller state, when a handler is attached.
        ''' </summary>
        Private Sub OnAssignVetoandLimitTableCompleted(ByVal state As Object)
            If (Not (Me.AssignVetoandLimitTableCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent AssignVetoandLimitTableCompleted(Me, New AssignVetoandLimitTableCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState; the table reference is passed through as
        ''' given.
        ''' </summary>
        Public Overloads Sub AssignVetoandLimitTableAsync(ByVal r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean)
            Me.AssignVetoandLimitTableAsync(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtTradeDate, v_sAction _
                        , v_bCrossTrade, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based version. The caller's table variable is never reassigned here, so the
        ''' updated table is only available from the completed event.
        ''' </summary>
        Public Overloads Sub AssignVetoandLimitTableAsync(ByVal r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal userState As Object)
            If (Me.onBeginAssignVetoandLimitTableDelegate Is Nothing) Then
                Me.onBeginAssignVetoandLimitTableDelegate = AddressOf Me.OnBeginAssignVetoandLimitTable
            End If
            If (Me.onEndAssignVetoandLimitTableDelegate Is Nothing) Then
                Me.onEndAssignVetoandLimitTableDelegate = AddressOf Me.OnEndAssignVetoandLimitTable
            End If
            If (Me.onAssignVetoandLimitTableCompletedDelegate Is Nothing) Then
                Me.onAssignVetoandLimitTableCompletedDelegate = AddressOf Me.OnAssignVetoandLimitTableCompleted
            End If
            ' The Object array order defines the indexes used in OnBeginAssignVetoandLimitTable;
            ' adding or reordering a parameter requires changing both places.
            MyBase.InvokeAsync(Me.onBeginAssignVetoandLimitTableDelegate, New Object() {r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtTradeDate, v_sAction, v_bCrossTrade}, Me.onEndAssignVetoandLimitTableDelegate, Me.onAssignVetoandLimitTableCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation; the table travels in the request's v_DT and returns in the
        ''' response's v_DT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BndDTwithLimit(ByVal request As PelnoVik.RS_RadarReport.BndDTwithLimitRequest) As PelnoVik.RS_RadarReport.BndDTwithLimitResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper with the same in/out pattern: v_DT is sent, then replaced by the
        ''' response's v_DT. The two flags ov_bLimit and ov_bCrossTrade are sent by value, and no
        ''' value for them is read back from the response here.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RS_RadarReport.BndDTwithLimitRequest = New PelnoVik.RS_RadarReport.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            ' Blocks for the reply; if the call throws, v_DT keeps the caller's original
            ' reference.
            Dim retVal As PelnoVik.RS_RadarReport.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BndDTwithLimit(inValue)
            ' Reassigns the caller's variable to the table from the response; other references to
            ' the old table still see the old object.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' Starts the operation from a prepared request message; complete it with
        ''' EndBndDTwithLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginBndDTwithLimit(ByVal request As PelnoVik.RS_RadarReport.BndDTwithLimitRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginBndDTwithLimit
            Return MyBase.Channel.BeginBndDTwithLimit(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous start that copies eight flat arguments into the request message; the table
        ''' comes back only through EndBndDTwithLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginBndDTwithLimit(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.BndDTwithLimitRequest = New PelnoVik.RS_RadarReport.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginBndDTwithLimit(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel call and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndBndDTwithLimit(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.BndDTwithLimitResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndBndDTwithLimit
            Return MyBase.Channel.EndBndDTwithLimit(result)
        End Function
        
        ''' <summary>
        ''' Returns the response's v_DT; faults from the service are rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndBndDTwithLimit(ByVal result As System.IAsyncResult) As System.Data.DataTable
            ' Only v_DT is taken from the response. Any other response members are not exposed by
            ' this method.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndBndDTwithLimit(result).v_DT
        End Function
        
        ''' <summary>
        ''' Unpacks eight values in the order BndDTwithLimitAsync packs them; indexes 6 and 7 hold
        ''' the two Boolean flags.
        ''' </summary>
        Private Function OnBeginBndDTwithLimit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sStockCode As String = CType(inValues(1),String)
            Dim v_sTrnMode As String = CType(inValues(2),String)
            Dim v_iRange As Integer = CType(inValues(3),Integer)
            Dim v_dtTradeDate As Date = CType(inValues(4),Date)
            Dim v_sAction As String = CType(inValues(5),String)
            ' A Nothing element unboxes to False with CType, so a missing flag is sent as False
            ' instead of failing.
            Dim ov_bLimit As Boolean = CType(inValues(6),Boolean)
            Dim ov_bCrossTrade As Boolean = CType(inValues(7),Boolean)
            Return Me.BeginBndDTwithLimit(v_DT, v_sStockCode, v_sTrnMode, v_iRange, v_dtTradeDate _
                            , v_sAction, ov_bLimit, ov_bCrossTrade, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned table as Results(0) for BndDTwithLimitCompletedEventArgs.
        ''' </summary>
        Private Function OnEndBndDTwithLimit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndBndDTwithLimit(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises BndDTwithLimitCompleted on the captured context when a handler is attached;
        ''' otherwise the completion is dropped.
        ''' </summary>
        Private Sub OnBndDTwithLimitCompleted(ByVal state As Object)
            If (Not (Me.BndDTwithLimitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent BndDTwithLimitCompleted(Me, New BndDTwithLimitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState to the longer overload, which starts the
        ''' call through InvokeAsync; the result arrives only through BndDTwithLimitCompleted.
        ''' </summary>
        Public Overloads Sub BndDTwithLimitAsync(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            Me.BndDTwithLimitAsync(v_DT, v_sStockCode, v_sTrnMode, v_iRange, v_dtTradeDate, v_sAction, ov_bLimit _
                        , ov_bCrossTrade, Nothing)
        End Sub
        
    End Class
    
End Namespace
