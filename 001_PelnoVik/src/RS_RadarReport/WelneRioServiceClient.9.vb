' Client proxy for a remote WCF service, offering each operation three ways: a blocking call, a
' Begin/End pair, and an Async method that reports back through a Completed event. Plain arguments
' are copied into a request message object. That object goes through the explicit interface
' implementation to MyBase.Channel, and the reply message is unwrapped to its result table, if it
' has one. The Async methods give ClientBase.InvokeAsync three private adapters. OnBegin reads the
' Object array of arguments back by position and calls the Begin wrapper, OnEnd packs the End
' wrapper's result into an Object array, and OnCompleted turns the completion state into typed
' event arguments. Each adapter delegate is cached in a field of this client instance on first use
' and reused by later calls of the same operation.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the BndDTwithLimit method.
        '''</summary>
        Public Sub BndDTwithLimitAsync(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean, ByVal userState As Object)
            ' Each adapter delegate is created only while its field is still Nothing, so the first
            ' Async call on this client instance builds all three and every later call reuses the
            ' same delegate objects.
            If (Me.onBeginBndDTwithLimitDelegate Is Nothing) Then
                Me.onBeginBndDTwithLimitDelegate = AddressOf Me.OnBeginBndDTwithLimit
            End If
            If (Me.onEndBndDTwithLimitDelegate Is Nothing) Then
                Me.onEndBndDTwithLimitDelegate = AddressOf Me.OnEndBndDTwithLimit
            End If
            If (Me.onBndDTwithLimitCompletedDelegate Is Nothing) Then
                Me.onBndDTwithLimitCompletedDelegate = AddressOf Me.OnBndDTwithLimitCompleted
            End If
            ' The argument array order is the contract with the begin adapter, which reads the
            ' values back by index: v_DT at 0 through ov_bCrossTrade at 7, eight values in all.
            ' userState is not part of the array; InvokeAsync carries it through and hands it back
            ' in the completion state as UserState, so a caller can tell overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginBndDTwithLimitDelegate, New Object() {v_DT, v_sStockCode, v_sTrnMode, v_iRange, v_dtTradeDate, v_sAction, ov_bLimit, ov_bCrossTrade}, Me.onEndBndDTwithLimitDelegate, Me.onBndDTwithLimitCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member. EditorBrowsable Advanced hides it from
        ''' IntelliSense by default, so callers mostly see the string-based overload below. It sends
        ''' an already built request message straight through the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse Implements IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that wraps the breach ID in a request message and returns the
        ''' FoBndPositionTrnDataTable carried by the reply. Nothing here catches exceptions, so any
        ''' failure from the channel reaches the caller unchanged.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As GetFoBndTranByBreachIDRequest = New GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            ' Casting Me to IWelneRioService routes the call to the explicit implementation above,
            ' not back into this overload, and that implementation forwards the message to
            ' MyBase.Channel.
            Dim retVal As GetFoBndTranByBreachIDResponse = CType(Me,IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_BeginGetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IWelneRioService.BeginGetFoBndTranByBreachID
            Return MyBase.Channel.BeginGetFoBndTranByBreachID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The caller must later pass the returned IAsyncResult
        ''' to EndGetFoBndTranByBreachID to get the table. callback and asyncState go to the channel
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetFoBndTranByBreachID(ByVal v_strBreachID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetFoBndTranByBreachIDRequest = New GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Return CType(Me,IWelneRioService).BeginGetFoBndTranByBreachID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetFoBndTranByBreachID(ByVal result As System.IAsyncResult) As GetFoBndTranByBreachIDResponse Implements IWelneRioService.EndGetFoBndTranByBreachID
            Return MyBase.Channel.EndGetFoBndTranByBreachID(result)
        End Function
        
        ''' <summary>
        ''' Finishes a call begun by BeginGetFoBndTranByBreachID; a fault from the service is thrown
        ''' here, not at the Begin call, and the reply is unwrapped to its table just as the
        ''' blocking call does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetFoBndTranByBreachID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            Dim retVal As GetFoBndTranByBreachIDResponse = CType(Me,IWelneRioService).EndGetFoBndTranByBreachID(result)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. inValues is the one-element array built in
        ''' GetFoBndTranByBreachIDAsync, so index 0 holds the breach ID.
        ''' </summary>
        Private Function OnBeginGetFoBndTranByBreachID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_strBreachID As String = CType(inValues(0),String)
            Return Me.BeginGetFoBndTranByBreachID(v_strBreachID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter that boxes the single result table into a one-element array; InvokeAsync
        ''' passes that array on as Results in the completion state.
        ''' </summary>
        Private Function OnEndGetFoBndTranByBreachID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetFoBndTranByBreachID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion adapter that InvokeAsync runs once the call ends. state is an
        ''' InvokeAsyncCompletedEventArgs holding Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnGetFoBndTranByBreachIDCompleted(ByVal state As Object)
            ' GetFoBndTranByBreachIDCompletedEvent is the backing field Visual Basic generates for
            ' the event. Checking it first skips building event arguments when no handler is
            ' attached.
            If (Not (Me.GetFoBndTranByBreachIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' e.Results is the array from OnEndGetFoBndTranByBreachID. Error and Cancelled are
                ' passed on as they are, so a failed call still raises this event, and handlers
                ' need to look at Error before using the result.
                RaiseEvent GetFoBndTranByBreachIDCompleted(Me, New GetFoBndTranByBreachIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the GetFoBndTranByBreachID method.
        '''</summary>
        Public Sub GetFoBndTranByBreachIDAsync(ByVal v_strBreachID As String)
            ' Passes Nothing as the user state, so a handler cannot use UserState to tell
            ' concurrent calls from this overload apart.
            Me.GetFoBndTranByBreachIDAsync(v_strBreachID, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the GetFoBndTranByBreachID method.
        '''</summary>
        Public Sub GetFoBndTranByBreachIDAsync(ByVal v_strBreachID As String, ByVal userState As Object)
            ' Same lazy setup as in BndDTwithLimitAsync: the begin, end and completion adapters
            ' are bound once and kept for the life of this client instance.
            If (Me.onBeginGetFoBndTranByBreachIDDelegate Is Nothing) Then
                Me.onBeginGetFoBndTranByBreachIDDelegate = AddressOf Me.OnBeginGetFoBndTranByBreachID
            End If
            If (Me.onEndGetFoBndTranByBreachIDDelegate Is Nothing) Then
                Me.onEndGetFoBndTranByBreachIDDelegate = AddressOf Me.OnEndGetFoBndTranByBreachID
            End If
            If (Me.onGetFoBndTranByBreachIDCompletedDelegate Is Nothing) Then
                Me.onGetFoBndTranByBreachIDCompletedDelegate = AddressOf Me.OnGetFoBndTranByBreachIDCompleted
            End If
            ' The breach ID is boxed into a one-element array that OnBeginGetFoBndTranByBreachID
            ' reads at index 0. InvokeAsync returns at once, and the table arrives only through
            ' the GetFoBndTranByBreachIDCompleted event.
            MyBase.InvokeAsync(Me.onBeginGetFoBndTranByBreachIDDelegate, New Object() {v_strBreachID}, Me.onEndGetFoBndTranByBreachIDDelegate, Me.onGetFoBndTranByBreachIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract implementation for the upload. It shares the name UploadBoBndbyTranID with the
        ''' public Sub below, and only its request-message parameter tells the two apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse Implements IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        ''' <summary>
        ''' Blocking upload that copies the transaction ID and upload flag into the request message.
        ''' The reply carries no value for the caller, so the call succeeds only by returning
        ''' without an exception.
        ''' </summary>
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As UploadBoBndbyTranIDRequest = New UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            Dim retVal As UploadBoBndbyTranIDResponse = CType(Me,IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IWelneRioService.BeginUploadBoBndbyTranID
            Return MyBase.Channel.BeginUploadBoBndbyTranID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Overload taking plain strings. It builds the request message and starts the call through
        ''' the interface member above, which has the same name but takes the message object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As UploadBoBndbyTranIDRequest = New UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            Return CType(Me,IWelneRioService).BeginUploadBoBndbyTranID(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndUploadBoBndbyTranID(ByVal result As System.IAsyncResult) As UploadBoBndbyTranIDResponse Implements IWelneRioService.EndUploadBoBndbyTranID
            Return MyBase.Channel.EndUploadBoBndbyTranID(result)
        End Function
        
        ''' <summary>
        ''' Completes the upload. It returns nothing, but it must still be called with the
        ''' IAsyncResult so that a fault raised by the service is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndUploadBoBndbyTranID(ByVal result As System.IAsyncResult)
            Dim retVal As UploadBoBndbyTranIDResponse = CType(Me,IWelneRioService).EndUploadBoBndbyTranID(result)
        End Sub
        
        ''' <summary>
        ''' The indices mirror the array built in UploadBoBndbyTranIDAsync: transaction ID at 0,
        ''' upload flag at 1. Because both are String, swapping them on one side would send the flag
        ''' as the ID with no type error.
        ''' </summary>
        Private Function OnBeginUploadBoBndbyTranID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFoTrnID As String = CType(inValues(0),String)
            Dim v_sUploadFlag As String = CType(inValues(1),String)
            Return Me.BeginUploadBoBndbyTranID(v_sFoTrnID, v_sUploadFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of an array because the operation has no result, and the
        ''' completion adapter never reads Results.
        ''' </summary>
        Private Function OnEndUploadBoBndbyTranID(ByVal result As System.IAsyncResult) As Object()
            Me.EndUploadBoBndbyTranID(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' As with the other completion adapters, the event's backing field is tested first, and
        ''' state is cast to the InvokeAsyncCompletedEventArgs that InvokeAsync supplies.
        ''' </summary>
        Private Sub OnUploadBoBndbyTranIDCompleted(ByVal state As Object)
            If (Not (Me.UploadBoBndbyTranIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs rather than a typed class because there is no
                ' result to carry, only Error, Cancelled and UserState.
                RaiseEvent UploadBoBndbyTranIDCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the UploadBoBndbyTranID method.
        '''</summary>
        Public Sub UploadBoBndbyTranIDAsync(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            ' Passes Nothing as the user state and keeps the argument order, so the completion
            ' event gets a UserState of Nothing.
            Me.UploadBoBndbyTranIDAsync(v_sFoTrnID, v_sUploadFlag, Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the UploadBoBndbyTranID method.
        '''</summary>
        Public Sub UploadBoBndbyTranIDAsync(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String, ByVal userState As Object)
            ' The three upload adapters are bound on first use and reused afterwards, as for the
            ' other operations.
            If (Me.onBeginUploadBoBndbyTranIDDelegate Is Nothing) Then
                Me.onBeginUploadBoBndbyTranIDDelegate = AddressOf Me.OnBeginUploadBoBndbyTranID
            End If
            If (Me.onEndUploadBoBndbyTranIDDelegate Is Nothing) Then
                Me.onEndUploadBoBndbyTranIDDelegate = AddressOf Me.OnEndUploadBoBndbyTranID
            End If
            If (Me.onUploadBoBndbyTranIDCompletedDelegate Is Nothing) Then
                Me.onUploadBoBndbyTranIDCompletedDelegate = AddressOf Me.OnUploadBoBndbyTranIDCompleted
            End If
            ' The two strings are packed in the order OnBeginUploadBoBndbyTranID reads them. For
            ' example, ID "X" and flag "F" become the array {"X", "F"}, read back as inValues(0) =
            ' "X" and inValues(1) = "F".
            MyBase.InvokeAsync(Me.onBeginUploadBoBndbyTranIDDelegate, New Object() {v_sFoTrnID, v_sUploadFlag}, Me.onEndUploadBoBndbyTranIDDelegate, Me.onUploadBoBndbyTranIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract implementation that forwards the print-data request message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse Implements IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, yet an empty request message is still built and sent because the
        ''' contract operation is defined on message types. The reply's result is the confirmation
        ''' letter table.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As PelnoVik.RS_RadarReport.dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            Dim inValue As GetBndConfirmationPrintDataRequest = New GetBndConfirmationPrintDataRequest()
            Dim retVal As GetBndConfirmationPrintDataResponse = CType(Me,IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IWelneRioService.BeginGetBndConfirmationPrintData
            Return MyBase.Channel.BeginGetBndConfirmationPrintData(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Overload with only callback and state. It builds the empty request itself before
        ''' starting the call through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetBndConfirmationPrintData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As GetBndConfirmationPrintDataRequest = New GetBndConfirmationPrintDataRequest()
            Return CType(Me,IWelneRioService).BeginGetBndConfirmationPrintData(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndGetBndConfirmationPrintData(ByVal result As System.IAsyncResult) As GetBndConfirmationPrintDataResponse Implements IWelneRioService.EndGetBndConfirmationPrintData
            Return MyBase.Channel.EndGetBndConfirmationPrintData(result)
        End Function
        
        ''' <summary>
        ''' Finishes a print-data call and unwraps the reply to its confirmation letter table;
        ''' faults from the service are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetBndConfirmationPrintData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            Dim retVal As GetBndConfirmationPrintDataResponse = CType(Me,IWelneRioService).EndGetBndConfirmationPrintData(result)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        ''' <summary>
        ''' inValues is ignored because GetBndConfirmationPrintDataAsync passes Nothing for it, and
        ''' the operation has no inputs to read.
        ''' </summary>
        Private Function OnBeginGetBndConfirmationPrintData(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetBndConfirmationPrintData(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result table in a one-element array so the completion adapter can hand it on
        ''' through e.Results.
        ''' </summary>
        Private Function OnEndGetBndConfirmationPrintData(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsProBndFo.sp_RPTVBndConfirmationLetterDataTable = Me.EndGetBndConfirmationPrintData(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetBndConfirmationPrintDataCompleted(ByVal state As Object)
            If (Not (Me.GetBndConfirmationPrintDataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Passes the results array, error, cancellation flag and user state into the typed
                ' event arguments for this operation.
                RaiseEvent GetBndConfirmationPrintDataCompleted(Me, New GetBndConfirmationPrintDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the GetBndConfirmationPrintData method.
        '''</summary>
        Public Sub GetBndConfirmationPrintDataAsync()
            ' Starts the call with a user state of Nothing.
            Me.GetBndConfirmationPrintDataAsync(Nothing)
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the GetBndConfirmationPrintData method.
        '''</summary>
        Public Sub GetBndConfirmationPrintDataAsync(ByVal userState As Object)
            ' The print-data adapters follow the same bind-once pattern as the other Async
            ' methods.
            If (Me.onBeginGetBndConfirmationPrintDataDelegate Is Nothing) Then
                Me.onBeginGetBndConfirmationPrintDataDelegate = AddressOf Me.OnBeginGetBndConfirmationPrintData
            End If
            If (Me.onEndGetBndConfirmationPrintDataDelegate Is Nothing) Then
                Me.onEndGetBndConfirmationPrintDataDelegate = AddressOf Me.OnEndGetBndConfirmationPrintData
            End If
            If (Me.onGetBndConfirmationPrintDataCompletedDelegate Is Nothing) Then
                Me.onGetBndConfirmationPrintDataCompletedDelegate = AddressOf Me.OnGetBndConfirmationPrintDataCompleted
            End If
            ' Nothing is passed instead of an argument array. This works only because
            ' OnBeginGetBndConfirmationPrintData never indexes inValues; adding an index there
            ' would fail on this call.
            MyBase.InvokeAsync(Me.onBeginGetBndConfirmationPrintDataDelegate, Nothing, Me.onEndGetBndConfirmationPrintDataDelegate, Me.onGetBndConfirmationPrintDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract implementation that forwards a fully populated AddFoBndTransactionRequest
        ''' through the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse Implements IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Blocking call with 27 arguments. Each one is copied into the member of
        ''' AddFoBndTransactionRequest with the same name, and the reply's FoBndPositionTrnDataTable
        ''' is returned. Nothing is checked here, so dates, prices and IDs reach the service exactly
        ''' as given.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As AddFoBndTransactionRequest = New AddFoBndTransactionRequest()
            inValue.v_DTdataGrid = v_DTdataGrid
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sTran = v_sTran
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dCoupon = v_dCoupon
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_bFrontOffice = v_bFrontOffice
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sApprovalID = v_sApprovalID
            inValue.v_sBreachID = v_sBreachID
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCross = v_iCross
            inValue.v_sPriceType = v_sPriceType
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            inValue.ov_bOrder = ov_bOrder
            inValue.ov_sRepID = ov_sRepID
            ' Goes through the interface cast so the explicit implementation, not this overload,
            ' sends the message.
            Dim retVal As AddFoBndTransactionResponse = CType(Me,IWelneRioService).AddFoBndTransaction(inValue)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginAddFoBndTransaction(ByVal request As AddFoBndTransactionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IWelneRioService.BeginAddFoBndTransaction
            Return MyBase.Channel.BeginAddFoBndTransaction(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs the same 27-field copy as the blocking overload, followed by callback and
        ''' asyncState. When a field is added to the request, both copies and the Async packing
        ''' order must change together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginAddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As AddFoBndTransactionRequest = New AddFoBndTransactionRequest()
            inValue.v_DTdataGrid = v_DTdataGrid
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sTran = v_sTran
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dCoupon = v_dCoupon
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_bFrontOffice = v_bFrontOffice
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sApprovalID = v_sApprovalID
            inValue.v_sBreachID = v_sBreachID
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCross = v_iCross
            inValue.v_sPriceType = v_sPriceType
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            inValue.ov_bOrder = ov_bOrder
            inValue.ov_sRepID = ov_sRepID
            ' Starts the call through the interface member; the IAsyncResult must later be passed
            ' to EndAddFoBndTransaction.
            Return CType(Me,IWelneRioService).BeginAddFoBndTransaction(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IWelneRioService_EndAddFoBndTransaction(ByVal result As System.IAsyncResult) As AddFoBndTransactionResponse Implements IWelneRioService.EndAddFoBndTransaction
            Return MyBase.Channel.EndAddFoBndTransaction(result)
        End Function
        
        ''' <summary>
        ''' Finishes the add call and returns the table carried by the reply; a service fault is
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndAddFoBndTransaction(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            Dim retVal As AddFoBndTransactionResponse = CType(Me,IWelneRioService).EndAddFoBndTransaction(result)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        ''' <summary>
        ''' Reads the 27 boxed arguments back by fixed position, from v_DTdataGrid at 0 to ov_sRepID
        ''' at 26. This must match the order of the array the Async method builds. For example,
        ''' index 11 is v_dPrice and index 12 is v_dMaxPrice, so reordering one side would silently
        ''' swap two Double values with no type error.
        ''' </summary>
        Private Function OnBeginAddFoBndTransaction(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DTdataGrid As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sStockCode As String = CType(inValues(1),String)
            Dim v_iTranMethod As Integer = CType(inValues(2),Integer)
            Dim v_sTran As String = CType(inValues(3),String)
            Dim v_iFrequency As Integer = CType(inValues(4),Integer)
            Dim v_dtTradeDate As Date = CType(inValues(5),Date)
            Dim v_dtValueDate As Date = CType(inValues(6),Date)
            Dim v_sSettCurr As String = CType(inValues(7),String)
            Dim v_dCoupon As Double = CType(inValues(8),Double)
            Dim v_dYield As Double = CType(inValues(9),Double)
            Dim v_sCPCode As String = CType(inValues(10),String)
            Dim v_dPrice As Double = CType(inValues(11),Double)
            Dim v_dMaxPrice As Double = CType(inValues(12),Double)
            Dim v_dtLCD As Date = CType(inValues(13),Date)
            Dim v_dtNCD As Date = CType(inValues(14),Date)
            Dim v_bFrontOffice As Boolean = CType(inValues(15),Boolean)
            Dim v_dtMaturityDate As Date = CType(inValues(16),Date)
            Dim v_sApprovalID As String = CType(inValues(17),String)
            Dim v_sBreachID As String = CType(inValues(18),String)
            Dim v_dtAccDate As Date = CType(inValues(19),Date)
            Dim v_dWSPrice As Double = CType(inValues(20),Double)
            Dim v_iCross As Integer = CType(inValues(21),Integer)
            Dim v_sPriceType As String = CType(inValues(22),String)
            Dim v_sRemark As String = CType(inValues(23),String)
            Dim v_sDealerName As String = CType(inValues(24),String)
            Dim ov_bOrder As Boolean = CType(inValues(25),Boolean)
            Dim ov_sRepID As String = CType(inValues(26),String)
            ' callback and asyncState come from InvokeAsync and are passed on untouched after the
            ' 27 unpacked values.
            Return Me.BeginAddFoBndTransaction(v_DTdataGrid, v_sStockCode, v_iTranMethod, v_sTran, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sSettCurr, v_dCoupon, v_dYield, v_sCPCode, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_bFrontOffice, v_dtMaturityDate, v_sApprovalID, v_sBreachID, v_dtAccDate, v_dWSPrice, v_iCross, v_sPriceType, v_sRemark, v_sDealerName, ov_bOrder, ov_sRepID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the returned table into a one-element array for the completion adapter.
        ''' </summary>
        Private Function OnEndAddFoBndTransaction(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable = Me.EndAddFoBndTransaction(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddFoBndTransactionCompleted only when a handler is attached, after casting state
        ''' to the InvokeAsyncCompletedEventArgs supplied by InvokeAsync.
        ''' </summary>
        Private Sub OnAddFoBndTransactionCompleted(ByVal state As Object)
            If (Not (Me.AddFoBndTransactionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' e.Results holds the one-element array from OnEndAddFoBndTransaction. Error,
                ' Cancelled and UserState are passed on unchanged.
                RaiseEvent AddFoBndTransactionCompleted(Me, New AddFoBndTransactionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begins an asynchronous operation to invoke the AddFoBndTransaction method.
        '''</summary>
        Public Sub AddFoBndTransactionAsync(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String)
            ' Passes Nothing as the user state to the overload that also takes userState, keeping
            ' all 27 arguments in the same order.
            Me.AddFoBndTransactionAsync(v_DTdataGrid, v_sStockCode, v_iTranMethod, v_sTran, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sSettCurr, v_dCoupon, v_dYield, v_sCPCode, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_bFrontOffice, v_dtMaturityDate, v_sApprovalID, v_sBreachID, v_dtAccDate, v_dWSPrice, v_iCross, v_sPriceType, v_sRemark, v_sDealerName, ov_bOrder, ov_sRepID, Nothing)
        End Sub
        
    End Class
    
End Namespace
