' Wraps a remote WCF service as a typed client, giving each operation three calling styles: a
' blocking call, a Begin/End pair, and an event-based Async method that raises a Completed event.
' Each unwrapped overload copies its plain arguments into a request message and sends it through
' the IWelneRioService interface, so the message-contract member forwards it to the channel from
' ClientBase. It then returns the single Result property of the response. For the event style, an
' Async method packs its arguments into an Object array and hands InvokeAsync three cached
' delegates. ClientBase calls them in order: the OnBegin delegate unpacks the array and starts the
' call, the OnEnd delegate wraps the typed result, and the OnCompleted delegate raises the public
' event.
Option Strict On
Option Explicit On

Imports RiskkCommonLib

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' Runs last in the GetSettbySettID event pipeline. InvokeAsync passes its completion
        ''' arguments in as state, and ClientBase posts this callback through the synchronization
        ''' context captured when the call started, so a UI caller's handlers run on the caller's
        ''' thread.
        ''' </summary>
        Private Sub OnGetSettbySettIDCompleted(ByVal state As Object)
            ' GetSettbySettIDCompletedEvent is the hidden backing field VB creates for the event,
            ' and it is Nothing while no handler is attached. RaiseEvent would already do nothing
            ' in that case, so the check only skips the cast and the allocation of event
            ' arguments.
            If (Not (Me.GetSettbySettIDCompletedEvent) Is Nothing) Then
                ' Option Strict On forces this explicit cast from Object. State is always the
                ' InvokeAsyncCompletedEventArgs that ClientBase builds, holding the array returned
                ' by the End delegate, any exception, and the cancel flag.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' The service result is not unpacked here. e.Results, the one-element array from
                ' the End delegate, is passed on whole together with Error, Cancelled and the
                ' caller's UserState.
                RaiseEvent GetSettbySettIDCompleted(Me, New GetSettbySettIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the Completed handler cannot
        ''' tell apart concurrent calls made this way.
        ''' </summary>
        Public Overloads Sub GetSettbySettIDAsync(ByVal v_sSettleID As String)
            Me.GetSettbySettIDAsync(v_sSettleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are filled on first use and reused on later calls, so repeated
        ''' Async calls do not allocate new delegates. Each field is set only when it is Nothing, so
        ''' assigning them in any order gives the same result.
        ''' </summary>
        Public Overloads Sub GetSettbySettIDAsync(ByVal v_sSettleID As String, ByVal userState As Object)
            ' The Begin delegate receives the argument array built below and must read it back by
            ' the same positions.
            If (Me.onBeginGetSettbySettIDDelegate Is Nothing) Then
                Me.onBeginGetSettbySettIDDelegate = AddressOf Me.OnBeginGetSettbySettID
            End If
            If (Me.onEndGetSettbySettIDDelegate Is Nothing) Then
                Me.onEndGetSettbySettIDDelegate = AddressOf Me.OnEndGetSettbySettID
            End If
            If (Me.onGetSettbySettIDCompletedDelegate Is Nothing) Then
                Me.onGetSettbySettIDCompletedDelegate = AddressOf Me.OnGetSettbySettIDCompleted
            End If
            ' InvokeAsync first calls the Begin delegate with this one-element array, then the End
            ' delegate when the channel finishes. It then queues the Completed delegate together
            ' with userState, which is handed unchanged to the event handler.
            Me.InvokeAsync(Me.onBeginGetSettbySettIDDelegate, New Object() {v_sSettleID}, Me.onEndGetSettbySettIDDelegate, Me.onGetSettbySettIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form that the interface requires, marked Advanced so editors hide it
        ''' from normal completion lists. It forwards the request to the channel that ClientBase
        ''' builds, with nothing added.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_RadarReport.GetBNDCounponTrnRequest) As PelnoVik.RS_RadarReport.GetBNDCounponTrnResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' Blocking form that callers normally use. It builds a request with the stock code and
        ''' date, sends it, and returns only the data table carried in the response.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As GetBNDCounponTrnRequest = New GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            ' The call goes through the interface because a plain Me.GetBNDCounponTrn(inValue)
            ' would have to pick between two overloads. The interface route always reaches the
            ' message-contract implementation above.
            Dim retVal As GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetBNDCounponTrn(inValue)
            ' Only the result member of the response wrapper is kept, and the wrapper object
            ' itself is dropped.
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start for the interface. The returned IAsyncResult must later go to an
        ''' End method for this same operation to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBNDCounponTrn(ByVal request As PelnoVik.RS_RadarReport.GetBNDCounponTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBNDCounponTrn
            Return MyBase.Channel.BeginGetBNDCounponTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped Begin overload that builds the request the same way as the blocking form.
        ''' OnBeginGetBNDCounponTrn starts event-style calls through this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetBNDCounponTrnRequest = New GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            ' Passes callback and asyncState through unchanged, so ClientBase's own callback and
            ' state come back to it when the channel completes.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetBNDCounponTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Carries a prefixed name because a method called EndGetBNDCounponTrn with the same
        ''' parameter list already exists below, returning the table. The Implements clause still
        ''' binds it to the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetBNDCounponTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBNDCounponTrnResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBNDCounponTrn
            Return MyBase.Channel.EndGetBNDCounponTrn(result)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by either Begin overload. It reaches the prefixed implementation
        ''' above through the interface and then unwraps the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBNDCounponTrn(ByVal result As System.IAsyncResult) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim retVal As GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetBNDCounponTrn(result)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. Positions must match the array built in
        ''' GetBNDCounponTrnAsync: 0 is the stock string and 1 is the boxed date.
        ''' </summary>
        Private Function OnBeginGetBNDCounponTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType unboxes the Date from its Object slot. An array built in a different order
            ' would throw InvalidCastException here instead of sending swapped values.
            Dim v_sStock As String = CType(inValues(0),String)
            Dim v_dtLCD As Date = CType(inValues(1),Date)
            Return Me.BeginGetBNDCounponTrn(v_sStock, v_dtLCD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: InvokeAsync expects results as an Object array, so the typed table is
        ''' returned as the only element.
        ''' </summary>
        Private Function OnEndGetBNDCounponTrn(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetBNDCounponTrn(result)
            ' Element 0 is what the Completed event arguments expose as the result. If the service
            ' returns Nothing, a one-element array holding Nothing is still produced.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for GetBNDCounponTrn. It skips all work when no handler is attached,
        ''' otherwise it wraps the ClientBase arguments in the operation's own event-argument type.
        ''' </summary>
        Private Sub OnGetBNDCounponTrnCompleted(ByVal state As Object)
            If (Not (Me.GetBNDCounponTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBNDCounponTrnCompleted(Me, New GetBNDCounponTrnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, so Nothing is passed as userState.
        ''' </summary>
        Public Overloads Sub GetBNDCounponTrnAsync(ByVal v_sStock As String, ByVal v_dtLCD As Date)
            Me.GetBNDCounponTrnAsync(v_sStock, v_dtLCD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the three GetBNDCounponTrn delegates on the first call only, then starts the
        ''' call through ClientBase's event-based pipeline.
        ''' </summary>
        Public Overloads Sub GetBNDCounponTrnAsync(ByVal v_sStock As String, ByVal v_dtLCD As Date, ByVal userState As Object)
            If (Me.onBeginGetBNDCounponTrnDelegate Is Nothing) Then
                Me.onBeginGetBNDCounponTrnDelegate = AddressOf Me.OnBeginGetBNDCounponTrn
            End If
            If (Me.onEndGetBNDCounponTrnDelegate Is Nothing) Then
                Me.onEndGetBNDCounponTrnDelegate = AddressOf Me.OnEndGetBNDCounponTrn
            End If
            If (Me.onGetBNDCounponTrnCompletedDelegate Is Nothing) Then
                Me.onGetBNDCounponTrnCompletedDelegate = AddressOf Me.OnGetBNDCounponTrnCompleted
            End If
            ' The array order {v_sStock, v_dtLCD} is the contract read back by
            ' OnBeginGetBNDCounponTrn. For example, stock "ABC" lands in inValues(0) and the date
            ' in inValues(1). Reordering one place without the other breaks the casts.
            Me.InvokeAsync(Me.onBeginGetBNDCounponTrnDelegate, New Object() {v_sStock, v_dtLCD}, Me.onEndGetBNDCounponTrnDelegate, Me.onGetBNDCounponTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the holdings-by-date query that passes the request message straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        ''' <summary>
        ''' Blocking form. Its three arguments fill the request's historical date, stock and fund
        ''' fields, and the holdings table from the response is returned.
        ''' </summary>
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As GetHoldingbyHistDateStockFundRequest = New GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            ' The interface cast chooses the message-contract overload over this method's own
            ' name, whose parameter list differs.
            Dim retVal As GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetHoldingbyHistDateStockFund
            Return MyBase.Channel.BeginGetHoldingbyHistDateStockFund(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same three-field request as the blocking form, but starts the call without
        ''' waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetHoldingbyHistDateStockFundRequest = New GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetHoldingbyHistDateStockFund(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed so it does not clash with the public End method below, which has the same
        ''' signature but returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetHoldingbyHistDateStockFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetHoldingbyHistDateStockFund
            Return MyBase.Channel.EndGetHoldingbyHistDateStockFund(result)
        End Function
        
        ''' <summary>
        ''' Collects the response of a call begun by BeginGetHoldingbyHistDateStockFund and returns
        ''' its result table. The IAsyncResult must come from that Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetHoldingbyHistDateStockFund(ByVal result As System.IAsyncResult) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim retVal As GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetHoldingbyHistDateStockFund(result)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        ''' <summary>
        ''' Reads three positional slots written by GetHoldingbyHistDateStockFundAsync: 0 the date,
        ''' 1 the stock and 2 the fund. The two strings are next to each other, so swapping them in
        ''' the array would not fail a cast and would silently query the wrong fund.
        ''' </summary>
        Private Function OnBeginGetHoldingbyHistDateStockFund(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtHistDate As Date = CType(inValues(0),Date)
            Dim v_sStock As String = CType(inValues(1),String)
            Dim v_sFund As String = CType(inValues(2),String)
            Return Me.BeginGetHoldingbyHistDateStockFund(v_dtHistDate, v_sStock, v_sFund, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the holdings table into the single-element Object array that InvokeAsync hands on
        ''' to the Completed callback.
        ''' </summary>
        Private Function OnEndGetHoldingbyHistDateStockFund(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProGenBo.LorvoVexPositionMstHstDataTable = Me.EndGetHoldingbyHistDateStockFund(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetHoldingbyHistDateStockFundCompleted with the array, error, cancel flag and
        ''' caller state from the finished InvokeAsync call.
        ''' </summary>
        Private Sub OnGetHoldingbyHistDateStockFundCompleted(ByVal state As Object)
            If (Not (Me.GetHoldingbyHistDateStockFundCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetHoldingbyHistDateStockFundCompleted(Me, New GetHoldingbyHistDateStockFundCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the four-argument form with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetHoldingbyHistDateStockFundAsync(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String)
            Me.GetHoldingbyHistDateStockFundAsync(v_dtHistDate, v_sStock, v_sFund, Nothing)
        End Sub
        
        ''' <summary>
        ''' On the first call, caches delegates to the OnBegin, OnEnd and OnCompleted methods for
        ''' this operation in instance fields. Later calls reuse them.
        ''' </summary>
        Public Overloads Sub GetHoldingbyHistDateStockFundAsync(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String, ByVal userState As Object)
            If (Me.onBeginGetHoldingbyHistDateStockFundDelegate Is Nothing) Then
                Me.onBeginGetHoldingbyHistDateStockFundDelegate = AddressOf Me.OnBeginGetHoldingbyHistDateStockFund
            End If
            If (Me.onEndGetHoldingbyHistDateStockFundDelegate Is Nothing) Then
                Me.onEndGetHoldingbyHistDateStockFundDelegate = AddressOf Me.OnEndGetHoldingbyHistDateStockFund
            End If
            If (Me.onGetHoldingbyHistDateStockFundCompletedDelegate Is Nothing) Then
                Me.onGetHoldingbyHistDateStockFundCompletedDelegate = AddressOf Me.OnGetHoldingbyHistDateStockFundCompleted
            End If
            ' The order {date, stock, fund} here must match the indices read in
            ' OnBeginGetHoldingbyHistDateStockFund.
            Me.InvokeAsync(Me.onBeginGetHoldingbyHistDateStockFundDelegate, New Object() {v_dtHistDate, v_sStock, v_sFund}, Me.onEndGetHoldingbyHistDateStockFundDelegate, Me.onGetHoldingbyHistDateStockFundCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike most operations, the message-contract member here has the prefixed name. The
        ''' plain name GetTop1HoldingbyStock is left free for the unwrapped overload, so callers can
        ''' only reach this method through the interface or by this name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockRequest) As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Returns a table type from dsProBndFo rather than DsProGenBo, unlike the other holdings
        ''' query, even though the type name is the same. Callers must use this namespace's type.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim inValue As GetTop1HoldingbyStockRequest = New GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            ' The interface cast is needed here: Me has no public GetTop1HoldingbyStock that takes
            ' a request, so only the interface route reaches the prefixed implementation.
            Dim retVal As GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetTop1HoldingbyStock(inValue)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' Prefixed for the same reason as the synchronous member, which leaves
        ''' BeginGetTop1HoldingbyStock for the one-string overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginGetTop1HoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetTop1HoldingbyStock
            Return MyBase.Channel.BeginGetTop1HoldingbyStock(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single stock code in a request and starts the call through the prefixed
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTop1HoldingbyStock(ByVal v_sStock As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetTop1HoldingbyStockRequest = New GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetTop1HoldingbyStock(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End for the interface, kept apart by name from the public End that returns the
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetTop1HoldingbyStock(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetTop1HoldingbyStock
            Return MyBase.Channel.EndGetTop1HoldingbyStock(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns the dsProBndFo table taken from the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTop1HoldingbyStock(ByVal result As System.IAsyncResult) As dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim retVal As GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetTop1HoldingbyStock(result)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' Only one slot is read. GetTop1HoldingbyStockAsync stores the stock code at index 0.
        ''' </summary>
        Private Function OnBeginGetTop1HoldingbyStock(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sStock As String = CType(inValues(0),String)
            Return Me.BeginGetTop1HoldingbyStock(v_sStock, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array for InvokeAsync, holding the table or Nothing.
        ''' </summary>
        Private Function OnEndGetTop1HoldingbyStock(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.LorvoVexPositionMstHstDataTable = Me.EndGetTop1HoldingbyStock(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building event arguments when no handler is attached, otherwise raises
        ''' GetTop1HoldingbyStockCompleted on the context where the call began.
        ''' </summary>
        Private Sub OnGetTop1HoldingbyStockCompleted(ByVal state As Object)
            If (Not (Me.GetTop1HoldingbyStockCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTop1HoldingbyStockCompleted(Me, New GetTop1HoldingbyStockCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so the handler sees Nothing in UserState.
        ''' </summary>
        Public Overloads Sub GetTop1HoldingbyStockAsync(ByVal v_sStock As String)
            Me.GetTop1HoldingbyStockAsync(v_sStock, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates lazily and then queues the call. Because the fields are
        ''' reused, all GetTop1HoldingbyStock calls share the same handler chain.
        ''' </summary>
        Public Overloads Sub GetTop1HoldingbyStockAsync(ByVal v_sStock As String, ByVal userState As Object)
            If (Me.onBeginGetTop1HoldingbyStockDelegate Is Nothing) Then
                Me.onBeginGetTop1HoldingbyStockDelegate = AddressOf Me.OnBeginGetTop1HoldingbyStock
            End If
            If (Me.onEndGetTop1HoldingbyStockDelegate Is Nothing) Then
                Me.onEndGetTop1HoldingbyStockDelegate = AddressOf Me.OnEndGetTop1HoldingbyStock
            End If
            If (Me.onGetTop1HoldingbyStockCompletedDelegate Is Nothing) Then
                Me.onGetTop1HoldingbyStockCompletedDelegate = AddressOf Me.OnGetTop1HoldingbyStockCompleted
            End If
            ' The one-element array {v_sStock} matches the single index that
            ' OnBeginGetTop1HoldingbyStock reads.
            Me.InvokeAsync(Me.onBeginGetTop1HoldingbyStockDelegate, New Object() {v_sStock}, Me.onEndGetTop1HoldingbyStockDelegate, Me.onGetTop1HoldingbyStockCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the reverse-repo bond lookup that sends the request message
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' Blocking form with four inputs: a fund code, placement and maturity dates, and an
        ''' Integer case value. The case value is sent to the service as is, with no range check
        ''' here.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable
            Dim inValue As GetReverseRepoBndbyFundCodeRequest = New GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            ' All four fields are set before sending. A Date left unset would go out as its
            ' default value rather than cause an error.
            inValue.v_case = v_case
            ' The interface route reaches the message-contract overload instead of this same-named
            ' four-argument method.
            Dim retVal As GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetReverseRepoBndbyFundCode
            Return MyBase.Channel.BeginGetReverseRepoBndbyFundCode(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the four-argument overload. It fills the same request fields
        ''' in the same order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetReverseRepoBndbyFundCodeRequest = New GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetReverseRepoBndbyFundCode(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of the interface End. The public name is left to the
        ''' table-returning method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetReverseRepoBndbyFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetReverseRepoBndbyFundCode
            Return MyBase.Channel.EndGetReverseRepoBndbyFundCode(result)
        End Function
        
        ''' <summary>
        ''' Ends a reverse-repo bond call and unwraps the bond table from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReverseRepoBndbyFundCode(ByVal result As System.IAsyncResult) As DsProBndBo.ReverseRepoBondDataDataTable
            Dim retVal As GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetReverseRepoBndbyFundCode(result)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        ''' <summary>
        ''' Unpacks four slots in the order GetReverseRepoBndbyFundCodeAsync writes them. For
        ''' example, the array {"F1", placement, maturity, 2} becomes fund code "F1", the two dates,
        ''' and case 2.
        ''' </summary>
        Private Function OnBeginGetReverseRepoBndbyFundCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_qFundCode As String = CType(inValues(0),String)
            Dim v_PlacementDate As Date = CType(inValues(1),Date)
            Dim v_MaturityDate As Date = CType(inValues(2),Date)
            ' Slot 3 holds a boxed Integer, and CType unboxes it. Slots 1 and 2 are both Dates, so
            ' swapping placement and maturity in the array would pass the casts unnoticed.
            Dim v_case As Integer = CType(inValues(3),Integer)
            Return Me.BeginGetReverseRepoBndbyFundCode(v_qFundCode, v_PlacementDate, v_MaturityDate, v_case, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the bond table into the one-element array that InvokeAsync expects from its End
        ''' delegate.
        ''' </summary>
        Private Function OnEndGetReverseRepoBndbyFundCode(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.ReverseRepoBondDataDataTable = Me.EndGetReverseRepoBndbyFundCode(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the ClientBase completion arguments into
        ''' GetReverseRepoBndbyFundCodeCompletedEventArgs and raises the event if anyone is
        ''' listening.
        ''' </summary>
        Private Sub OnGetReverseRepoBndbyFundCodeCompleted(ByVal state As Object)
            If (Not (Me.GetReverseRepoBndbyFundCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReverseRepoBndbyFundCodeCompleted(Me, New GetReverseRepoBndbyFundCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub GetReverseRepoBndbyFundCodeAsync(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer)
            Me.GetReverseRepoBndbyFundCodeAsync(v_qFundCode, v_PlacementDate, v_MaturityDate, v_case, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three delegate fields for this operation on first use, then hands the four
        ''' arguments to InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetReverseRepoBndbyFundCodeAsync(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer, ByVal userState As Object)
            If (Me.onBeginGetReverseRepoBndbyFundCodeDelegate Is Nothing) Then
                Me.onBeginGetReverseRepoBndbyFundCodeDelegate = AddressOf Me.OnBeginGetReverseRepoBndbyFundCode
            End If
            If (Me.onEndGetReverseRepoBndbyFundCodeDelegate Is Nothing) Then
                Me.onEndGetReverseRepoBndbyFundCodeDelegate = AddressOf Me.OnEndGetReverseRepoBndbyFundCode
            End If
            If (Me.onGetReverseRepoBndbyFundCodeCompletedDelegate Is Nothing) Then
                Me.onGetReverseRepoBndbyFundCodeCompletedDelegate = AddressOf Me.OnGetReverseRepoBndbyFundCodeCompleted
            End If
            ' The array order {fund code, placement date, maturity date, case} is the layout
            ' OnBeginGetReverseRepoBndbyFundCode depends on, index by index.
            Me.InvokeAsync(Me.onBeginGetReverseRepoBndbyFundCodeDelegate, New Object() {v_qFundCode, v_PlacementDate, v_MaturityDate, v_case}, Me.onEndGetReverseRepoBndbyFundCodeDelegate, Me.onGetReverseRepoBndbyFundCodeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for the reverse-repo listing query, forwarding the request to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoRDdataRequest) As PelnoVik.RS_RadarReport.GetReverseRepoRDdataResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' The argument order here is the placement date first, then the fund and transaction
        ''' codes. This differs from the bond lookup, where the fund code comes first.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim inValue As GetReverseRepoRDdataRequest = New GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            ' The interface cast selects the request-message overload, and the listing table is
            ' then taken from the response.
            Dim retVal As GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoRDdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoRDdataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetReverseRepoRDdata
            Return MyBase.Channel.BeginGetReverseRepoRDdata(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the listing request with the date and the two codes, then starts the call through
        ''' the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetReverseRepoRDdataRequest = New GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetReverseRepoRDdata(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End for the interface, named with the prefix so the public End can return the table
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetReverseRepoRDdata(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoRDdataResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetReverseRepoRDdata
            Return MyBase.Channel.EndGetReverseRepoRDdata(result)
        End Function
        
        ''' <summary>
        ''' Finishes a listing call and returns its table. The IAsyncResult must come from a
        ''' BeginGetReverseRepoRDdata call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReverseRepoRDdata(ByVal result As System.IAsyncResult) As DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim retVal As GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetReverseRepoRDdata(result)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the date, then the fund code at 1 and the transaction code at 2. Both codes
        ''' are strings, so an array with them swapped would still cast and send them reversed.
        ''' </summary>
        Private Function OnBeginGetReverseRepoRDdata(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_PlacementDate As Date = CType(inValues(0),Date)
            Dim v_qFundCode As String = CType(inValues(1),String)
            Dim v_qTrnCode As String = CType(inValues(2),String)
            Return Me.BeginGetReverseRepoRDdata(v_PlacementDate, v_qFundCode, v_qTrnCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the listing table as the single element of the Object array passed on to the
        ''' Completed callback.
        ''' </summary>
        Private Function OnEndGetReverseRepoRDdata(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.ReverseRepoRDListingDataDataTable = Me.EndGetReverseRepoRDdata(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetReverseRepoRDdataCompleted with the packed result, error, cancel flag and user
        ''' state, and does nothing when no handler is attached.
        ''' </summary>
        Private Sub OnGetReverseRepoRDdataCompleted(ByVal state As Object)
            If (Not (Me.GetReverseRepoRDdataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetReverseRepoRDdataCompleted(Me, New GetReverseRepoRDdataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short form that adds Nothing as userState and passes the three arguments on in the same
        ''' order.
        ''' </summary>
        Public Overloads Sub GetReverseRepoRDdataAsync(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String)
            Me.GetReverseRepoRDdataAsync(v_PlacementDate, v_qFundCode, v_qTrnCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
