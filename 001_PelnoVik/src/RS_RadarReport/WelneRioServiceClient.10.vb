' Turns calls on the remote service contract into four client-side forms per operation: a
' request-object call, a call taking plain arguments, a Begin/End pair, and an event-based Async
' method, all of which end at MyBase.Channel. The plain-argument methods copy their arguments into
' a new request message and call back through the IWelneRioService cast, so the call lands on the
' member that implements the contract. They then take the single result field out of the response.
' The event-based path hands InvokeAsync three delegates that are created once and cached in
' fields. The begin delegate unpacks a positional Object array into the plain-argument Begin
' method, the end delegate boxes the End result into a one-element array, and the completed
' delegate turns ClientBase completion args into the operation's own event args. The index of each
' value in the packed array is the only link between the Async method that packs it and the
' OnBegin method that reads it back, so both must change together.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' Returns at once without waiting for the service; the outcome arrives only through the
        ''' completion delegate, and userState is handed back untouched so a caller with several
        ''' calls in flight can tell the replies apart. The 27 arguments are boxed into one Object
        ''' array in exactly the order of the parameter list, from index 0 (the data table) to index
        ''' 26 (ov_sRepID). Value types such as the dates, doubles and booleans are boxed, and the
        ''' begin delegate must read each one back at the same index.
        ''' </summary>
        Public Sub AddFoBndTransactionAsync(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal userState As Object)
            ' Each of the three delegate fields is assigned on the first call and reused by every
            ' later call on this client instance, so repeated Async calls do not build new
            ' delegates.
            If (Me.onBeginAddFoBndTransactionDelegate Is Nothing) Then
                Me.onBeginAddFoBndTransactionDelegate = AddressOf Me.OnBeginAddFoBndTransaction
            End If
            If (Me.onEndAddFoBndTransactionDelegate Is Nothing) Then
                Me.onEndAddFoBndTransactionDelegate = AddressOf Me.OnEndAddFoBndTransaction
            End If
            If (Me.onAddFoBndTransactionCompletedDelegate Is Nothing) Then
                Me.onAddFoBndTransactionCompletedDelegate = AddressOf Me.OnAddFoBndTransactionCompleted
            End If
            ' InvokeAsync calls the begin delegate with this array and, when the channel
            ' completes, calls the end delegate. It then posts the completed delegate with
            ' InvokeAsyncCompletedEventArgs whose Results is the array the end delegate returned
            ' and whose Error holds any exception raised along the way.
            MyBase.InvokeAsync(Me.onBeginAddFoBndTransactionDelegate, New Object() {v_DTdataGrid, v_sStockCode, v_iTranMethod, v_sTran, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sSettCurr, v_dCoupon, v_dYield, v_sCPCode, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_bFrontOffice, v_dtMaturityDate, v_sApprovalID, v_sBreachID, v_dtAccDate, v_dWSPrice, v_iCross, v_sPriceType, v_sRemark, v_sDealerName, ov_bOrder, ov_sRepID}, Me.onEndAddFoBndTransactionDelegate, Me.onAddFoBndTransactionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a ready-built request message and passes it straight to the channel proxy with no
        ''' checks. It is also the interface member, so the plain-argument overload below reaches
        ''' the wire through here. The attribute hides it from IntelliSense by default but does not
        ''' restrict access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives or the channel throws. The three arguments become fields
        ''' of a fresh request object, and only the table inside the response is handed back to the
        ''' caller.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As PelnoVik.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            ' Going through the interface cast, rather than an unqualified name, binds to
            ' whichever member implements the contract. Here that is the request-form overload
            ' above, and for the End methods it is a member with a different name.
            Dim retVal As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetHoldingForBndImpairment(inValue)
            ' The result field is returned as it is, with no check, so a reply that carries no
            ' table yields Nothing to the caller.
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        ''' <summary>
        ''' Starts the request-form call on the channel and returns its IAsyncResult. The callback
        ''' and asyncState go to the channel unchanged, and the same IAsyncResult must later be
        ''' passed to the matching End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetHoldingForBndImpairment(ByVal request As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetHoldingForBndImpairment
            Return MyBase.Channel.BeginGetHoldingForBndImpairment(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but only starts it. The returned
        ''' IAsyncResult must be given to EndGetHoldingForBndImpairment to obtain the table, and any
        ''' service fault surfaces at that End call rather than here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            ' The cast binds the call to the request-form Begin member, which implements the
            ' interface and forwards to the channel.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetHoldingForBndImpairment(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is kept apart from the public EndGetHoldingForBndImpairment because both take only
        ''' an IAsyncResult and differ only in return type, which VB overloading cannot distinguish.
        ''' This member yields the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetHoldingForBndImpairment(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetHoldingForBndImpairment
            Return MyBase.Channel.EndGetHoldingForBndImpairment(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetHoldingForBndImpairment(ByVal result As System.IAsyncResult) As PelnoVik.DsProGenBo.LorvoVexPositionMstHstDataTable
            ' An unqualified call to EndGetHoldingForBndImpairment here would bind back to this
            ' very method and recurse. The cast is what routes the call to the interface member
            ' that returns the response.
            Dim retVal As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetHoldingForBndImpairment(result)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        ''' <summary>
        ''' This is the begin delegate for InvokeAsync and reads the packed values back by index: 0
        ''' is the impairment date, 1 the fund and 2 the stock, the order in which
        ''' GetHoldingForBndImpairmentAsync builds its array. Swapping two indices on either side
        ''' silently passes fund and stock to the wrong parameters, because both are strings.
        ''' </summary>
        Private Function OnBeginGetHoldingForBndImpairment(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The date arrives boxed as Object, and CType turns it back into a Date before it is
            ' passed on.
            Dim v_dtImpairDate As Date = CType(inValues(0),Date)
            Dim v_sFund As String = CType(inValues(1),String)
            Dim v_sStock As String = CType(inValues(2),String)
            Return Me.BeginGetHoldingForBndImpairment(v_dtImpairDate, v_sFund, v_sStock, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the end delegate. It completes the call and wraps the table in a one-element
        ''' array, because InvokeAsync exposes exactly the array this returns as the Results of the
        ''' completion args. An exception from the End call propagates out of here, and InvokeAsync
        ''' then reports it as Error instead.
        ''' </summary>
        Private Function OnEndGetHoldingForBndImpairment(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.DsProGenBo.LorvoVexPositionMstHstDataTable = Me.EndGetHoldingForBndImpairment(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' This is the completed delegate. Its state argument is the ClientBase completion args,
        ''' which are copied into this operation's own event args with the same results, error,
        ''' cancelled flag and user state.
        ''' </summary>
        Private Sub OnGetHoldingForBndImpairmentCompleted(ByVal state As Object)
            ' When nothing is subscribed, the method returns before casting state or building
            ' args, so the result or error of an unwatched call is simply dropped.
            If (Not (Me.GetHoldingForBndImpairmentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetHoldingForBndImpairmentCompleted(Me, New PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shorthand passes Nothing as user state, so handlers cannot use UserState to tell
        ''' apart several calls started through this overload.
        ''' </summary>
        Public Sub GetHoldingForBndImpairmentAsync(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String)
            Me.GetHoldingForBndImpairmentAsync(v_dtImpairDate, v_sFund, v_sStock, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call in the background and reports back only through the
        ''' GetHoldingForBndImpairmentCompleted event. The event is posted through the operation
        ''' InvokeAsync creates, so under a UI synchronization context it runs on the thread that
        ''' called this method.
        ''' </summary>
        Public Sub GetHoldingForBndImpairmentAsync(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal userState As Object)
            If (Me.onBeginGetHoldingForBndImpairmentDelegate Is Nothing) Then
                Me.onBeginGetHoldingForBndImpairmentDelegate = AddressOf Me.OnBeginGetHoldingForBndImpairment
            End If
            If (Me.onEndGetHoldingForBndImpairmentDelegate Is Nothing) Then
                Me.onEndGetHoldingForBndImpairmentDelegate = AddressOf Me.OnEndGetHoldingForBndImpairment
            End If
            If (Me.onGetHoldingForBndImpairmentCompletedDelegate Is Nothing) Then
                Me.onGetHoldingForBndImpairmentCompletedDelegate = AddressOf Me.OnGetHoldingForBndImpairmentCompleted
            End If
            ' For example, a call with a date, "F1" and "S1" packs the array {date, "F1", "S1"} of
            ' length 3, which OnBeginGetHoldingForBndImpairment reads at indices 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginGetHoldingForBndImpairmentDelegate, New Object() {v_dtImpairDate, v_sFund, v_sStock}, Me.onEndGetHoldingForBndImpairmentDelegate, Me.onGetHoldingForBndImpairmentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the request message to the channel unchanged. This member implements the
        ''' interface, so both the plain-argument overload and interface callers arrive here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the service answers. The five arguments are copied into one request object,
        ''' and only the typed table from the response is returned.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As PelnoVik.DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            ' The trade date is set last, matching the position it takes in every overload and in
            ' the packed Async array.
            inValue.v_dtTradedate = v_dtTradedate
            ' Calling through the interface cast reaches the request-form member that implements
            ' the contract, which then forwards to the channel.
            Dim retVal As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        ''' <summary>
        ''' Starts the request-form call on the channel without waiting. The result is collected by
        ''' passing the returned IAsyncResult to the matching End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.BeginGetTrnbyFundStockTradeDTProdType(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload and starts it. The returned
        ''' IAsyncResult must go to EndGetTrnbyFundStockTradeDTProdType, where any fault from the
        ''' service is raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetTrnbyFundStockTradeDTProdType(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is kept apart from the public End method for the same reason as the other End
        ''' pairs: the two differ only in return type, and this one returns the full response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetTrnbyFundStockTradeDTProdType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.EndGetTrnbyFundStockTradeDTProdType(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTrnbyFundStockTradeDTProdType(ByVal result As System.IAsyncResult) As PelnoVik.DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            ' The interface cast is required here; the unqualified name would bind to this same
            ' method and recurse without end.
            Dim retVal As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetTrnbyFundStockTradeDTProdType(result)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        ''' <summary>
        ''' Reads back the array packed by GetTrnbyFundStockTradeDTProdTypeAsync. For example,
        ''' {fund, stock, prodType, trnCode, date} gives indices 0 to 3 as strings and the boxed
        ''' date at 4. The four strings would be accepted in any order, so only matching the packing
        ''' order keeps them on the right parameters.
        ''' </summary>
        Private Function OnBeginGetTrnbyFundStockTradeDTProdType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFund As String = CType(inValues(0),String)
            Dim v_sStock As String = CType(inValues(1),String)
            Dim v_sProdType As String = CType(inValues(2),String)
            Dim v_sTrnCode As String = CType(inValues(3),String)
            Dim v_dtTradedate As Date = CType(inValues(4),Date)
            Return Me.BeginGetTrnbyFundStockTradeDTProdType(v_sFund, v_sStock, v_sProdType, v_sTrnCode, v_dtTradedate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the table as the only element of the result array. The event args later read the
        ''' table back from that array as Results.
        ''' </summary>
        Private Function OnEndGetTrnbyFundStockTradeDTProdType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable = Me.EndGetTrnbyFundStockTradeDTProdType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the operation's completed event only when a handler is attached, passing on the
        ''' ClientBase results, error, cancelled flag and user state unchanged.
        ''' </summary>
        Private Sub OnGetTrnbyFundStockTradeDTProdTypeCompleted(ByVal state As Object)
            If (Not (Me.GetTrnbyFundStockTradeDTProdTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTrnbyFundStockTradeDTProdTypeCompleted(Me, New PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload supplies Nothing as user state, which handlers then see as UserState.
        ''' </summary>
        Public Sub GetTrnbyFundStockTradeDTProdTypeAsync(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date)
            Me.GetTrnbyFundStockTradeDTProdTypeAsync(v_sFund, v_sStock, v_sProdType, v_sTrnCode, v_dtTradedate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call. The outcome, including any
        ''' service error, arrives only through GetTrnbyFundStockTradeDTProdTypeCompleted.
        ''' </summary>
        Public Sub GetTrnbyFundStockTradeDTProdTypeAsync(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date, ByVal userState As Object)
            If (Me.onBeginGetTrnbyFundStockTradeDTProdTypeDelegate Is Nothing) Then
                Me.onBeginGetTrnbyFundStockTradeDTProdTypeDelegate = AddressOf Me.OnBeginGetTrnbyFundStockTradeDTProdType
            End If
            If (Me.onEndGetTrnbyFundStockTradeDTProdTypeDelegate Is Nothing) Then
                Me.onEndGetTrnbyFundStockTradeDTProdTypeDelegate = AddressOf Me.OnEndGetTrnbyFundStockTradeDTProdType
            End If
            If (Me.onGetTrnbyFundStockTradeDTProdTypeCompletedDelegate Is Nothing) Then
                Me.onGetTrnbyFundStockTradeDTProdTypeCompletedDelegate = AddressOf Me.OnGetTrnbyFundStockTradeDTProdTypeCompleted
            End If
            ' The packing order fund, stock, product type, transaction code, trade date must stay
            ' identical to the indices read in OnBeginGetTrnbyFundStockTradeDTProdType.
            MyBase.InvokeAsync(Me.onBeginGetTrnbyFundStockTradeDTProdTypeDelegate, New Object() {v_sFund, v_sStock, v_sProdType, v_sTrnCode, v_dtTradedate}, Me.onEndGetTrnbyFundStockTradeDTProdTypeDelegate, Me.onGetTrnbyFundStockTradeDTProdTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-form entry point that implements the interface and hands the message to the
        ''' channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' Synchronous call that wraps the two arguments in a request object and returns only the
        ''' transaction table from the response.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As PelnoVik.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            ' The interface cast reaches the request-form member above, the one place in this
            ' operation that touches the channel for a synchronous call.
            Dim retVal As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        ''' <summary>
        ''' Starts the request-form call without waiting. The callback fires when the channel
        ''' completes, and the IAsyncResult must then be passed to the matching End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.BeginGetTrnbyMstBuyIDAccDate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request and starts it. The table comes back only when the
        ''' returned IAsyncResult is given to EndGetTrnbyMstBuyIDAccDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetTrnbyMstBuyIDAccDate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response message. It carries its own name because a public End overload
        ''' with the same single parameter returns the table instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetTrnbyMstBuyIDAccDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.EndGetTrnbyMstBuyIDAccDate(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTrnbyMstBuyIDAccDate(ByVal result As System.IAsyncResult) As PelnoVik.DsProGenBo.LorvoVexPositionTrnDataTable
            ' The cast avoids binding back to this method and reaches the response-returning
            ' interface member.
            Dim retVal As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetTrnbyMstBuyIDAccDate(result)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        ''' <summary>
        ''' Reads the array packed by GetTrnbyMstBuyIDAccDateAsync. For a call with an ID and a date
        ''' the array is {id, date} of length 2, so index 0 holds the ID string and index 1 the
        ''' boxed date.
        ''' </summary>
        Private Function OnBeginGetTrnbyMstBuyIDAccDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sMstBuyID As String = CType(inValues(0),String)
            Dim v_dtAccDate As Date = CType(inValues(1),Date)
            Return Me.BeginGetTrnbyMstBuyIDAccDate(v_sMstBuyID, v_dtAccDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array that becomes the Results of the completion args.
        ''' </summary>
        Private Function OnEndGetTrnbyMstBuyIDAccDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetTrnbyMstBuyIDAccDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the ClientBase completion args into GetTrnbyMstBuyIDAccDateCompletedEventArgs.
        ''' Nothing is raised when no handler is attached.
        ''' </summary>
        Private Sub OnGetTrnbyMstBuyIDAccDateCompleted(ByVal state As Object)
            If (Not (Me.GetTrnbyMstBuyIDAccDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTrnbyMstBuyIDAccDateCompleted(Me, New PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state.
        ''' </summary>
        Public Sub GetTrnbyMstBuyIDAccDateAsync(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date)
            Me.GetTrnbyMstBuyIDAccDateAsync(v_sMstBuyID, v_dtAccDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Assigns the delegate fields on first use and starts the call. Every result or error is
        ''' reported only through the GetTrnbyMstBuyIDAccDateCompleted event.
        ''' </summary>
        Public Sub GetTrnbyMstBuyIDAccDateAsync(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date, ByVal userState As Object)
            If (Me.onBeginGetTrnbyMstBuyIDAccDateDelegate Is Nothing) Then
                Me.onBeginGetTrnbyMstBuyIDAccDateDelegate = AddressOf Me.OnBeginGetTrnbyMstBuyIDAccDate
            End If
            If (Me.onEndGetTrnbyMstBuyIDAccDateDelegate Is Nothing) Then
                Me.onEndGetTrnbyMstBuyIDAccDateDelegate = AddressOf Me.OnEndGetTrnbyMstBuyIDAccDate
            End If
            If (Me.onGetTrnbyMstBuyIDAccDateCompletedDelegate Is Nothing) Then
                Me.onGetTrnbyMstBuyIDAccDateCompletedDelegate = AddressOf Me.OnGetTrnbyMstBuyIDAccDateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetTrnbyMstBuyIDAccDateDelegate, New Object() {v_sMstBuyID, v_dtAccDate}, Me.onEndGetTrnbyMstBuyIDAccDateDelegate, Me.onGetTrnbyMstBuyIDAccDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the request message unchanged to the channel. Because this member implements
        ''' the interface, the plain-argument overload also reaches the channel through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest) As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' Blocking call: the accounting date and fund code go into a new request, and the
        ''' settlement table from the response is returned as is, or Nothing if the response holds
        ''' none.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest = New PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        ''' <summary>
        ''' Starts the request-form call on the channel and returns the IAsyncResult that the End
        ''' method later consumes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetSettlement4Reversal(ByVal request As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetSettlement4Reversal
            Return MyBase.Channel.BeginGetSettlement4Reversal(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking counterpart of the plain-argument call. Any service fault surfaces only
        ''' when the returned IAsyncResult is passed to EndGetSettlement4Reversal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest = New PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetSettlement4Reversal(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the whole response message. It is named apart from the public End method, which
        ''' takes the same parameter and returns only the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetSettlement4Reversal(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetSettlement4Reversal
            Return MyBase.Channel.EndGetSettlement4Reversal(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetSettlement4Reversal(ByVal result As System.IAsyncResult) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            ' An unqualified call would bind back to this method, so the cast routes it to the
            ' interface member that returns the response.
            Dim retVal As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetSettlement4Reversal(result)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        ''' <summary>
        ''' Unpacks the array from GetSettlement4ReversalAsync: index 0 is the boxed accounting date
        ''' and index 1 the fund code. This puts the date first, unlike the transaction query above,
        ''' which places its date last.
        ''' </summary>
        Private Function OnBeginGetSettlement4Reversal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtAccDate As Date = CType(inValues(0),Date)
            Dim v_sFundCode As String = CType(inValues(1),String)
            Return Me.BeginGetSettlement4Reversal(v_dtAccDate, v_sFundCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the settlement table as the single element of the result array handed to the
        ''' completion args.
        ''' </summary>
        Private Function OnEndGetSettlement4Reversal(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable = Me.EndGetSettlement4Reversal(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds GetSettlement4ReversalCompletedEventArgs from the ClientBase args only when a
        ''' handler is attached to GetSettlement4ReversalCompleted.
        ''' </summary>
        Private Sub OnGetSettlement4ReversalCompleted(ByVal state As Object)
            If (Not (Me.GetSettlement4ReversalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetSettlement4ReversalCompleted(Me, New PelnoVik.RS_RadarReport.GetSettlement4ReversalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as user state.
        ''' </summary>
        Public Sub GetSettlement4ReversalAsync(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String)
            Me.GetSettlement4ReversalAsync(v_dtAccDate, v_sFundCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call. The result reaches the
        ''' caller only through the completed event.
        ''' </summary>
        Public Sub GetSettlement4ReversalAsync(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal userState As Object)
            If (Me.onBeginGetSettlement4ReversalDelegate Is Nothing) Then
                Me.onBeginGetSettlement4ReversalDelegate = AddressOf Me.OnBeginGetSettlement4Reversal
            End If
            If (Me.onEndGetSettlement4ReversalDelegate Is Nothing) Then
                Me.onEndGetSettlement4ReversalDelegate = AddressOf Me.OnEndGetSettlement4Reversal
            End If
            If (Me.onGetSettlement4ReversalCompletedDelegate Is Nothing) Then
                Me.onGetSettlement4ReversalCompletedDelegate = AddressOf Me.OnGetSettlement4ReversalCompleted
            End If
            ' The array is {date, fund code}, which must match the index order read in
            ' OnBeginGetSettlement4Reversal.
            MyBase.InvokeAsync(Me.onBeginGetSettlement4ReversalDelegate, New Object() {v_dtAccDate, v_sFundCode}, Me.onEndGetSettlement4ReversalDelegate, Me.onGetSettlement4ReversalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This has a distinct name because the public GetSettbySettID overload below takes a
        ''' String. Calls made through IWelneRioService land here, and from outside the class this
        ''' request form is reached only through that interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_RadarReport.GetSettbySettIDRequest) As PelnoVik.RS_RadarReport.GetSettbySettIDResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' Synchronous call taking only the settlement ID. The ID is placed in a new request, and
        ''' the settlement table is taken out of the response.
        ''' </summary>
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetSettbySettIDRequest = New PelnoVik.RS_RadarReport.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            ' The cast is what reaches the differently named request-form member, because no
            ' member called GetSettbySettID takes a request object.
            Dim retVal As PelnoVik.RS_RadarReport.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        ''' <summary>
        ''' Has its own name, like the request-form member above, so a BeginGetSettbySettID call
        ''' written with a request object does not bind here. Interface callers reach it through
        ''' BeginGetSettbySettID on an IWelneRioService reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_BeginGetSettbySettID(ByVal request As PelnoVik.RS_RadarReport.GetSettbySettIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetSettbySettID
            Return MyBase.Channel.BeginGetSettbySettID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the one-field request and starts it without waiting. The IAsyncResult must later
        ''' be passed to EndGetSettbySettID to get the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetSettbySettID(ByVal v_sSettleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetSettbySettIDRequest = New PelnoVik.RS_RadarReport.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            ' Only the interface cast reaches the differently named request-form Begin member.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetSettbySettID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the response message and is named apart from the public End method, which takes
        ''' the same parameter but returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetSettbySettID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetSettbySettIDResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetSettbySettID
            Return MyBase.Channel.EndGetSettbySettID(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetSettbySettID(ByVal result As System.IAsyncResult) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            ' As in the other End methods, the cast prevents the call from binding back to this
            ' method.
            Dim retVal As PelnoVik.RS_RadarReport.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetSettbySettID(result)
            Return retVal.GetSettbySettIDResult
        End Function
        
        ''' <summary>
        ''' Begin delegate that reads the settlement ID from index 0 of the packed array, the only
        ''' element it uses.
        ''' </summary>
        Private Function OnBeginGetSettbySettID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sSettleID As String = CType(inValues(0),String)
            Return Me.BeginGetSettbySettID(v_sSettleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the settlement table in a one-element array so that it can serve as the Results of
        ''' InvokeAsync completion args.
        ''' </summary>
        Private Function OnEndGetSettbySettID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable = Me.EndGetSettbySettID(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
