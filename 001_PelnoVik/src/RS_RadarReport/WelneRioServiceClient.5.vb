' Forwards remote bond-yield, short-term yield, accrued-interest, NAV-by-date and BondEVT
' operations to the WCF channel held by ClientBase. Each operation has a blocking form and a
' Begin/End pair that go to the channel. Four operations also have an event-based Async form:
' InvokeAsync calls a private OnBegin helper with a packed Object array, calls an OnEnd helper to
' turn the reply into a Results array, and then runs an OnCompleted helper that raises the
' matching Completed event. NAV and BondEVT use request/response message objects, and their
' plain-parameter overloads build the request and call back through the interface.
Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBondYield(ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBondYield
            ' Blocks until the call started by the matching Begin finishes, then returns its
            ' Double. A service fault or communication failure is thrown here, not when the call
            ' is started.
            Return MyBase.Channel.EndGetBondYield(result)
        End Function
        
        '''<remarks/>
        Private Function OnBeginGetBondYield(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Reads the argument array by position. The order must match the array built in
            ' GetBondYieldAsync: value date, maturity date, frequency, basis, coupon, price, flag.
            ' Otherwise CType fails or a value reaches the wrong parameter.
            Dim v_dtValdate As Date = CType(inValues(0),Date)
            Dim v_dtMatDate As Date = CType(inValues(1),Date)
            Dim v_iFreq As Integer = CType(inValues(2),Integer)
            Dim v_iBasis As Integer = CType(inValues(3),Integer)
            Dim v_dCouponR As Double = CType(inValues(4),Double)
            Dim v_dP As Double = CType(inValues(5),Double)
            Dim v_dLCDNCDHol As Boolean = CType(inValues(6),Boolean)
            ' Goes through BeginGetBondYield to the channel. The callback and asyncState come from
            ' InvokeAsync, so it can detect completion and then call OnEndGetBondYield.
            Return Me.BeginGetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol, callback, asyncState)
        End Function
        
        '''<remarks/>
        Private Function OnEndGetBondYield(ByVal result As System.IAsyncResult) As Object()
            ' InvokeAsync calls this once the operation completes. The Double is boxed into a
            ' one-element array, which becomes Results in the completed event args.
            Dim retVal As Double = Me.EndGetBondYield(result)
            Return New Object() {retVal}
        End Function
        
        '''<remarks/>
        Private Sub OnGetBondYieldCompleted(ByVal state As Object)
            ' The backing field of the GetBondYieldCompleted event is Nothing when no handler is
            ' attached, so in that case the cast and the event-args allocation are skipped.
            If (Not (Me.GetBondYieldCompletedEvent) Is Nothing) Then
                ' The state that InvokeAsync passes is its InvokeAsyncCompletedEventArgs. It
                ' carries the Results array from OnEndGetBondYield, or Error when the call failed,
                ' along with Cancelled and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBondYieldCompleted(Me, New GetBondYieldCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBondYieldAsync(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean)
            ' Passes Nothing as userState, so handlers cannot tell overlapping calls apart by
            ' state.
            Me.GetBondYieldAsync(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBondYieldAsync(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean, ByVal userState As Object)
            ' Each of the three delegates is built on the first async call and kept in a field, so
            ' later calls on this client reuse the same instances.
            If (Me.onBeginGetBondYieldDelegate Is Nothing) Then
                Me.onBeginGetBondYieldDelegate = AddressOf Me.OnBeginGetBondYield
            End If
            If (Me.onEndGetBondYieldDelegate Is Nothing) Then
                Me.onEndGetBondYieldDelegate = AddressOf Me.OnEndGetBondYield
            End If
            If (Me.onGetBondYieldCompletedDelegate Is Nothing) Then
                Me.onGetBondYieldCompletedDelegate = AddressOf Me.OnGetBondYieldCompleted
            End If
            ' InvokeAsync runs the begin delegate with this array and the end delegate on
            ' completion. It then posts the completed delegate to the synchronization context
            ' captured at this call, so a UI caller gets the event on its own thread. This method
            ' returns without waiting.
            MyBase.InvokeAsync(Me.onBeginGetBondYieldDelegate, New Object() {v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol}, Me.onEndGetBondYieldDelegate, Me.onGetBondYieldCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetShortTermBndYield
            ' Synchronous call: blocks the calling thread until the service replies with the
            ' Double, and throws if the call faults.
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetShortTermBndYield
            ' Starts the call on the channel and returns at once. The result must be collected
            ' with EndGetShortTermBndYield, passing the returned IAsyncResult.
            Return MyBase.Channel.BeginGetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetShortTermBndYield(ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetShortTermBndYield
            Return MyBase.Channel.EndGetShortTermBndYield(result)
        End Function
        
        '''<remarks/>
        Private Function OnBeginGetShortTermBndYield(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Positions 0 to 3 hold value date, maturity date, basis and price, in the order
            ' GetShortTermBndYieldAsync packs them.
            Dim v_dtValueDate As Date = CType(inValues(0),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(1),Date)
            Dim v_iBasis As Integer = CType(inValues(2),Integer)
            Dim v_dPrice As Double = CType(inValues(3),Double)
            Return Me.BeginGetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice, callback, asyncState)
        End Function
        
        '''<remarks/>
        Private Function OnEndGetShortTermBndYield(ByVal result As System.IAsyncResult) As Object()
            ' Stores the Double as the only element of the Results array given to the completed
            ' event args.
            Dim retVal As Double = Me.EndGetShortTermBndYield(result)
            Return New Object() {retVal}
        End Function
        
        '''<remarks/>
        Private Sub OnGetShortTermBndYieldCompleted(ByVal state As Object)
            ' Skips building event args when no handler is attached to
            ' GetShortTermBndYieldCompleted.
            If (Not (Me.GetShortTermBndYieldCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetShortTermBndYieldCompleted(Me, New GetShortTermBndYieldCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShortTermBndYieldAsync(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double)
            ' Uses Nothing as userState.
            Me.GetShortTermBndYieldAsync(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShortTermBndYieldAsync(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double, ByVal userState As Object)
            ' Same lazily created, cached delegate pattern as GetBondYieldAsync.
            If (Me.onBeginGetShortTermBndYieldDelegate Is Nothing) Then
                Me.onBeginGetShortTermBndYieldDelegate = AddressOf Me.OnBeginGetShortTermBndYield
            End If
            If (Me.onEndGetShortTermBndYieldDelegate Is Nothing) Then
                Me.onEndGetShortTermBndYieldDelegate = AddressOf Me.OnEndGetShortTermBndYield
            End If
            If (Me.onGetShortTermBndYieldCompletedDelegate Is Nothing) Then
                Me.onGetShortTermBndYieldCompletedDelegate = AddressOf Me.OnGetShortTermBndYieldCompleted
            End If
            ' Packs the four arguments in the order OnBeginGetShortTermBndYield reads them back.
            MyBase.InvokeAsync(Me.onBeginGetShortTermBndYieldDelegate, New Object() {v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice}, Me.onEndGetShortTermBndYieldDelegate, Me.onGetShortTermBndYieldCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBndAccrInterest
            ' v_dE and v_da are ByRef, so the caller's variables are sent to the channel and
            ' overwritten with values the service returns alongside the Double result. Callers
            ' must pass variables rather than expressions to see those values.
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBndAccrInterest
            ' The ByRef v_dE and v_da travel with the request. Their returned values are obtained
            ' from EndGetBndAccrInterest, whose signature also takes them ByRef.
            Return MyBase.Channel.BeginGetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBndAccrInterest(ByRef v_dE As Double, ByRef v_da As Double, ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBndAccrInterest
            ' Writes the two output values into the caller's v_dE and v_da and returns the
            ' accrued-interest result. The IAsyncResult must come from BeginGetBndAccrInterest.
            Return MyBase.Channel.EndGetBndAccrInterest(v_dE, v_da, result)
        End Function
        
        '''<remarks/>
        Private Function OnBeginGetBndAccrInterest(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eleven positional values, matching the array built in GetBndAccrInterestAsync.
            ' Indexes 6 and 7 carry the input v_dE and v_da, and the three dates that follow come
            ' after them.
            Dim v_dtValueDate As Date = CType(inValues(0),Date)
            Dim v_dtLCD As Date = CType(inValues(1),Date)
            Dim v_dtNCD As Date = CType(inValues(2),Date)
            Dim v_dCouponR As Double = CType(inValues(3),Double)
            Dim v_iFreq As Integer = CType(inValues(4),Integer)
            Dim v_iBasis As Integer = CType(inValues(5),Integer)
            ' v_dE and v_da are local copies, so anything the ByRef Begin call writes to them is
            ' dropped. The output values are picked up later in OnEndGetBndAccrInterest.
            Dim v_dE As Double = CType(inValues(6),Double)
            Dim v_da As Double = CType(inValues(7),Double)
            Dim v_dtMatDate As Date = CType(inValues(8),Date)
            Dim v_dtPurchDate As Date = CType(inValues(9),Date)
            Dim v_dtIssueDate As Date = CType(inValues(10),Date)
            Return Me.BeginGetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        Private Function OnEndGetBndAccrInterest(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, 0.0 for Double. This
            ' gives EndGetBndAccrInterest initialised variables to write into.
            Dim v_dE As Double = Me.GetDefaultValueForInitialization(Of Double)()
            Dim v_da As Double = Me.GetDefaultValueForInitialization(Of Double)()
            Dim retVal As Double = Me.EndGetBndAccrInterest(v_dE, v_da, result)
            ' This order fixes the Results layout the completed event args receive: index 0 is
            ' v_dE, index 1 is v_da and index 2 is the returned value. Reordering it would hand
            ' handlers the wrong numbers.
            Return New Object() {v_dE, v_da, retVal}
        End Function
        
        '''<remarks/>
        Private Sub OnGetBndAccrInterestCompleted(ByVal state As Object)
            ' Skips building event args when no handler is attached to
            ' GetBndAccrInterestCompleted.
            If (Not (Me.GetBndAccrInterestCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBndAccrInterestCompleted(Me, New GetBndAccrInterestCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBndAccrInterestAsync(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dE As Double, ByVal v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date)
            ' In the async forms v_dE and v_da are ByVal. They are only sent as inputs, and the
            ' service's output values come back through the completed event instead.
            Me.GetBndAccrInterestAsync(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBndAccrInterestAsync(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dE As Double, ByVal v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date, ByVal userState As Object)
            If (Me.onBeginGetBndAccrInterestDelegate Is Nothing) Then
                Me.onBeginGetBndAccrInterestDelegate = AddressOf Me.OnBeginGetBndAccrInterest
            End If
            If (Me.onEndGetBndAccrInterestDelegate Is Nothing) Then
                Me.onEndGetBndAccrInterestDelegate = AddressOf Me.OnEndGetBndAccrInterest
            End If
            If (Me.onGetBndAccrInterestCompletedDelegate Is Nothing) Then
                Me.onGetBndAccrInterestCompletedDelegate = AddressOf Me.OnGetBndAccrInterestCompleted
            End If
            ' Packs eleven values in the exact order OnBeginGetBndAccrInterest reads them.
            MyBase.InvokeAsync(Me.onBeginGetBndAccrInterestDelegate, New Object() {v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate}, Me.onEndGetBndAccrInterestDelegate, Me.onGetBndAccrInterestCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_RadarReport.GetNAVbyValueDateRequest) As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetNAVbyValueDate
            ' Implements the interface operation that takes and returns message objects. It is
            ' hidden from editors and is reached through the interface cast in the plain-parameter
            ' overloads below.
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        '''<remarks/>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            ' Wraps the single date in a request message and calls through the interface. That
            ' dispatches to the Implements-bound method above and on to the channel, and only the
            ' response's result table is returned.
            Dim inValue As GetNAVbyValueDateRequest = New GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginGetNAVbyValueDate(ByVal request As PelnoVik.RS_RadarReport.GetNAVbyValueDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetNAVbyValueDate
            Return MyBase.Channel.BeginGetNAVbyValueDate(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetNAVbyValueDate(ByVal v_dtValueDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same request as the synchronous form, then starts the call. Pair it with
            ' the EndGetNAVbyValueDate overload that takes only the IAsyncResult and unwraps the
            ' table.
            Dim inValue As GetNAVbyValueDateRequest = New GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginGetNAVbyValueDate(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetNAVbyValueDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetNAVbyValueDate
            Return MyBase.Channel.EndGetNAVbyValueDate(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetNAVbyValueDate(ByVal result As System.IAsyncResult) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            ' Calling the interface End returns the response message from the channel, which is
            ' then unwrapped to the data table.
            Dim retVal As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndGetNAVbyValueDate(result)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        '''<remarks/>
        Private Function OnBeginGetNAVbyValueDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The async path uses the plain-date Begin overload, so the request message is built
            ' there rather than being placed in InvokeAsync's argument array.
            Dim v_dtValueDate As Date = CType(inValues(0),Date)
            Return Me.BeginGetNAVbyValueDate(v_dtValueDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        Private Function OnEndGetNAVbyValueDate(ByVal result As System.IAsyncResult) As Object()
            ' Stores the table reference as the only element of Results.
            Dim retVal As DsProGenBo.LorvoVexNavTwrrHstDataTable = Me.EndGetNAVbyValueDate(result)
            Return New Object() {retVal}
        End Function
        
        '''<remarks/>
        Private Sub OnGetNAVbyValueDateCompleted(ByVal state As Object)
            ' Skips building event args when no handler is attached to GetNAVbyValueDateCompleted.
            If (Not (Me.GetNAVbyValueDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetNAVbyValueDateCompleted(Me, New GetNAVbyValueDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNAVbyValueDateAsync(ByVal v_dtValueDate As Date)
            Me.GetNAVbyValueDateAsync(v_dtValueDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNAVbyValueDateAsync(ByVal v_dtValueDate As Date, ByVal userState As Object)
            ' Same cached-delegate pattern as the other Async methods.
            If (Me.onBeginGetNAVbyValueDateDelegate Is Nothing) Then
                Me.onBeginGetNAVbyValueDateDelegate = AddressOf Me.OnBeginGetNAVbyValueDate
            End If
            If (Me.onEndGetNAVbyValueDateDelegate Is Nothing) Then
                Me.onEndGetNAVbyValueDateDelegate = AddressOf Me.OnEndGetNAVbyValueDate
            End If
            If (Me.onGetNAVbyValueDateCompletedDelegate Is Nothing) Then
                Me.onGetNAVbyValueDateCompletedDelegate = AddressOf Me.OnGetNAVbyValueDateCompleted
            End If
            ' Packs only the value date.
            MyBase.InvokeAsync(Me.onBeginGetNAVbyValueDateDelegate, New Object() {v_dtValueDate}, Me.onEndGetNAVbyValueDateDelegate, Me.onGetNAVbyValueDateCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RS_RadarReport.BondEVTRequest) As PelnoVik.RS_RadarReport.BondEVTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.BondEVT
            ' Sends the whole request message to the channel and returns the response. The
            ' plain-parameter overload below routes here through the interface.
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        '''<remarks/>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            ' Copies each of the 36 parameters into the request field of the same name. Adding a
            ' parameter to the operation means adding it both here and in BeginBondEVT.
            Dim inValue As BondEVTRequest = New BondEVTRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sSettGroupID = v_sSettGroupID
            inValue.v_sFundcode = v_sFundcode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dCost = v_dCost
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_dPurchYTM = v_dPurchYTM
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_dAccInt = v_dAccInt
            inValue.v_dtPurchaseDt = v_dtPurchaseDt
            inValue.v_dtValueDt = v_dtValueDt
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dCustodianFee = v_dCustodianFee
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sCounterParty = v_sCounterParty
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' Blocks until the channel returns. The response is not returned from this Sub, so a
            ' caller learns of failure only through an exception.
            Dim retVal As PelnoVik.RS_RadarReport.BondEVTResponse = CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BondEVT(inValue)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBondEVT(ByVal request As PelnoVik.RS_RadarReport.BondEVTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginBondEVT
            ' Starts the call with a ready-made request message. Finish it with the End method
            ' that implements EndBondEVT, or with the EndBondEVT Sub.
            Return MyBase.Channel.BeginBondEVT(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same field-by-field copy as the synchronous BondEVT. Both copies must stay in step
            ' with BondEVTRequest.
            Dim inValue As BondEVTRequest = New BondEVTRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sSettGroupID = v_sSettGroupID
            inValue.v_sFundcode = v_sFundcode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dCost = v_dCost
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_dPurchYTM = v_dPurchYTM
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_dAccInt = v_dAccInt
            inValue.v_dtPurchaseDt = v_dtPurchaseDt
            inValue.v_dtValueDt = v_dtValueDt
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dCustodianFee = v_dCustodianFee
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sCounterParty = v_sCounterParty
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' Starts the call through the interface so that the Implements-bound BeginBondEVT
            ' reaches the channel. Finish it with EndBondEVT.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginBondEVT(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndBondEVT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.BondEVTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndBondEVT
            ' Returns the raw response message for a call started by BeginBondEVT.
            Return MyBase.Channel.EndBondEVT(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndBondEVT(ByVal result As System.IAsyncResult)
            ' Completes the call and rethrows any fault from it. The response message is
            ' discarded, so this overload only signals success or failure.
            CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).EndBondEVT(result)
        End Sub
        
    End Class
    
End Namespace
