' Wraps a WCF ClientBase channel for ICashService so that several remote operations can be called
' in up to three styles. The first style is a request-level call that hands a request message
' straight to the channel. The second is a typed overload that copies plain arguments into that
' request and unwraps one result field. The third is an event-based Async form. In the Async form,
' arguments travel as an Object array through ClientBase.InvokeAsync, which calls an OnBegin
' method that casts the slots back, an OnEnd method that boxes results into an array, and an
' On...Completed method that raises the matching event. The three delegates per operation are
' built on first use and then reused from fields, and Option Strict forces each Object-to-typed
' conversion to be written as CType.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Typed End for the maturity call: it takes the IAsyncResult from the matching Begin and
        ''' returns only the data table held in the response's GetCshMaturityForNorrotorResult
        ''' field. A fault recorded by the channel for that call is thrown when this End runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshMaturityForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            ' The ICashService cast routes this call to the interface-mapped End that returns the
            ' response message. Calling EndGetCshMaturityForNorrotor on Me would bind back to this
            ' same function and recurse without end.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCshMaturityForNorrotor(result).GetCshMaturityForNorrotorResult
        End Function
        
        ''' <summary>
        ''' Begin step passed to InvokeAsync as a delegate. ClientBase supplies its own callback and
        ''' asyncState, and both must reach the channel unchanged so its completion path can find
        ''' the end delegate and the completed handler for this call.
        ''' </summary>
        Private Function OnBeginGetCshMaturityForNorrotor(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot indices mirror the array built in GetCshMaturityForNorrotorAsync. CType on a
            ' boxed Date or Double unboxes it and fails if the slot holds another type.
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCPCode As String = CType(inValues(1),String)
            Dim v_sTradeDate As Date = CType(inValues(2),Date)
            Dim v_sMaturityDate As Date = CType(inValues(3),Date)
            Dim v_sUnitFaceValue As Double = CType(inValues(4),Double)
            Dim v_sInterestRate As Double = CType(inValues(5),Double)
            Dim v_sCurrency As String = CType(inValues(6),String)
            ' Hands off to the typed Begin overload, which builds the request message, so the
            ' Async path and a direct typed Begin send the same message.
            Return Me.BeginGetCshMaturityForNorrotor(v_sFundCode, v_sCPCode, v_sTradeDate, v_sMaturityDate, v_sUnitFaceValue, v_sInterestRate, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync. The one-element array becomes e.Results in the completed
        ''' handler, so the table sits at index 0. Adding or reordering entries here changes what
        ''' the completed event args receive.
        ''' </summary>
        Private Function OnEndGetCshMaturityForNorrotor(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetCshMaturityForNorrotor(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this through the AsyncOperation it created when the call started.
        ''' Where a synchronization context such as a UI thread was current, the event is raised on
        ''' that context rather than on the channel's I/O thread.
        ''' </summary>
        Private Sub OnGetCshMaturityForNorrotorCompleted(ByVal state As Object)
            ' GetCshMaturityForNorrotorCompletedEvent is the field Visual Basic keeps behind the
            ' event. When no handler is attached it is Nothing, and the state is neither cast nor
            ' wrapped.
            If (Not (Me.GetCshMaturityForNorrotorCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. When the begin
                ' or end step throws, InvokeAsync records the exception in Error instead of
                ' throwing it to whoever called the Async method, so handlers should look at Error
                ' before using the result.
                RaiseEvent GetCshMaturityForNorrotorCompleted(Me, New GetCshMaturityForNorrotorCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so completed-event handlers
        ''' cannot tell concurrent maturity calls apart by UserState.
        ''' </summary>
        Public Overloads Sub GetCshMaturityForNorrotorAsync(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String)
            Me.GetCshMaturityForNorrotorAsync(v_sFundCode, v_sCPCode, v_sTradeDate, v_sMaturityDate, v_sUnitFaceValue, v_sInterestRate, v_sCurrency, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the table arrives only through the
        ''' GetCshMaturityForNorrotorCompleted event. Example: fund "A", CP "B", two dates, 100.0,
        ''' 0.05 and currency "C" go into slots 0 to 6, OnBegin reads them back into the typed
        ''' Begin, and OnEnd returns {table}.
        ''' </summary>
        Public Overloads Sub GetCshMaturityForNorrotorAsync(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String, ByVal userState As Object)
            ' Each of the three delegates is built on the first Async call and kept in its field,
            ' so later calls on this client reuse the same delegate objects.
            If (Me.onBeginGetCshMaturityForNorrotorDelegate Is Nothing) Then
                Me.onBeginGetCshMaturityForNorrotorDelegate = AddressOf Me.OnBeginGetCshMaturityForNorrotor
            End If
            If (Me.onEndGetCshMaturityForNorrotorDelegate Is Nothing) Then
                Me.onEndGetCshMaturityForNorrotorDelegate = AddressOf Me.OnEndGetCshMaturityForNorrotor
            End If
            If (Me.onGetCshMaturityForNorrotorCompletedDelegate Is Nothing) Then
                Me.onGetCshMaturityForNorrotorCompletedDelegate = AddressOf Me.OnGetCshMaturityForNorrotorCompleted
            End If
            ' The Object array is the only way values reach OnBeginGetCshMaturityForNorrotor, which
            ' reads slots 0 to 6 by index. The order and boxed types here must match those casts,
            ' or the begin step throws InvalidCastException.
            MyBase.InvokeAsync(Me.onBeginGetCshMaturityForNorrotorDelegate, New Object() {v_sFundCode, v_sCPCode, v_sTradeDate, v_sMaturityDate, v_sUnitFaceValue, v_sInterestRate, v_sCurrency}, Me.onEndGetCshMaturityForNorrotorDelegate, Me.onGetCshMaturityForNorrotorCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level member that the ICashService mapping binds to. It hands the request
        ''' message to the channel and returns the whole response, and the typed holding overloads
        ''' reach the channel through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_CashService.GetCshHoldingForNorrotorResponse Implements PelnoVik.RS_CashService.ICashService.GetCshHoldingForNorrotor
            ' MyBase.Channel is the ClientBase proxy, which is created on first use. Service
            ' faults and communication errors are thrown from this call to the caller.
            Return MyBase.Channel.GetCshHoldingForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' Typed synchronous form: it copies the six arguments into a new request message and
        ''' returns only the LorvoVexPositionMstHstDataTable from the response. It blocks until the
        ''' service replies.
        ''' </summary>
        Public Function GetCshHoldingForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest = New PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPurchaseDate = v_sPurchaseDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sRate = v_sRate
            ' Going through ICashService reaches the Implements member above, the same path the
            ' interface mapping uses, and then only the result field is taken from the response.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).GetCshHoldingForNorrotor(inValue).GetCshHoldingForNorrotorResult
        End Function
        
        ''' <summary>
        ''' Begin half of the request-level asynchronous pattern. The IAsyncResult it returns must
        ''' be passed to an End for this same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCshHoldingForNorrotor
            Return MyBase.Channel.BeginGetCshHoldingForNorrotor(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin: builds the same request as the synchronous overload and starts the call.
        ''' Finish it with the typed EndGetCshHoldingForNorrotor to get the table, or with the
        ''' interface End to get the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshHoldingForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest = New PelnoVik.RS_CashService.GetCshHoldingForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPurchaseDate = v_sPurchaseDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sRate = v_sRate
            ' The interface cast lands on the request-level Begin above, which forwards to the
            ' channel with the caller's callback and state.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCshHoldingForNorrotor(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The interface End takes this longer name because the typed EndGetCshHoldingForNorrotor
        ''' below has the same IAsyncResult-only parameter list. Visual Basic cannot overload on
        ''' return type alone, so renaming either member breaks the Implements mapping or the
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetCshHoldingForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshHoldingForNorrotorResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCshHoldingForNorrotor
            ' Returns the whole response message; the typed End below reads
            ' GetCshHoldingForNorrotorResult from it.
            Return MyBase.Channel.EndGetCshHoldingForNorrotor(result)
        End Function
        
        ''' <summary>
        ''' Typed End: unwraps GetCshHoldingForNorrotorResult from the response that the
        ''' interface-mapped End returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshHoldingForNorrotor(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            ' The ICashService cast resolves to
            ' RS_CashService_ICashService_EndGetCshHoldingForNorrotor. Without it, this call would
            ' bind to this function itself.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCshHoldingForNorrotor(result).GetCshHoldingForNorrotorResult
        End Function
        
        ''' <summary>
        ''' Slots 0 to 5 must match the array order built in GetCshHoldingForNorrotorAsync.
        ''' </summary>
        Private Function OnBeginGetCshHoldingForNorrotor(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCPCode As String = CType(inValues(1),String)
            Dim v_sPurchaseDate As Date = CType(inValues(2),Date)
            Dim v_sMaturityDate As Date = CType(inValues(3),Date)
            Dim v_sUnitFaceValue As Double = CType(inValues(4),Double)
            Dim v_sRate As Double = CType(inValues(5),Double)
            ' Hands off to the typed Begin, so the holding request is built in one place for both
            ' the Async path and direct Begin calls.
            Return Me.BeginGetCshHoldingForNorrotor(v_sFundCode, v_sCPCode, v_sPurchaseDate, v_sMaturityDate, v_sUnitFaceValue, v_sRate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the holding table as the single Results entry, at index 0, for the completed event
        ''' args.
        ''' </summary>
        Private Function OnEndGetCshHoldingForNorrotor(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable = Me.EndGetCshHoldingForNorrotor(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised through the AsyncOperation captured by InvokeAsync, and skipped entirely when no
        ''' handler is attached to GetCshHoldingForNorrotorCompleted.
        ''' </summary>
        Private Sub OnGetCshHoldingForNorrotorCompleted(ByVal state As Object)
            If (Not (Me.GetCshHoldingForNorrotorCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCshHoldingForNorrotorCompleted(Me, New GetCshHoldingForNorrotorCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the overload below, with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetCshHoldingForNorrotorAsync(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double)
            Me.GetCshHoldingForNorrotorAsync(v_sFundCode, v_sCPCode, v_sPurchaseDate, v_sMaturityDate, v_sUnitFaceValue, v_sRate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry for the holding query. Six values go into the array in the order fund
        ''' code, CP code, purchase date, maturity date, unit face value, rate, and the result comes
        ''' back only through GetCshHoldingForNorrotorCompleted.
        ''' </summary>
        Public Overloads Sub GetCshHoldingForNorrotorAsync(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double, ByVal userState As Object)
            If (Me.onBeginGetCshHoldingForNorrotorDelegate Is Nothing) Then
                Me.onBeginGetCshHoldingForNorrotorDelegate = AddressOf Me.OnBeginGetCshHoldingForNorrotor
            End If
            If (Me.onEndGetCshHoldingForNorrotorDelegate Is Nothing) Then
                Me.onEndGetCshHoldingForNorrotorDelegate = AddressOf Me.OnEndGetCshHoldingForNorrotor
            End If
            If (Me.onGetCshHoldingForNorrotorCompletedDelegate Is Nothing) Then
                Me.onGetCshHoldingForNorrotorCompletedDelegate = AddressOf Me.OnGetCshHoldingForNorrotorCompleted
            End If
            ' Array order must stay in step with the casts in OnBeginGetCshHoldingForNorrotor.
            MyBase.InvokeAsync(Me.onBeginGetCshHoldingForNorrotorDelegate, New Object() {v_sFundCode, v_sCPCode, v_sPurchaseDate, v_sMaturityDate, v_sUnitFaceValue, v_sRate}, Me.onEndGetCshHoldingForNorrotorDelegate, Me.onGetCshHoldingForNorrotorCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level member mapped to ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate; it
        ''' forwards the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse Implements PelnoVik.RS_CashService.ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate
            Return MyBase.Channel.GetPositionTrnbyTrnCodeFundCodeTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Typed synchronous lookup by fund code, transaction code and trade date. It returns the
        ''' LorvoVexPositionTrnDataTable from the response, the same table type the maturity call
        ''' yields.
        ''' </summary>
        Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest = New PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTradeDate = v_sTradeDate
            ' The interface cast reaches the request-level member above; only the result field of
            ' the response is returned.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).GetPositionTrnbyTrnCodeFundCodeTradeDate(inValue).GetPositionTrnbyTrnCodeFundCodeTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetPositionTrnbyTrnCodeFundCodeTradeDate
            Return MyBase.Channel.BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin for the lookup. It pairs with the typed End below, which returns the table
        ''' instead of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest = New PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTradeDate = v_sTradeDate
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Named with the prefix for the same reason as the holding End; it returns the full
        ''' response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse Implements PelnoVik.RS_CashService.ICashService.EndGetPositionTrnbyTrnCodeFundCodeTradeDate
            Return MyBase.Channel.EndGetPositionTrnbyTrnCodeFundCodeTradeDate(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            ' Through the interface this reaches the prefixed End above, and the result field is
            ' then read from the response. Calling the typed name on Me would recurse into this
            ' function.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndGetPositionTrnbyTrnCodeFundCodeTradeDate(result).GetPositionTrnbyTrnCodeFundCodeTradeDateResult
        End Function
        
        ''' <summary>
        ''' Reads the three values back in the order GetPositionTrnbyTrnCodeFundCodeTradeDateAsync
        ''' stores them: fund code at 0, transaction code at 1, trade date at 2. Swapping slots 0
        ''' and 1 would not throw, because both are strings, but the two codes would be sent in each
        ''' other's fields.
        ''' </summary>
        Private Function OnBeginGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sTrnCode As String = CType(inValues(1),String)
            Dim v_sTradeDate As Date = CType(inValues(2),Date)
            Return Me.BeginGetPositionTrnbyTrnCodeFundCodeTradeDate(v_sFundCode, v_sTrnCode, v_sTradeDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the table at Results index 0.
        ''' </summary>
        Private Function OnEndGetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable = Me.EndGetPositionTrnbyTrnCodeFundCodeTradeDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured when the call started, and builds the event args only if a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnGetPositionTrnbyTrnCodeFundCodeTradeDateCompleted(ByVal state As Object)
            If (Not (Me.GetPositionTrnbyTrnCodeFundCodeTradeDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetPositionTrnbyTrnCodeFundCodeTradeDateCompleted(Me, New GetPositionTrnbyTrnCodeFundCodeTradeDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPositionTrnbyTrnCodeFundCodeTradeDateAsync(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date)
            Me.GetPositionTrnbyTrnCodeFundCodeTradeDateAsync(v_sFundCode, v_sTrnCode, v_sTradeDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the lookup without blocking. The three values travel to
        ''' OnBeginGetPositionTrnbyTrnCodeFundCodeTradeDate only inside the Object array built
        ''' below.
        ''' </summary>
        Public Overloads Sub GetPositionTrnbyTrnCodeFundCodeTradeDateAsync(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate Is Nothing) Then
                Me.onBeginGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate = AddressOf Me.OnBeginGetPositionTrnbyTrnCodeFundCodeTradeDate
            End If
            If (Me.onEndGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate Is Nothing) Then
                Me.onEndGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate = AddressOf Me.OnEndGetPositionTrnbyTrnCodeFundCodeTradeDate
            End If
            If (Me.onGetPositionTrnbyTrnCodeFundCodeTradeDateCompletedDelegate Is Nothing) Then
                Me.onGetPositionTrnbyTrnCodeFundCodeTradeDateCompletedDelegate = AddressOf Me.OnGetPositionTrnbyTrnCodeFundCodeTradeDateCompleted
            End If
            ' Array order is fund code, transaction code, trade date, matching the casts at slots
            ' 0 to 2.
            MyBase.InvokeAsync(Me.onBeginGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate, New Object() {v_sFundCode, v_sTrnCode, v_sTradeDate}, Me.onEndGetPositionTrnbyTrnCodeFundCodeTradeDateDelegate, Me.onGetPositionTrnbyTrnCodeFundCodeTradeDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level SellBA mapped to ICashService; it returns the full SellBAResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SellBA(ByVal request As PelnoVik.RS_CashService.SellBARequest) As PelnoVik.RS_CashService.SellBAResponse Implements PelnoVik.RS_CashService.ICashService.SellBA
            Return MyBase.Channel.SellBA(request)
        End Function
        
        ''' <summary>
        ''' Typed synchronous form: fills the request from six arguments and returns the Boolean
        ''' SellBAResult. A False reply comes back as an ordinary return value, while channel or
        ''' service faults are thrown.
        ''' </summary>
        Public Function SellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.SellBARequest = New PelnoVik.RS_CashService.SellBARequest()
            inValue.v_EventID = v_EventID
            inValue.v_sSellDate = v_sSellDate
            inValue.v_sSellRate = v_sSellRate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).SellBA(inValue).SellBAResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSellBA(ByVal request As PelnoVik.RS_CashService.SellBARequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginSellBA
            Return MyBase.Channel.BeginSellBA(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin: builds the request the same way as the synchronous SellBA. Complete it with
        ''' the typed EndSellBA to get the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.SellBARequest = New PelnoVik.RS_CashService.SellBARequest()
            inValue.v_EventID = v_EventID
            inValue.v_sSellDate = v_sSellDate
            inValue.v_sSellRate = v_sSellRate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginSellBA(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed for the same overload reason as the other interface Ends; it returns the full
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndSellBA(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SellBAResponse Implements PelnoVik.RS_CashService.ICashService.EndSellBA
            Return MyBase.Channel.EndSellBA(result)
        End Function
        
        ''' <summary>
        ''' Typed End: returns SellBAResult from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSellBA(ByVal result As System.IAsyncResult) As Boolean
            ' The interface cast reaches RS_CashService_ICashService_EndSellBA; calling EndSellBA
            ' on Me would recurse.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).EndSellBA(result).SellBAResult
        End Function
        
        ''' <summary>
        ''' The slot types here differ from the holding and maturity arrays: a Date at 1, a Double
        ''' at 2, a Date at 3, then two strings. Casts copied from another operation's OnBegin would
        ''' convert the wrong slots.
        ''' </summary>
        Private Function OnBeginSellBA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_EventID As String = CType(inValues(0),String)
            Dim v_sSellDate As Date = CType(inValues(1),Date)
            Dim v_sSellRate As Double = CType(inValues(2),Double)
            Dim v_sValueDate As Date = CType(inValues(3),Date)
            Dim v_sCPCode As String = CType(inValues(4),String)
            Dim v_sStockCode As String = CType(inValues(5),String)
            Return Me.BeginSellBA(v_EventID, v_sSellDate, v_sSellRate, v_sValueDate, v_sCPCode, v_sStockCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean at Results index 0, so the completed event args see a boxed Boolean,
        ''' not the response message.
        ''' </summary>
        Private Function OnEndSellBA(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndSellBA(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the context captured by InvokeAsync, and only when a SellBACompleted handler
        ''' is attached.
        ''' </summary>
        Private Sub OnSellBACompleted(ByVal state As Object)
            If (Not (Me.SellBACompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SellBACompleted(Me, New SellBACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SellBAAsync(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String)
            Me.SellBAAsync(v_EventID, v_sSellDate, v_sSellRate, v_sValueDate, v_sCPCode, v_sStockCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a sale without blocking; the Boolean outcome arrives only through
        ''' SellBACompleted.
        ''' </summary>
        Public Overloads Sub SellBAAsync(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal userState As Object)
            If (Me.onBeginSellBADelegate Is Nothing) Then
                Me.onBeginSellBADelegate = AddressOf Me.OnBeginSellBA
            End If
            If (Me.onEndSellBADelegate Is Nothing) Then
                Me.onEndSellBADelegate = AddressOf Me.OnEndSellBA
            End If
            If (Me.onSellBACompletedDelegate Is Nothing) Then
                Me.onSellBACompletedDelegate = AddressOf Me.OnSellBACompleted
            End If
            ' Array order is event ID, sell date, sell rate, value date, CP code, stock code,
            ' matching OnBeginSellBA slots 0 to 5.
            MyBase.InvokeAsync(Me.onBeginSellBADelegate, New Object() {v_EventID, v_sSellDate, v_sSellRate, v_sValueDate, v_sCPCode, v_sStockCode}, Me.onEndSellBADelegate, Me.onSellBACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level member. The response carries both the Boolean result and an error-message
        ''' field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CancelCashReservation(ByVal request As PelnoVik.RS_CashService.CancelCashReservationRequest) As PelnoVik.RS_CashService.CancelCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.CancelCashReservation
            Return MyBase.Channel.CancelCashReservation(request)
        End Function
        
        ''' <summary>
        ''' Typed synchronous cancel. v_sErrMsg is sent to the service in the request and then
        ''' overwritten with the response's v_sErrMsg. After the call, the caller's variable holds
        ''' whatever message the service returned, even when that is Nothing.
        ''' </summary>
        Public Function CancelCashReservation(ByVal v_sDT As System.Data.DataTable, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.CancelCashReservationRequest = New PelnoVik.RS_CashService.CancelCashReservationRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sErrMsg = v_sErrMsg
            ' The response is kept in a local because two fields are read from it, unlike the
            ' single-result operations.
            Dim retVal As PelnoVik.RS_CashService.CancelCashReservationResponse = CType(Me,PelnoVik.RS_CashService.ICashService).CancelCashReservation(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelCashReservationResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCancelCashReservation(ByVal request As PelnoVik.RS_CashService.CancelCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginCancelCashReservation
            Return MyBase.Channel.BeginCancelCashReservation(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Here v_sErrMsg is ByVal: this Begin only sends the message, and the reply's message
        ''' comes back through the typed EndCancelCashReservation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCancelCashReservation(ByVal v_sDT As System.Data.DataTable, ByVal v_sErrMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.CancelCashReservationRequest = New PelnoVik.RS_CashService.CancelCashReservationRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sErrMsg = v_sErrMsg
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginCancelCashReservation(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this interface End keeps its plain name. The typed
        ''' EndCancelCashReservation below takes a second parameter, so the two differ by parameter
        ''' list and can be overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCancelCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CancelCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.EndCancelCashReservation
            Return MyBase.Channel.EndCancelCashReservation(result)
        End Function
        
        ''' <summary>
        ''' Typed End: sets v_sErrMsg from the response and returns CancelCashReservationResult.
        ''' OutAttribute marks the ByRef as output only, and the incoming value is not read here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCancelCashReservation(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef v_sErrMsg As String) As Boolean
            Dim retVal As PelnoVik.RS_CashService.CancelCashReservationResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndCancelCashReservation(result)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelCashReservationResult
        End Function
        
        ''' <summary>
        ''' Slot 0 must be the DataTable and slot 1 the message string. A Nothing in either slot
        ''' casts to Nothing and is passed on as is.
        ''' </summary>
        Private Function OnBeginCancelCashReservation(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sDT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sErrMsg As String = CType(inValues(1),String)
            Return Me.BeginCancelCashReservation(v_sDT, v_sErrMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Seeds v_sErrMsg with the default String for the ByRef call. Results then gets two
        ''' entries, the message at index 0 and the Boolean at index 1, and reordering them changes
        ''' what the completed event args receive at each index.
        ''' </summary>
        Private Function OnEndCancelCashReservation(ByVal result As System.IAsyncResult) As Object()
            Dim v_sErrMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Boolean = Me.EndCancelCashReservation(result, v_sErrMsg)
            Return New Object() {v_sErrMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the captured context, and only when a CancelCashReservationCompleted handler
        ''' is attached.
        ''' </summary>
        Private Sub OnCancelCashReservationCompleted(ByVal state As Object)
            If (Not (Me.CancelCashReservationCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent CancelCashReservationCompleted(Me, New CancelCashReservationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub CancelCashReservationAsync(ByVal v_sDT As System.Data.DataTable, ByVal v_sErrMsg As String)
            Me.CancelCashReservationAsync(v_sDT, v_sErrMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a cancel without blocking. Both the Boolean and the returned message arrive only
        ''' through CancelCashReservationCompleted.
        ''' </summary>
        Public Overloads Sub CancelCashReservationAsync(ByVal v_sDT As System.Data.DataTable, ByVal v_sErrMsg As String, ByVal userState As Object)
            If (Me.onBeginCancelCashReservationDelegate Is Nothing) Then
                Me.onBeginCancelCashReservationDelegate = AddressOf Me.OnBeginCancelCashReservation
            End If
            If (Me.onEndCancelCashReservationDelegate Is Nothing) Then
                Me.onEndCancelCashReservationDelegate = AddressOf Me.OnEndCancelCashReservation
            End If
            If (Me.onCancelCashReservationCompletedDelegate Is Nothing) Then
                Me.onCancelCashReservationCompletedDelegate = AddressOf Me.OnCancelCashReservationCompleted
            End If
            ' Array order is table at 0 and message at 1, matching the casts in
            ' OnBeginCancelCashReservation.
            MyBase.InvokeAsync(Me.onBeginCancelCashReservationDelegate, New Object() {v_sDT, v_sErrMsg}, Me.onEndCancelCashReservationDelegate, Me.onCancelCashReservationCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level member. The response carries a table back in its v_sDT field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BatchPlacementChecking(ByVal request As PelnoVik.RS_CashService.BatchPlacementCheckingRequest) As PelnoVik.RS_CashService.BatchPlacementCheckingResponse Implements PelnoVik.RS_CashService.ICashService.BatchPlacementChecking
            Return MyBase.Channel.BatchPlacementChecking(request)
        End Function
        
        ''' <summary>
        ''' Typed synchronous check with no return value: the table is sent together with
        ''' casePlacement, and the ByRef v_sDT is then reassigned to the table from the response.
        ''' After the call, the caller's variable refers to the response's table, not necessarily
        ''' the object that was passed in.
        ''' </summary>
        Public Sub BatchPlacementChecking(ByRef v_sDT As System.Data.DataTable, ByVal casePlacement As Integer)
            Dim inValue As PelnoVik.RS_CashService.BatchPlacementCheckingRequest = New PelnoVik.RS_CashService.BatchPlacementCheckingRequest()
            inValue.v_sDT = v_sDT
            inValue.casePlacement = casePlacement
            Dim retVal As PelnoVik.RS_CashService.BatchPlacementCheckingResponse = CType(Me,PelnoVik.RS_CashService.ICashService).BatchPlacementChecking(inValue)
            v_sDT = retVal.v_sDT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBatchPlacementChecking(ByVal request As PelnoVik.RS_CashService.BatchPlacementCheckingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginBatchPlacementChecking
            Return MyBase.Channel.BeginBatchPlacementChecking(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Typed Begin for the placement check. Here the table is ByVal, so any table sent back
        ''' must be read from the v_sDT field of the response that the interface End returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBatchPlacementChecking(ByVal v_sDT As System.Data.DataTable, ByVal casePlacement As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.BatchPlacementCheckingRequest = New PelnoVik.RS_CashService.BatchPlacementCheckingRequest()
            inValue.v_sDT = v_sDT
            inValue.casePlacement = casePlacement
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginBatchPlacementChecking(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole response; a caller finishing a placement check reads the table from
        ''' its v_sDT field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndBatchPlacementChecking(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.BatchPlacementCheckingResponse Implements PelnoVik.RS_CashService.ICashService.EndBatchPlacementChecking
            Return MyBase.Channel.EndBatchPlacementChecking(result)
        End Function
        
        ''' <summary>
        ''' Passes the request message straight to the channel; the caller builds
        ''' AMLTOMSUploadCheckingRequest and reads AMLTOMSUploadCheckingResponse itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AMLTOMSUploadChecking(ByVal request As PelnoVik.RS_CashService.AMLTOMSUploadCheckingRequest) As PelnoVik.RS_CashService.AMLTOMSUploadCheckingResponse Implements PelnoVik.RS_CashService.ICashService.AMLTOMSUploadChecking
            Return MyBase.Channel.AMLTOMSUploadChecking(request)
        End Function
        
        ''' <summary>
        ''' Begin half of the request-level pattern. The IAsyncResult must go to
        ''' EndAMLTOMSUploadChecking through ICashService, which maps to the prefixed member below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAMLTOMSUploadChecking(ByVal request As PelnoVik.RS_CashService.AMLTOMSUploadCheckingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginAMLTOMSUploadChecking
            Return MyBase.Channel.BeginAMLTOMSUploadChecking(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed name mapped to ICashService.EndAMLTOMSUploadChecking; it returns the full
        ''' response, and channel faults for the call are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndAMLTOMSUploadChecking(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AMLTOMSUploadCheckingResponse Implements PelnoVik.RS_CashService.ICashService.EndAMLTOMSUploadChecking
            Return MyBase.Channel.EndAMLTOMSUploadChecking(result)
        End Function
        
    End Class
    
End Namespace
