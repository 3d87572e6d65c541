' Client-side proxy that passes bond pricing and bond-position requests to a remote service
' through the channel it inherits from ClientBase. Each operation comes in three forms: a blocking
' call, a Begin/End pair built on IAsyncResult, and an event-based Async call. The Async form
' packs its arguments into an Object array and gives it, with cached begin, end and completion
' delegates, to ClientBase.InvokeAsync. InvokeAsync then calls the OnBegin method, calls the OnEnd
' method when the reply arrives, and finally calls the OnCompleted method, which raises the
' matching Completed event. GetBNDByFundCode sends a request wrapper and unwraps a response
' wrapper, so its public methods go through the explicit interface implementations.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        '''<remarks/>
        Public Event GetFoBondFundViewCompleted As System.EventHandler(Of GetFoBondFundViewCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetFoBondStockViewCompleted As System.EventHandler(Of GetFoBondStockViewCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateFoBndTransactionCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateInstructionDTCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateBreachAppDTCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event UpdateBreachAppDetDTCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event DeleteAllFoBndPositionTrnCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetRoundBondCompleted As System.EventHandler(Of GetRoundBondCompletedEventArgs)
        
        '''<remarks/>
        Public Event GetFoBndPositionTrnTranApprovalCompleted As System.EventHandler(Of GetFoBndPositionTrnTranApprovalCompletedEventArgs)
        
        '''<remarks/>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBondPrice
            ' Blocks until the service replies. Arguments go over the wire in this order, and any
            ' fault from the service or transport comes back as an exception from this call.
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBondPrice
            ' Starts the call without blocking. The returned IAsyncResult must later be passed to
            ' EndGetBondPrice on this same client to get the Double, or to have any fault
            ' rethrown.
            Return MyBase.Channel.BeginGetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBondPrice(ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetBondPrice
            ' Blocks if the call has not yet finished, and rethrows any fault that the
            ' asynchronous call recorded.
            Return MyBase.Channel.EndGetBondPrice(result)
        End Function
        
        ''' <summary>
        ''' Reads the values back from the Object array built in GetBondPriceAsync, so each index
        ''' must match that array's order. If the two Date values were swapped in the array, they
        ''' would still cast here and the service would receive them reversed. If an Integer landed
        ''' in a Date slot instead, CType would throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginGetBondPrice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtValuedate As Date = CType(inValues(0),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(1),Date)
            Dim v_iFreq As Integer = CType(inValues(2),Integer)
            Dim v_iBasis As Integer = CType(inValues(3),Integer)
            Dim v_dCouponR As Double = CType(inValues(4),Double)
            Dim v_dY As Double = CType(inValues(5),Double)
            Dim v_bLCDNCDHol As Boolean = CType(inValues(6),Boolean)
            Dim v_dtPurchDate As Date = CType(inValues(7),Date)
            Return Me.BeginGetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the channel reports completion. It boxes the Double into a
        ''' one-element array because InvokeAsync carries results as Object(), so the value ends up
        ''' in e.Results(0). If EndGetBondPrice throws, InvokeAsync records the exception in e.Error
        ''' instead of letting it escape.
        ''' </summary>
        Private Function OnEndGetBondPrice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Double = Me.EndGetBondPrice(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnGetBondPriceCompleted(ByVal state As Object)
            ' GetBondPriceCompletedEvent is the backing field that Visual Basic creates for the
            ' GetBondPriceCompleted event. It is Nothing while no handler is attached, and in that
            ' case the event arguments are not built at all.
            If (Not (Me.GetBondPriceCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion data as an untyped state object. The cast
                ' gives access to Results, Error, Cancelled and UserState.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Copies all four values into the operation-specific event args, so a handler sees
                ' the fault in Error rather than catching an exception.
                RaiseEvent GetBondPriceCompleted(Me, New GetBondPriceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBondPriceAsync(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date)
            ' Passes Nothing as userState. A handler then cannot tell apart overlapping
            ' GetBondPriceAsync calls made on this client.
            Me.GetBondPriceAsync(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBondPriceAsync(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date, ByVal userState As Object)
            ' Each of the three delegates is created on the first Async call and cached in a
            ' field, so later calls reuse the same delegate instances.
            If (Me.onBeginGetBondPriceDelegate Is Nothing) Then
                Me.onBeginGetBondPriceDelegate = AddressOf Me.OnBeginGetBondPrice
            End If
            If (Me.onEndGetBondPriceDelegate Is Nothing) Then
                Me.onEndGetBondPriceDelegate = AddressOf Me.OnEndGetBondPrice
            End If
            If (Me.onGetBondPriceCompletedDelegate Is Nothing) Then
                Me.onGetBondPriceCompletedDelegate = AddressOf Me.OnGetBondPriceCompleted
            End If
            ' InvokeAsync remembers the caller's synchronization context, so GetBondPriceCompleted
            ' is raised there, for example on the UI thread that started the call. userState comes
            ' back unchanged as e.UserState.
            MyBase.InvokeAsync(Me.onBeginGetBondPriceDelegate, New Object() {v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate}, Me.onEndGetBondPriceDelegate, Me.onGetBondPriceCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse Implements RS_RadarReport.IWelneRioService.GetBNDByFundCode
            ' This is the explicit interface implementation, so it takes and returns the wrapper
            ' types exactly as the channel uses them. The EditorBrowsable attribute hides it from
            ' IntelliSense in favour of the string-based overload.
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        '''<remarks/>
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As GetBNDByFundCodeRequest = New GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' Calling through the interface routes to
            ' RS_RadarReport_IWelneRioService_GetBNDByFundCode, which uses the request/response
            ' wrapper types on the wire. This method only wraps the fund code and unwraps the
            ' table.
            Dim retVal As GetBNDByFundCodeResponse = CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).GetBNDByFundCode(inValue)
            ' Unwraps the data table from the response wrapper. The caller never sees
            ' GetBNDByFundCodeResponse.
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_BeginGetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RS_RadarReport.IWelneRioService.BeginGetBNDByFundCode
            ' This is the wrapper-typed Begin that the interface cast in BeginGetBNDByFundCode
            ' reaches.
            Return MyBase.Channel.BeginGetBNDByFundCode(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBNDByFundCode(ByVal v_strFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same request wrapper as the synchronous GetBNDByFundCode, so both paths
            ' send identical messages.
            Dim inValue As GetBNDByFundCodeRequest = New GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' The cast to the interface makes the call resolve to
            ' RS_RadarReport_IWelneRioService_BeginGetBNDByFundCode rather than to this string
            ' overload.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).BeginGetBNDByFundCode(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IWelneRioService_EndGetBNDByFundCode(ByVal result As System.IAsyncResult) As GetBNDByFundCodeResponse Implements RS_RadarReport.IWelneRioService.EndGetBNDByFundCode
            ' Returns the raw response wrapper. EndGetBNDByFundCode unwraps it.
            Return MyBase.Channel.EndGetBNDByFundCode(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetBNDByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable
            ' The interface cast routes this to the wrapper-typed End, which rethrows any fault
            ' before the table is read.
            Dim retVal As GetBNDByFundCodeResponse = CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).EndGetBNDByFundCode(result)
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        ''' <summary>
        ''' The array holds only the fund code, at index 0, as packed by GetBNDByFundCodeAsync.
        ''' </summary>
        Private Function OnBeginGetBNDByFundCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_strFundCode As String = CType(inValues(0),String)
            Return Me.BeginGetBNDByFundCode(v_strFundCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table already unwrapped, so e.Results(0) holds an FoBndPositionTrnDataTable
        ''' and not the response wrapper.
        ''' </summary>
        Private Function OnEndGetBNDByFundCode(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PelnoVik.RS_RadarReport.dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetBNDByFundCode(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Works the same way as OnGetBondPriceCompleted, but raises GetBNDByFundCodeCompleted
        ''' through its own backing field.
        ''' </summary>
        Private Sub OnGetBNDByFundCodeCompleted(ByVal state As Object)
            If (Not (Me.GetBNDByFundCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetBNDByFundCodeCompleted(Me, New GetBNDByFundCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBNDByFundCodeAsync(ByVal v_strFundCode As String)
            ' With no userState given, overlapping fund-code requests cannot be told apart in the
            ' handler.
            Me.GetBNDByFundCodeAsync(v_strFundCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBNDByFundCodeAsync(ByVal v_strFundCode As String, ByVal userState As Object)
            ' Uses separate cached delegates, so the InvokeAsync machinery for each operation is
            ' independent of the others.
            If (Me.onBeginGetBNDByFundCodeDelegate Is Nothing) Then
                Me.onBeginGetBNDByFundCodeDelegate = AddressOf Me.OnBeginGetBNDByFundCode
            End If
            If (Me.onEndGetBNDByFundCodeDelegate Is Nothing) Then
                Me.onEndGetBNDByFundCodeDelegate = AddressOf Me.OnEndGetBNDByFundCode
            End If
            If (Me.onGetBNDByFundCodeCompletedDelegate Is Nothing) Then
                Me.onGetBNDByFundCodeCompletedDelegate = AddressOf Me.OnGetBNDByFundCodeCompleted
            End If
            ' Packs the fund code as the single array element that OnBeginGetBNDByFundCode expects
            ' at index 0.
            MyBase.InvokeAsync(Me.onBeginGetBNDByFundCodeDelegate, New Object() {v_strFundCode}, Me.onEndGetBNDByFundCodeDelegate, Me.onGetBNDByFundCodeCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetShortTermBndPrice
            ' Takes four arguments and, unlike GetBondPrice, no frequency or coupon. The arguments
            ' go over the wire in this order, and the call blocks until the reply arrives.
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetShortTermBndPrice
            ' Like the other Begin methods, this forwards callback and asyncState to the channel
            ' untouched. The channel calls callback when the reply arrives.
            Return MyBase.Channel.BeginGetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetShortTermBndPrice(ByVal result As System.IAsyncResult) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetShortTermBndPrice
            ' Must receive the IAsyncResult returned by BeginGetShortTermBndPrice on this client.
            Return MyBase.Channel.EndGetShortTermBndPrice(result)
        End Function
        
        ''' <summary>
        ''' The indexes 0 to 3 must match the order of the array in GetShortTermBndPriceAsync. Index
        ''' 2 is the Integer basis and index 3 the Double, so swapping them would make CType convert
        ''' between numeric types, not throw.
        ''' </summary>
        Private Function OnBeginGetShortTermBndPrice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtValuedate As Date = CType(inValues(0),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(1),Date)
            Dim v_iBasis As Integer = CType(inValues(2),Integer)
            Dim v_dYTM As Double = CType(inValues(3),Double)
            Return Me.BeginGetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Double so InvokeAsync can carry it as e.Results(0).
        ''' </summary>
        Private Function OnEndGetShortTermBndPrice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Double = Me.EndGetShortTermBndPrice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Exits without doing anything when no handler is attached to
        ''' GetShortTermBndPriceCompleted. The reply, or the fault, is then dropped.
        ''' </summary>
        Private Sub OnGetShortTermBndPriceCompleted(ByVal state As Object)
            If (Not (Me.GetShortTermBndPriceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetShortTermBndPriceCompleted(Me, New GetShortTermBndPriceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShortTermBndPriceAsync(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double)
            ' Forwards to the overload that takes userState, passing Nothing.
            Me.GetShortTermBndPriceAsync(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShortTermBndPriceAsync(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double, ByVal userState As Object)
            ' Creates the delegates once and reuses them on later calls, as in the other Async
            ' methods.
            If (Me.onBeginGetShortTermBndPriceDelegate Is Nothing) Then
                Me.onBeginGetShortTermBndPriceDelegate = AddressOf Me.OnBeginGetShortTermBndPrice
            End If
            If (Me.onEndGetShortTermBndPriceDelegate Is Nothing) Then
                Me.onEndGetShortTermBndPriceDelegate = AddressOf Me.OnEndGetShortTermBndPrice
            End If
            If (Me.onGetShortTermBndPriceCompletedDelegate Is Nothing) Then
                Me.onGetShortTermBndPriceCompletedDelegate = AddressOf Me.OnGetShortTermBndPriceCompleted
            End If
            ' The array order here, valuedate, maturity, basis and then the Double, is the
            ' contract that OnBeginGetShortTermBndPrice reads back.
            MyBase.InvokeAsync(Me.onBeginGetShortTermBndPriceDelegate, New Object() {v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM}, Me.onEndGetShortTermBndPriceDelegate, Me.onGetShortTermBndPriceCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_RadarReport.IWelneRioService.GetBondYield
            ' Blocking call with seven arguments. v_dLCDNCDHol is a Boolean in spite of its
            ' prefix, and all arguments go to the service unchanged in this order.
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetBondYield
            ' Returns an IAsyncResult for the pending call. The channel invokes callback when the
            ' reply arrives, and asyncState can be read back from the IAsyncResult.
            Return MyBase.Channel.BeginGetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
