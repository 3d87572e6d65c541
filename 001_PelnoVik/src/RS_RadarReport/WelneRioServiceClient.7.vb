Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' This synchronous call blocks until the service replies. r_sErrMsg goes both ways:
        ''' whatever the caller holds in it is sent in the request, and on return it is replaced by
        ''' the service's message. If the call throws, r_sErrMsg keeps the caller's old value, so
        ''' clear it before calling if a stale message would mislead.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            ' A new request is built on every call, so no field value from an earlier call on this
            ' client can leak into this one.
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest()
            ' The table is assigned by reference, not copied, so the request carries the caller's
            ' own DataTable object until the channel serializes it during the call below.
            inValue.v_DTBnd = v_DTBnd
            inValue.v_sStock = v_sStock
            inValue.v_sSettCurr = v_sSettCurr
            ' The Integer and Double arguments are value types, so the request holds their values
            ' as they stand at this moment; changing the caller's variables later has no effect.
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dYield = v_dYield
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            ' The two Date arguments v_dtLCD and v_dtNCD, like the trade and value dates above,
            ' are sent exactly as passed; this method checks no order or range among them.
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            ' The caller's current message rides along as an input field, which is how the ByRef
            ' value reaches the service before the reply replaces it.
            inValue.r_sErrMsg = r_sErrMsg
            ' Casting Me to the interface dispatches to the member that implements
            ' UpdateFoBndTrnbyDT, which hands the request to the channel.
            Dim retVal As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' The caller's variable is overwritten only after a reply arrives. A Nothing in the
            ' response becomes Nothing here.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' This is the interface's Begin member that takes a prebuilt request. The IAsyncResult it
        ''' returns must be passed to the interface End member,
        ''' RS_RadarReport_IWelneRioService_EndUpdateFoBndTrnbyDT, or to the public String-returning
        ''' End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateFoBndTrnbyDT
            ' MyBase.Channel is the proxy that ClientBase creates for IWelneRioService. The
            ' callback runs when the channel finishes, and asyncState is returned on the
            ' IAsyncResult as AsyncState.
            Return MyBase.Channel.BeginUpdateFoBndTrnbyDT(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' r_sErrMsg is ByVal here because nothing can be written back before the call ends. Read
        ''' the reply from EndUpdateFoBndTrnbyDT, passing the IAsyncResult this returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal r_sErrMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is built field for field in the same way as in the synchronous overload.
            ' If the request type gains a field, both builders need the new assignment, or one
            ' path will send it unset.
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest()
            inValue.v_DTBnd = v_DTBnd
            inValue.v_sStock = v_sStock
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dYield = v_dYield
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            ' Here r_sErrMsg is only an input. The service's reply message is read later from the
            ' return value of EndUpdateFoBndTrnbyDT.
            inValue.r_sErrMsg = r_sErrMsg
            ' The cast to the interface lands in the request-taking Begin member above, so this
            ' overload and that one reach the channel by the same route.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateFoBndTrnbyDT(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the interface's End member under a prefixed name. The public
        ''' EndUpdateFoBndTrnbyDT below returns a String, and Visual Basic cannot overload two
        ''' methods that differ only in return type. Callers that need the whole response object
        ''' must go through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateFoBndTrnbyDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateFoBndTrnbyDT
            ' The result must come from a Begin call on this same client's channel; a result from
            ' another client's channel cannot be ended here.
            Return MyBase.Channel.EndUpdateFoBndTrnbyDT(result)
        End Function
        
        ''' <summary>
        ''' This unwraps the response to just the error message. Call it once, with the IAsyncResult
        ''' from the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUpdateFoBndTrnbyDT(ByVal result As System.IAsyncResult) As String
            ' Only r_sErrMsg is taken from the full response. Any fault raised during the
            ' asynchronous call comes out of this End call, not out of the Begin call.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateFoBndTrnbyDT(result).r_sErrMsg
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 17 must match the order of the array built in UpdateFoBndTrnbyDTAsync. If
        ''' one side is reordered without the other, a value lands in the wrong parameter. The casts
        ''' may not catch it, because Visual Basic converts between many types at run time.
        ''' </summary>
        Private Function OnBeginUpdateFoBndTrnbyDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each element is unboxed or converted back to its parameter type. A Nothing at a
            ' value-type index becomes that type's default: for example, Nothing at index 3 yields
            ' a v_iFrequency of 0 instead of an error.
            Dim v_DTBnd As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_sStock As String = CType(inValues(1),String)
            Dim v_sSettCurr As String = CType(inValues(2),String)
            Dim v_iFrequency As Integer = CType(inValues(3),Integer)
            ' For a Date index, a Nothing element converts to the default Date, not to an
            ' exception, so a missing date reaches the service as that default value.
            Dim v_dtTradeDate As Date = CType(inValues(4),Date)
            Dim v_dtValueDate As Date = CType(inValues(5),Date)
            Dim v_sCPCode As String = CType(inValues(6),String)
            Dim v_dYield As Double = CType(inValues(7),Double)
            Dim v_dPrice As Double = CType(inValues(8),Double)
            Dim v_dMaxPrice As Double = CType(inValues(9),Double)
            Dim v_dtLCD As Date = CType(inValues(10),Date)
            Dim v_dtNCD As Date = CType(inValues(11),Date)
            Dim v_iTranMethod As Integer = CType(inValues(12),Integer)
            Dim v_dWSPrice As Double = CType(inValues(13),Double)
            Dim v_iCrossTrade As Integer = CType(inValues(14),Integer)
            Dim v_sRemark As String = CType(inValues(15),String)
            Dim v_sDealerName As String = CType(inValues(16),String)
            ' The message read here is the caller's input copy from the array, not a reply. The
            ' reply only arrives later through OnEndUpdateFoBndTrnbyDT.
            Dim r_sErrMsg As String = CType(inValues(17),String)
            ' callback and asyncState are the values InvokeAsync supplied, passed on unchanged.
            ' Through them ClientBase learns that the call has ended and then runs the end and
            ' completion delegates.
            Return Me.BeginUpdateFoBndTrnbyDT(v_DTBnd, v_sStock, v_sSettCurr, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod, v_dWSPrice, v_iCrossTrade, v_sRemark, v_sDealerName, r_sErrMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is the single element. It reaches UpdateFoBndTrnbyDTCompletedEventArgs as
        ''' e.Results, so it must stay at index 0.
        ''' </summary>
        Private Function OnEndUpdateFoBndTrnbyDT(ByVal result As System.IAsyncResult) As Object()
            ' The public End is called here, so a service fault is thrown at this point.
            ' InvokeAsync catches it and reports it to the completed handler as e.Error.
            Dim r_sErrMsg As String = Me.EndUpdateFoBndTrnbyDT(result)
            ' A one-element array: index 0 holds the message, or Nothing if the reply carried
            ' none.
            Return New Object() {r_sErrMsg}
        End Function
        
        ''' <summary>
        ''' With no handler attached, the outcome is dropped without notice, including any error
        ''' carried in e.Error.
        ''' </summary>
        Private Sub OnUpdateFoBndTrnbyDTCompleted(ByVal state As Object)
            ' UpdateFoBndTrnbyDTCompletedEvent is the hidden backing field of the event. It is
            ' Nothing whenever no handler is attached, so this test skips building the event args
            ' in that case.
            If (Not (Me.UpdateFoBndTrnbyDTCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion arguments as the state object, so this cast
                ' holds for every call routed through it.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' e.Results is the array returned by OnEndUpdateFoBndTrnbyDT. The custom args
                ' object wraps it together with the error, cancellation flag and user state.
                RaiseEvent UpdateFoBndTrnbyDTCompleted(Me, New UpdateFoBndTrnbyDTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Without a userState, overlapping calls on this client cannot be told apart in the
        ''' completed handler.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTrnbyDTAsync(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal r_sErrMsg As String)
            ' This overload passes Nothing as userState, so the handler sees UserState as Nothing
            ' for calls started this way.
            Me.UpdateFoBndTrnbyDTAsync(v_DTBnd, v_sStock, v_sSettCurr, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod, v_dWSPrice, v_iCrossTrade, v_sRemark, v_sDealerName, r_sErrMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as UserState in the completed event.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTrnbyDTAsync(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal r_sErrMsg As String, ByVal userState As Object)
            ' The three delegates are created on first use and then reused by every later
            ' asynchronous call on this client instance.
            If (Me.onBeginUpdateFoBndTrnbyDTDelegate Is Nothing) Then
                ' Each field is tested and set on its own, so after the first call all three hold
                ' delegates, and later calls skip the assignments.
                Me.onBeginUpdateFoBndTrnbyDTDelegate = AddressOf Me.OnBeginUpdateFoBndTrnbyDT
            End If
            If (Me.onEndUpdateFoBndTrnbyDTDelegate Is Nothing) Then
                ' The end delegate turns the channel's IAsyncResult into the Object() array that
                ' InvokeAsync passes on to the completion step.
                Me.onEndUpdateFoBndTrnbyDTDelegate = AddressOf Me.OnEndUpdateFoBndTrnbyDT
            End If
            If (Me.onUpdateFoBndTrnbyDTCompletedDelegate Is Nothing) Then
                ' The completion delegate receives InvokeAsync's completed-event arguments as its
                ' state parameter, which is why OnUpdateFoBndTrnbyDTCompleted can cast state to
                ' that type.
                Me.onUpdateFoBndTrnbyDTCompletedDelegate = AddressOf Me.OnUpdateFoBndTrnbyDTCompleted
            End If
            ' This array order is the contract with OnBeginUpdateFoBndTrnbyDT. Value-type
            ' arguments are boxed here and unboxed there. r_sErrMsg travels as an input like the
            ' rest, and the reply comes back only through the completed event.
            MyBase.InvokeAsync(Me.onBeginUpdateFoBndTrnbyDTDelegate, New Object() {v_DTBnd, v_sStock, v_sSettCurr, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod, v_dWSPrice, v_iCrossTrade, v_sRemark, v_sDealerName, r_sErrMsg}, Me.onEndUpdateFoBndTrnbyDTDelegate, Me.onUpdateFoBndTrnbyDTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This interface member forwards the request object to the channel unchanged. The
        ''' two-string overload below builds the request and reaches the channel through this
        ''' member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateFoBndTranUploadedFlag
            ' The response object is returned as the channel gives it, so callers of this member
            ' can see the response type directly, unlike the Sub overload, which discards it.
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' v_sWhere and v_sFlag are sent exactly as given. The operation returns no data, so
        ''' success shows only as the absence of an exception.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            ' A new two-field request is built per call; neither string is checked, trimmed or
            ' defaulted before sending.
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            ' The returned response is ignored. The call either returns normally or throws, and
            ' that is the caller's only sign of the outcome.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' This Begin member takes a prebuilt request and forwards it to the channel. Finish it
        ''' with the interface End member for this operation, or with the public
        ''' EndUpdateFoBndTranUploadedFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateFoBndTranUploadedFlag
            ' The callback and asyncState are handed to the channel untouched, so the caller's
            ' state comes back on the IAsyncResult.
            Return MyBase.Channel.BeginUpdateFoBndTranUploadedFlag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This overload builds the request from two strings and then starts the call through the
        ''' request-taking Begin member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            ' The cast routes the call through the interface member above, which is the only place
            ' that touches the channel for this operation's Begin.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateFoBndTranUploadedFlag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the interface End member, renamed so that it does not collide with the public
        ''' Sub of the same operation below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateFoBndTranUploadedFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateFoBndTranUploadedFlag
            ' The IAsyncResult must come from a Begin call for this operation on this client.
            Return MyBase.Channel.EndUpdateFoBndTranUploadedFlag(result)
        End Function
        
        ''' <summary>
        ''' This is a Sub because there is nothing to return. Calling it is still required to finish
        ''' the call and to surface any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateFoBndTranUploadedFlag(ByVal result As System.IAsyncResult)
            ' The response from the interface End is dropped; this line matters only because it
            ' ends the call and lets exceptions surface.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateFoBndTranUploadedFlag(result)
        End Sub
        
        ''' <summary>
        ''' Index 0 is v_sWhere and index 1 is v_sFlag, matching the array built in
        ''' UpdateFoBndTranUploadedFlagAsync.
        ''' </summary>
        Private Function OnBeginUpdateFoBndTranUploadedFlag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A Nothing element converts to Nothing for String, so a missing argument is passed on
            ' as Nothing rather than failing here.
            Dim v_sWhere As String = CType(inValues(0),String)
            Dim v_sFlag As String = CType(inValues(1),String)
            ' The two strings go to the overload that builds the request, together with
            ' InvokeAsync's callback and state.
            Return Me.BeginUpdateFoBndTranUploadedFlag(v_sWhere, v_sFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because this operation has no outputs. The completed handler therefore
        ''' raises plain AsyncCompletedEventArgs with no results.
        ''' </summary>
        Private Function OnEndUpdateFoBndTranUploadedFlag(ByVal result As System.IAsyncResult) As Object()
            ' End is called only to finish the call and raise any fault; InvokeAsync reports a
            ' fault thrown here as e.Error.
            Me.EndUpdateFoBndTranUploadedFlag(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' This step runs once InvokeAsync has finished the end step, with state holding
        ''' InvokeAsync's completed-event arguments.
        ''' </summary>
        Private Sub OnUpdateFoBndTranUploadedFlagCompleted(ByVal state As Object)
            ' When no handler is attached to UpdateFoBndTranUploadedFlagCompleted, nothing is
            ' raised and any error in state goes unreported.
            If (Not (Me.UpdateFoBndTranUploadedFlagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Only the error, cancellation and user state are forwarded, since there is no
                ' result to carry.
                RaiseEvent UpdateFoBndTranUploadedFlagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState; handlers then get UserState as Nothing.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTranUploadedFlagAsync(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Me.UpdateFoBndTranUploadedFlagAsync(v_sWhere, v_sFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy, once-per-instance delegate setup as the other asynchronous
        ''' starters in this class.
        ''' </summary>
        Public Overloads Sub UpdateFoBndTranUploadedFlagAsync(ByVal v_sWhere As String, ByVal v_sFlag As String, ByVal userState As Object)
            If (Me.onBeginUpdateFoBndTranUploadedFlagDelegate Is Nothing) Then
                Me.onBeginUpdateFoBndTranUploadedFlagDelegate = AddressOf Me.OnBeginUpdateFoBndTranUploadedFlag
            End If
            If (Me.onEndUpdateFoBndTranUploadedFlagDelegate Is Nothing) Then
                Me.onEndUpdateFoBndTranUploadedFlagDelegate = AddressOf Me.OnEndUpdateFoBndTranUploadedFlag
            End If
            If (Me.onUpdateFoBndTranUploadedFlagCompletedDelegate Is Nothing) Then
                Me.onUpdateFoBndTranUploadedFlagCompletedDelegate = AddressOf Me.OnUpdateFoBndTranUploadedFlagCompleted
            End If
            ' The array order here, v_sWhere at index 0 and v_sFlag at index 1, is the order
            ' OnBeginUpdateFoBndTranUploadedFlag reads back.
            MyBase.InvokeAsync(Me.onBeginUpdateFoBndTranUploadedFlagDelegate, New Object() {v_sWhere, v_sFlag}, Me.onEndUpdateFoBndTranUploadedFlagDelegate, Me.onUpdateFoBndTranUploadedFlagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the interface member taking a prebuilt request, which forwards straight to the
        ''' channel and returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateBondTranOmgeoFlag
            ' Both the synchronous Sub and the two-string Begin overload reach the channel through
            ' the interface members in this group.
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' Both strings are passed through untouched and nothing comes back, as with the
        ''' uploaded-flag update.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            ' A new request is built per call with the identifier and flag strings as given.
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            ' The response is discarded, so an exception is the only sign of failure.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' This Begin member takes a prebuilt request. End it with the interface End member for
        ''' this operation or with the public EndUpdateBondTranOmgeoFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginUpdateBondTranOmgeoFlag
            Return MyBase.Channel.BeginUpdateBondTranOmgeoFlag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This overload builds the request from the two strings and starts the call through the
        ''' interface member above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            ' The cast to the interface keeps the channel call in one place for this operation.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginUpdateBondTranOmgeoFlag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the interface End member, renamed so that the public Sub below can use the plain
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndUpdateBondTranOmgeoFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndUpdateBondTranOmgeoFlag
            Return MyBase.Channel.EndUpdateBondTranOmgeoFlag(result)
        End Function
        
        ''' <summary>
        ''' It returns nothing, but it must still be called to finish the call and let any fault be
        ''' thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndUpdateBondTranOmgeoFlag(ByVal result As System.IAsyncResult)
            ' The response object from the interface End is dropped; only the exception behaviour
            ' of this call matters.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndUpdateBondTranOmgeoFlag(result)
        End Sub
        
        ''' <summary>
        ''' Index 0 is BondTranId and index 1 is omgeoFlag, matching the array built in
        ''' UpdateBondTranOmgeoFlagAsync.
        ''' </summary>
        Private Function OnBeginUpdateBondTranOmgeoFlag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A Nothing element converts to Nothing for String, so a missing identifier goes
            ' through to the service unchanged.
            Dim BondTranId As String = CType(inValues(0),String)
            Dim omgeoFlag As String = CType(inValues(1),String)
            ' callback and asyncState come from InvokeAsync and are passed on unchanged so that
            ' its completion steps run.
            Return Me.BeginUpdateBondTranOmgeoFlag(BondTranId, omgeoFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there are no outputs; the completed event carries no results.
        ''' </summary>
        Private Function OnEndUpdateBondTranOmgeoFlag(ByVal result As System.IAsyncResult) As Object()
            ' A fault thrown here is caught by InvokeAsync and reaches the completed handler as
            ' e.Error.
            Me.EndUpdateBondTranOmgeoFlag(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' The state argument is InvokeAsync's completed-event arguments object, and it is only
        ''' cast when a handler is attached.
        ''' </summary>
        Private Sub OnUpdateBondTranOmgeoFlagCompleted(ByVal state As Object)
            If (Not (Me.UpdateBondTranOmgeoFlagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' The args carry no results, matching the Nothing returned by
                ' OnEndUpdateBondTranOmgeoFlag.
                RaiseEvent UpdateBondTranOmgeoFlagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateBondTranOmgeoFlagAsync(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Me.UpdateBondTranOmgeoFlagAsync(BondTranId, omgeoFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate field is created once per client instance and reused by later calls.
        ''' </summary>
        Public Overloads Sub UpdateBondTranOmgeoFlagAsync(ByVal BondTranId As String, ByVal omgeoFlag As String, ByVal userState As Object)
            If (Me.onBeginUpdateBondTranOmgeoFlagDelegate Is Nothing) Then
                Me.onBeginUpdateBondTranOmgeoFlagDelegate = AddressOf Me.OnBeginUpdateBondTranOmgeoFlag
            End If
            If (Me.onEndUpdateBondTranOmgeoFlagDelegate Is Nothing) Then
                Me.onEndUpdateBondTranOmgeoFlagDelegate = AddressOf Me.OnEndUpdateBondTranOmgeoFlag
            End If
            If (Me.onUpdateBondTranOmgeoFlagCompletedDelegate Is Nothing) Then
                Me.onUpdateBondTranOmgeoFlagCompletedDelegate = AddressOf Me.OnUpdateBondTranOmgeoFlagCompleted
            End If
            ' Index 0 is BondTranId and index 1 is omgeoFlag, the order
            ' OnBeginUpdateBondTranOmgeoFlag reads them back.
            MyBase.InvokeAsync(Me.onBeginUpdateBondTranOmgeoFlagDelegate, New Object() {BondTranId, omgeoFlag}, Me.onEndUpdateBondTranOmgeoFlagDelegate, Me.onUpdateBondTranOmgeoFlagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the interface member taking a prebuilt request. It returns the full response,
        ''' whose result member holds the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed table from the response as it arrives. The four filters are sent as
        ''' given, and this client supplies no defaults when any of them is Nothing.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            ' A new request carries the four filter strings exactly as passed, including Nothing
            ' values.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            ' This blocks until the reply arrives or the channel throws.
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            ' Only the typed table is returned to the caller. If the response holds Nothing there,
            ' the caller receives Nothing.
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        ''' <summary>
        ''' This Begin member takes a prebuilt request. Pair it with either the interface End member
        ''' or the public End that returns the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBndTranbyUploadedFlag
            Return MyBase.Channel.BeginGetFoBndTranbyUploadedFlag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This overload builds the same four-field request as the synchronous overload and starts
        ''' the call through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBndTranbyUploadedFlag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the interface End member, renamed because the public End below has the same
        ''' parameter list but a different return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetFoBndTranbyUploadedFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBndTranbyUploadedFlag
            ' The IAsyncResult must come from a Begin call for this operation on this client.
            Return MyBase.Channel.EndGetFoBndTranbyUploadedFlag(result)
        End Function
        
        ''' <summary>
        ''' The public End unwraps the response to the typed table, as the synchronous overload
        ''' does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoBndTranbyUploadedFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            ' A fault in the asynchronous call is thrown here; on success the result member is
            ' returned as it stands.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBndTranbyUploadedFlag(result).GetFoBndTranbyUploadedFlagResult
        End Function
        
        ''' <summary>
        ''' The index order must match the array in GetFoBndTranbyUploadedFlagAsync: flag,
        ''' transaction code, stock, fund.
        ''' </summary>
        Private Function OnBeginGetFoBndTranbyUploadedFlag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A Nothing element becomes a Nothing String, so each missing filter reaches the
            ' service as Nothing.
            Dim v_sFlag As String = CType(inValues(0),String)
            Dim v_sTrnCode As String = CType(inValues(1),String)
            Dim v_sStock As String = CType(inValues(2),String)
            Dim v_sFund As String = CType(inValues(3),String)
            Return Me.BeginGetFoBndTranbyUploadedFlag(v_sFlag, v_sTrnCode, v_sStock, v_sFund, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is wrapped as the single result element, so it sits at index 0 of e.Results.
        ''' </summary>
        Private Function OnEndGetFoBndTranbyUploadedFlag(ByVal result As System.IAsyncResult) As Object()
            ' The public End is called, so a fault thrown here is reported through e.Error by
            ' InvokeAsync.
            Dim retVal As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetFoBndTranbyUploadedFlag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The completion step runs with InvokeAsync's completed-event arguments as its state
        ''' parameter.
        ''' </summary>
        Private Sub OnGetFoBndTranbyUploadedFlagCompleted(ByVal state As Object)
            ' With no handler attached, the table and any error are dropped.
            If (Not (Me.GetFoBndTranbyUploadedFlagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' e.Results holds the table at index 0, and the custom args type reads it from
                ' there.
                RaiseEvent GetFoBndTranbyUploadedFlagCompleted(Me, New GetFoBndTranbyUploadedFlagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload; handlers then see UserState as Nothing.
        ''' </summary>
        Public Overloads Sub GetFoBndTranbyUploadedFlagAsync(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String)
            Me.GetFoBndTranbyUploadedFlagAsync(v_sFlag, v_sTrnCode, v_sStock, v_sFund, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on first use and kept for later calls on this instance.
        ''' </summary>
        Public Overloads Sub GetFoBndTranbyUploadedFlagAsync(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String, ByVal userState As Object)
            If (Me.onBeginGetFoBndTranbyUploadedFlagDelegate Is Nothing) Then
                Me.onBeginGetFoBndTranbyUploadedFlagDelegate = AddressOf Me.OnBeginGetFoBndTranbyUploadedFlag
            End If
            If (Me.onEndGetFoBndTranbyUploadedFlagDelegate Is Nothing) Then
                Me.onEndGetFoBndTranbyUploadedFlagDelegate = AddressOf Me.OnEndGetFoBndTranbyUploadedFlag
            End If
            If (Me.onGetFoBndTranbyUploadedFlagCompletedDelegate Is Nothing) Then
                Me.onGetFoBndTranbyUploadedFlagCompletedDelegate = AddressOf Me.OnGetFoBndTranbyUploadedFlagCompleted
            End If
            ' The array order flag, transaction code, stock and fund is the order
            ' OnBeginGetFoBndTranbyUploadedFlag reads back.
            MyBase.InvokeAsync(Me.onBeginGetFoBndTranbyUploadedFlagDelegate, New Object() {v_sFlag, v_sTrnCode, v_sStock, v_sFund}, Me.onEndGetFoBndTranbyUploadedFlagDelegate, Me.onGetFoBndTranbyUploadedFlagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the interface member taking a prebuilt request, forwarding it to the channel and
        ''' returning the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the same filters as GetFoBndTranbyUploadedFlag but returns a different table type.
        ''' The two results cannot be used in place of each other.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.RS_RadarReport.dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            ' A new request is built from the same four filters as GetFoBndTranbyUploadedFlag, but
            ' it is a separate request type with its own operation.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            ' This blocks until the reply arrives or the channel throws.
            Dim retVal As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            ' The typed result member is returned as it arrives; if it is Nothing, the caller
            ' receives Nothing.
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        ''' <summary>
        ''' This Begin member takes a prebuilt request and passes it, with the callback and state,
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.BeginGetFoBndTranbyUploadedFlagwithHolding(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair this with the interface EndGetFoBndTranbyUploadedFlagwithHolding, passing the
        ''' IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is built exactly as in the synchronous overload, so the two must change
            ' together if the request type changes.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            ' The cast routes the call through the request-taking Begin member above, which
            ' reaches the channel.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBndTranbyUploadedFlagwithHolding(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
