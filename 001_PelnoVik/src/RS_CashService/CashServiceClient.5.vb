' Wraps a WCF channel for the cash service and exposes four operations in three calling styles:
' blocking, Begin/End asynchronous, and event-based asynchronous. Each public wrapper packs its
' plain arguments into a request message. It calls the service interface through a cast of Me,
' which reaches the method that forwards to the channel held by ClientBase, then unwraps the
' result from the response message. The event-based methods hand ClientBase.InvokeAsync three
' delegates: one unpacks an Object array and calls Begin, one calls End and packs the outputs into
' an Object array, and one raises the typed completed event. These delegates are created on first
' use and kept in instance fields. ExecuteProposeDeal differs from the others by sending a table
' and reading a table back alongside a Boolean.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse Implements PelnoVik.RS_CashService.ICashService.GetCashHoldingByStockCode
            ' Forwards the already built request unchanged to the channel that ClientBase opens,
            ' so any communication error or service fault is thrown here to whoever called the
            ' wrapper.
            Return MyBase.Channel.GetCashHoldingByStockCode(request)
        End Function
        
        '''<remarks/>
        Public Function GetCashHoldingByStockCode(ByVal v_sStocCode As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' The request message carries the stock code as its only field; the wrapper does no
            ' checking, so Nothing or an empty string is sent as is.
            Dim inValue As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest = New PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest()
            inValue.v_sStocCode = v_sStocCode
            ' The cast to the interface routes to the explicit implementation above, which takes
            ' the request message; calling the string overload directly would recurse into this
            ' method instead.
            Dim retVal As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetCashHoldingByStockCode(inValue)
            ' Only the result field of the response is handed back; the response message object
            ' itself is discarded.
            Return retVal.GetCashHoldingByStockCodeResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginGetCashHoldingByStockCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCashHoldingByStockCode
            ' The returned IAsyncResult is the token that must later go to the End call for this
            ' same operation on this same client to collect the response.
            Return MyBase.Channel.BeginGetCashHoldingByStockCode(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashHoldingByStockCode(ByVal v_sStocCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same single-field request as the blocking wrapper, so both paths send
            ' identical messages; callback and asyncState pass through untouched.
            Dim inValue As PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest = New PelnoVik.RS_CashService.GetCashHoldingByStockCodeRequest()
            inValue.v_sStocCode = v_sStocCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCashHoldingByStockCode(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetCashHoldingByStockCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCashHoldingByStockCode
            ' A failed call throws here rather than at Begin, because the channel reports the
            ' outcome of the exchange when the call is ended.
            Return MyBase.Channel.EndGetCashHoldingByStockCode(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashHoldingByStockCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' Expects the token from BeginGetCashHoldingByStockCode; a token from another
            ' operation does not belong to this End call.
            Dim retVal As PelnoVik.RS_CashService.GetCashHoldingByStockCodeResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCashHoldingByStockCode(result)
            Return retVal.GetCashHoldingByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Invoked by InvokeAsync with the argument array built in GetCashHoldingByStockCodeAsync;
        ''' slot 0 is the only slot and holds the stock code.
        ''' </summary>
        Private Function OnBeginGetCashHoldingByStockCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType is required because Option Strict On forbids implicit narrowing from Object;
            ' an element that is not a string throws InvalidCastException.
            Dim v_sStocCode As String = CType(inValues(0),String)
            Return Me.BeginGetCashHoldingByStockCode(v_sStocCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync keeps the array returned here as the Results of its completion arguments, so
        ''' the table becomes Results(0).
        ''' </summary>
        Private Function OnEndGetCashHoldingByStockCode(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable = Me.EndGetCashHoldingByStockCode(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Receives the completion arguments InvokeAsync prepares after End finishes or fails;
        ''' Error and Cancelled are copied into the typed arguments so subscribers, not this method,
        ''' handle failures.
        ''' </summary>
        Private Sub OnGetCashHoldingByStockCodeCompleted(ByVal state As Object)
            ' Skips building arguments when nobody has subscribed, since the event's implicit
            ' backing field stays Nothing until a handler is added.
            If (Not (Me.GetCashHoldingByStockCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashHoldingByStockCodeCompleted(Me, New GetCashHoldingByStockCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashHoldingByStockCodeAsync(ByVal v_sStocCode As String)
            ' Passes Nothing as user state, so subscribers cannot tell overlapping calls apart by
            ' UserState.
            Me.GetCashHoldingByStockCodeAsync(v_sStocCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashHoldingByStockCodeAsync(ByVal v_sStocCode As String, ByVal userState As Object)
            ' Each delegate field is filled only while it is Nothing, so the delegates are created
            ' once per client instance and reused by every later call; the three checks are
            ' independent of one another.
            If (Me.onBeginGetCashHoldingByStockCodeDelegate Is Nothing) Then
                Me.onBeginGetCashHoldingByStockCodeDelegate = AddressOf Me.OnBeginGetCashHoldingByStockCode
            End If
            If (Me.onEndGetCashHoldingByStockCodeDelegate Is Nothing) Then
                Me.onEndGetCashHoldingByStockCodeDelegate = AddressOf Me.OnEndGetCashHoldingByStockCode
            End If
            If (Me.onGetCashHoldingByStockCodeCompletedDelegate Is Nothing) Then
                Me.onGetCashHoldingByStockCodeCompletedDelegate = AddressOf Me.OnGetCashHoldingByStockCodeCompleted
            End If
            ' The order of this argument array fixes the index OnBeginGetCashHoldingByStockCode
            ' reads, so both sides must change together.
            MyBase.InvokeAsync(Me.onBeginGetCashHoldingByStockCodeDelegate, New Object() {v_sStocCode}, Me.onEndGetCashHoldingByStockCodeDelegate, Me.onGetCashHoldingByStockCodeCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_GetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest) As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse Implements PelnoVik.RS_CashService.ICashService.GetCashHoldingByFundGrpCode
            ' Same forwarding as the stock code operation, with a request that holds the fund
            ' group code instead.
            Return MyBase.Channel.GetCashHoldingByFundGrpCode(request)
        End Function
        
        '''<remarks/>
        Public Function GetCashHoldingByFundGrpCode(ByVal v_sFundGrpCode As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' The fund group code is the only field set; no trimming or validation happens before
            ' it is sent.
            Dim inValue As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest = New PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            ' Goes through the interface cast so the call reaches the channel-forwarding
            ' implementation, not this string overload.
            Dim retVal As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetCashHoldingByFundGrpCode(inValue)
            Return retVal.GetCashHoldingByFundGrpCodeResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginGetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCashHoldingByFundGrpCode
            ' The token returned here pairs only with EndGetCashHoldingByFundGrpCode.
            Return MyBase.Channel.BeginGetCashHoldingByFundGrpCode(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashHoldingByFundGrpCode(ByVal v_sFundGrpCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the blocking wrapper, so the Begin path sends the same request shape as the
            ' synchronous one.
            Dim inValue As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest = New PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCashHoldingByFundGrpCode(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetCashHoldingByFundGrpCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCashHoldingByFundGrpCode
            ' Returns the whole response message; the public End overload below unwraps it.
            Return MyBase.Channel.EndGetCashHoldingByFundGrpCode(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashHoldingByFundGrpCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' Errors from the remote call surface here when the token is ended, not when Begin was
            ' called.
            Dim retVal As PelnoVik.RS_CashService.GetCashHoldingByFundGrpCodeResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCashHoldingByFundGrpCode(result)
            Return retVal.GetCashHoldingByFundGrpCodeResult
        End Function
        
        Private Function OnBeginGetCashHoldingByFundGrpCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Reads slot 0 of the array built in GetCashHoldingByFundGrpCodeAsync; with Option
            ' Strict On, the explicit CType is needed to narrow it from Object.
            Dim v_sFundGrpCode As String = CType(inValues(0),String)
            Return Me.BeginGetCashHoldingByFundGrpCode(v_sFundGrpCode, callback, asyncState)
        End Function
        
        Private Function OnEndGetCashHoldingByFundGrpCode(ByVal result As System.IAsyncResult) As Object()
            ' The table is wrapped in a one-element array because InvokeAsync passes results on as
            ' an Object array.
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable = Me.EndGetCashHoldingByFundGrpCode(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetCashHoldingByFundGrpCodeCompleted(ByVal state As Object)
            ' Raising is skipped when the event has no handlers, so a completed call with no
            ' subscriber has no visible effect here.
            If (Not (Me.GetCashHoldingByFundGrpCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashHoldingByFundGrpCodeCompleted(Me, New GetCashHoldingByFundGrpCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashHoldingByFundGrpCodeAsync(ByVal v_sFundGrpCode As String)
            ' Uses Nothing as user state, as in the stock code overload.
            Me.GetCashHoldingByFundGrpCodeAsync(v_sFundGrpCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashHoldingByFundGrpCodeAsync(ByVal v_sFundGrpCode As String, ByVal userState As Object)
            ' The delegates are built lazily and cached, so repeated Async calls on one client
            ' reuse the same three delegates.
            If (Me.onBeginGetCashHoldingByFundGrpCodeDelegate Is Nothing) Then
                Me.onBeginGetCashHoldingByFundGrpCodeDelegate = AddressOf Me.OnBeginGetCashHoldingByFundGrpCode
            End If
            If (Me.onEndGetCashHoldingByFundGrpCodeDelegate Is Nothing) Then
                Me.onEndGetCashHoldingByFundGrpCodeDelegate = AddressOf Me.OnEndGetCashHoldingByFundGrpCode
            End If
            If (Me.onGetCashHoldingByFundGrpCodeCompletedDelegate Is Nothing) Then
                Me.onGetCashHoldingByFundGrpCodeCompletedDelegate = AddressOf Me.OnGetCashHoldingByFundGrpCodeCompleted
            End If
            ' The single-element array here is what OnBeginGetCashHoldingByFundGrpCode unpacks at
            ' index 0.
            MyBase.InvokeAsync(Me.onBeginGetCashHoldingByFundGrpCodeDelegate, New Object() {v_sFundGrpCode}, Me.onEndGetCashHoldingByFundGrpCodeDelegate, Me.onGetCashHoldingByFundGrpCodeCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse Implements PelnoVik.RS_CashService.ICashService.GetMissOutMaturedCshHoldingToGenerateMaturity
            ' This implementation is public and shares its name with the four-argument overload
            ' below; overload resolution by argument types sends a request message straight to the
            ' channel, while four plain values build the message first.
            Return MyBase.Channel.GetMissOutMaturedCshHoldingToGenerateMaturity(request)
        End Function
        
        '''<remarks/>
        Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            ' All four arguments are copied one to one into the message; v_MaturityDate is a value
            ' type, so a caller that passes Nothing sends Date's default value rather than a
            ' missing date.
            Dim inValue As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest = New PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            ' The interface cast selects the request-message overload above, which forwards to the
            ' channel.
            Dim retVal As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetMissOutMaturedCshHoldingToGenerateMaturity(inValue)
            Return retVal.GetMissOutMaturedCshHoldingToGenerateMaturityResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetMissOutMaturedCshHoldingToGenerateMaturity
            ' Public as well, so a caller may Begin with a prebuilt request; it still pairs with
            ' one of the End methods for this operation.
            Return MyBase.Channel.BeginGetMissOutMaturedCshHoldingToGenerateMaturity(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Fills the request exactly as the blocking wrapper does, so both paths send the same
            ' cycle, date, fund and stock values.
            Dim inValue As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest = New PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetMissOutMaturedCshHoldingToGenerateMaturity(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_EndGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse Implements PelnoVik.RS_CashService.ICashService.EndGetMissOutMaturedCshHoldingToGenerateMaturity
            ' Returns the raw response message; the public End overload unwraps its table.
            Return MyBase.Channel.EndGetMissOutMaturedCshHoldingToGenerateMaturity(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal result As System.IAsyncResult) As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            ' Any failure of the remote call is thrown at this point for the asynchronous path.
            Dim retVal As PelnoVik.RS_CashService.GetMissOutMaturedCshHoldingToGenerateMaturityResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetMissOutMaturedCshHoldingToGenerateMaturity(result)
            Return retVal.GetMissOutMaturedCshHoldingToGenerateMaturityResult
        End Function
        
        Private Function OnBeginGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 3 match the order of the array in the five-argument Async method;
            ' unboxing Nothing with CType to Integer gives 0, and to Date gives Date's default,
            ' rather than throwing.
            Dim v_iCycle As Integer = CType(inValues(0),Integer)
            Dim v_MaturityDate As Date = CType(inValues(1),Date)
            Dim v_sFund As String = CType(inValues(2),String)
            Dim v_sStock As String = CType(inValues(3),String)
            ' Passes the unpacked values to the six-argument Begin overload, which builds the
            ' request message.
            Return Me.BeginGetMissOutMaturedCshHoldingToGenerateMaturity(v_iCycle, v_MaturityDate, v_sFund, v_sStock, callback, asyncState)
        End Function
        
        Private Function OnEndGetMissOutMaturedCshHoldingToGenerateMaturity(ByVal result As System.IAsyncResult) As Object()
            ' The result table is wrapped as the single element of the results array.
            Dim retVal As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable = Me.EndGetMissOutMaturedCshHoldingToGenerateMaturity(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetMissOutMaturedCshHoldingToGenerateMaturityCompleted(ByVal state As Object)
            ' Raises the typed event only when a handler exists; otherwise the completion is
            ' dropped.
            If (Not (Me.GetMissOutMaturedCshHoldingToGenerateMaturityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetMissOutMaturedCshHoldingToGenerateMaturityCompleted(Me, New GetMissOutMaturedCshHoldingToGenerateMaturityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMissOutMaturedCshHoldingToGenerateMaturityAsync(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String)
            ' Passes Nothing as user state.
            Me.GetMissOutMaturedCshHoldingToGenerateMaturityAsync(v_iCycle, v_MaturityDate, v_sFund, v_sStock, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMissOutMaturedCshHoldingToGenerateMaturityAsync(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal userState As Object)
            ' Delegates are created only on the first Async call for this operation and then
            ' reused.
            If (Me.onBeginGetMissOutMaturedCshHoldingToGenerateMaturityDelegate Is Nothing) Then
                Me.onBeginGetMissOutMaturedCshHoldingToGenerateMaturityDelegate = AddressOf Me.OnBeginGetMissOutMaturedCshHoldingToGenerateMaturity
            End If
            If (Me.onEndGetMissOutMaturedCshHoldingToGenerateMaturityDelegate Is Nothing) Then
                Me.onEndGetMissOutMaturedCshHoldingToGenerateMaturityDelegate = AddressOf Me.OnEndGetMissOutMaturedCshHoldingToGenerateMaturity
            End If
            If (Me.onGetMissOutMaturedCshHoldingToGenerateMaturityCompletedDelegate Is Nothing) Then
                Me.onGetMissOutMaturedCshHoldingToGenerateMaturityCompletedDelegate = AddressOf Me.OnGetMissOutMaturedCshHoldingToGenerateMaturityCompleted
            End If
            ' Integer and Date are boxed into the Object array here and unboxed again in
            ' OnBeginGetMissOutMaturedCshHoldingToGenerateMaturity, so the order of the four
            ' values must match on both sides.
            MyBase.InvokeAsync(Me.onBeginGetMissOutMaturedCshHoldingToGenerateMaturityDelegate, New Object() {v_iCycle, v_MaturityDate, v_sFund, v_sStock}, Me.onEndGetMissOutMaturedCshHoldingToGenerateMaturityDelegate, Me.onGetMissOutMaturedCshHoldingToGenerateMaturityCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_ExecuteProposeDeal(ByVal request As PelnoVik.RS_CashService.ExecuteProposeDealRequest) As PelnoVik.RS_CashService.ExecuteProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.ExecuteProposeDeal
            ' Forwards the request holding the proposal table to the channel.
            Return MyBase.Channel.ExecuteProposeDeal(request)
        End Function
        
        '''<remarks/>
        Public Function ExecuteProposeDeal(ByRef r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ExecuteProposeDealRequest = New PelnoVik.RS_CashService.ExecuteProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_CashService.ExecuteProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ICashService).ExecuteProposeDeal(inValue)
            ' Reassignment happens only if the channel call returned; if it throws, the caller's
            ' variable keeps the table it passed in.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            ' The Boolean result travels separately from the table, so a caller needs both the
            ' return value and the reassigned argument.
            Return retVal.ExecuteProposeDealResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ICashService_BeginExecuteProposeDeal(ByVal request As PelnoVik.RS_CashService.ExecuteProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginExecuteProposeDeal
            Return MyBase.Channel.BeginExecuteProposeDeal(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginExecuteProposeDeal(ByVal r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the table ByVal because the updated table only arrives at End; use the
            ' two-argument End overload to get it back.
            Dim inValue As PelnoVik.RS_CashService.ExecuteProposeDealRequest = New PelnoVik.RS_CashService.ExecuteProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginExecuteProposeDeal(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndExecuteProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ExecuteProposeDealResponse Implements PelnoVik.RS_CashService.ICashService.EndExecuteProposeDeal
            ' Public and named like the two-argument overload below: passing only the token
            ' returns the whole response message, while also passing the ByRef table returns the
            ' Boolean and reassigns the table.
            Return MyBase.Channel.EndExecuteProposeDeal(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndExecuteProposeDeal(ByVal result As System.IAsyncResult, ByRef r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            ' Remote errors are thrown here; in that case the ByRef table below is not reassigned.
            Dim retVal As PelnoVik.RS_CashService.ExecuteProposeDealResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndExecuteProposeDeal(result)
            r_DTProposeTrn = retVal.r_DTProposeTrn
            Return retVal.ExecuteProposeDealResult
        End Function
        
        Private Function OnBeginExecuteProposeDeal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot 0 holds the proposal table placed there by the Async overload; the CType
            ' narrows it from Object as Option Strict On requires.
            Dim r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable = CType(inValues(0),PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)
            Return Me.BeginExecuteProposeDeal(r_DTProposeTrn, callback, asyncState)
        End Function
        
        Private Function OnEndExecuteProposeDeal(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default, Nothing for this table
            ' class, as a placeholder that the ByRef End call overwrites.
            Dim r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable = Me.GetDefaultValueForInitialization(Of PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)()
            Dim retVal As Boolean = Me.EndExecuteProposeDeal(result, r_DTProposeTrn)
            ' Order matters: the table is at index 0 and the Boolean at index 1, unlike the other
            ' operations, whose only result sits at index 0; anything reading Results must use
            ' this order.
            Return New Object() {r_DTProposeTrn, retVal}
        End Function
        
        Private Sub OnExecuteProposeDealCompleted(ByVal state As Object)
            ' As with the other operations, a completion with no subscribed handler raises
            ' nothing.
            If (Not (Me.ExecuteProposeDealCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' The typed event arguments receive the two-element Results array together with
                ' the error, cancellation flag and user state.
                RaiseEvent ExecuteProposeDealCompleted(Me, New ExecuteProposeDealCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteProposeDealAsync(ByVal r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)
            ' Forwards to the two-argument overload with Nothing as user state.
            Me.ExecuteProposeDealAsync(r_DTProposeTrn, Nothing)
        End Sub
        
    End Class
    
End Namespace
