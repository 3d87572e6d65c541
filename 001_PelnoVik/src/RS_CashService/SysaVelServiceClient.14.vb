' Synchronous, Begin/End and event-based asynchronous client calls for the ISysaVelService
' operations GetFoCshBufferSettingByFundCode, UploadNorrotorCashFlow and EmailPlacementSlip, plus
' the completion side of UpdateBufferSetting, all sent over the WCF channel that ClientBase
' supplies. Each public method packs its arguments into the operation's request object and sends
' it through the interface implementation, which forwards it to MyBase.Channel. It then returns
' the single result field of the response. The Async methods give ClientBase.InvokeAsync three
' delegates cached in fields: a begin adapter that unpacks an Object array, an end adapter that
' boxes the result into an Object array, and a completion handler that raises the matching
' Completed event. InvokeAsync calls them in that order: begin at once, end when the reply
' arrives, and the completion handler last, with the results or the error.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts after UpdateBufferSetting finishes. Its state
        ''' is the InvokeAsyncCompletedEventArgs built by ClientBase. Only Error, Cancelled and
        ''' UserState are passed on, in a plain AsyncCompletedEventArgs, so handlers of this event
        ''' receive no result values. A failed call reaches them as e.Error instead of as an
        ''' exception thrown here.
        ''' </summary>
        Private Sub OnUpdateBufferSettingCompleted(ByVal state As Object)
            ' With no handler attached, the outcome, including any error, is dropped and nothing
            ' is raised.
            If (Not (Me.UpdateBufferSettingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateBufferSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell overlapping calls apart by
        ''' UserState.
        ''' </summary>
        Public Overloads Sub UpdateBufferSettingAsync(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
            Me.UpdateBufferSettingAsync(v_sqFundCode, v_sBufferPert, v_sBufferAbso, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegate fields is created on the first call and reused by every later
        ''' call on the same client instance.
        ''' </summary>
        Public Overloads Sub UpdateBufferSettingAsync(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double, ByVal userState As Object)
            If (Me.onBeginUpdateBufferSettingDelegate Is Nothing) Then
                Me.onBeginUpdateBufferSettingDelegate = AddressOf Me.OnBeginUpdateBufferSetting
            End If
            If (Me.onEndUpdateBufferSettingDelegate Is Nothing) Then
                Me.onEndUpdateBufferSettingDelegate = AddressOf Me.OnEndUpdateBufferSetting
            End If
            If (Me.onUpdateBufferSettingCompletedDelegate Is Nothing) Then
                Me.onUpdateBufferSettingCompletedDelegate = AddressOf Me.OnUpdateBufferSettingCompleted
            End If
            ' The fund code, percentage and absolute value go into the array at indices 0, 1 and
            ' 2, and OnBeginUpdateBufferSetting receives them in that order as inValues. Changing
            ' this order means changing how that adapter reads them. userState comes back
            ' unchanged as UserState in the Completed event.
            InvokeAsync(Me.onBeginUpdateBufferSettingDelegate, New Object() {v_sqFundCode, v_sBufferPert, v_sBufferAbso}, Me.onEndUpdateBufferSettingDelegate, Me.onUpdateBufferSettingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that the public wrappers reach by casting Me to
        ''' ISysaVelService. It forwards the request object unchanged to the channel, so channel and
        ''' service faults surface here as exceptions to the synchronous caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_GetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest) As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetFoCshBufferSettingByFundCode
            Return MyBase.Channel.GetFoCshBufferSettingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. It builds a request that holds only the fund code, waits for the reply,
        ''' and returns the typed DataTable from the response's result field as it is.
        ''' </summary>
        Public Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As Global.GZipEncoder.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest = New PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest()
            inValue.v_sqFundCode = v_sqFundCode
            ' Casting Me to the interface routes the call through the implementation above, so the
            ' synchronous, Begin/End and Async styles all reach MyBase.Channel by the same path.
            Dim retVal As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetFoCshBufferSettingByFundCode(inValue)
            Return retVal.GetFoCshBufferSettingByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginGetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetFoCshBufferSettingByFundCode
            Return MyBase.Channel.BeginGetFoCshBufferSettingByFundCode(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The returned IAsyncResult must later be passed to
        ''' EndGetFoCshBufferSettingByFundCode, which either yields the DataTable or rethrows the
        ''' exception from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest = New PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest()
            inValue.v_sqFundCode = v_sqFundCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetFoCshBufferSettingByFundCode(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetFoCshBufferSettingByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetFoCshBufferSettingByFundCode
            Return MyBase.Channel.EndGetFoCshBufferSettingByFundCode(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoCshBufferSettingByFundCode(ByVal result As System.IAsyncResult) As Global.GZipEncoder.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetFoCshBufferSettingByFundCode(result)
            Return retVal.GetFoCshBufferSettingByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. inValues(0) is the fund code placed there by
        ''' GetFoCshBufferSettingByFundCodeAsync, and the CType to String fails at run time if any
        ''' other type is there.
        ''' </summary>
        Private Function OnBeginGetFoCshBufferSettingByFundCode(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sqFundCode As String = CType(inValues(0),String)
            Return Me.BeginGetFoCshBufferSettingByFundCode(v_sqFundCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. The DataTable becomes element 0 of the returned array, and ClientBase hands
        ''' that array to the completion handler as e.Results. If the End call throws, ClientBase
        ''' reports the exception as e.Error.
        ''' </summary>
        Private Function OnEndGetFoCshBufferSettingByFundCode(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.GZipEncoder.DsProCshFo.FoCshBufferSettingCalsavoDataTable = Me.EndGetFoCshBufferSettingByFundCode(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Unlike the UpdateBufferSetting handler, this handler passes e.Results on, so
        ''' GetFoCshBufferSettingByFundCodeCompletedEventArgs can expose the DataTable to handlers.
        ''' </summary>
        Private Sub OnGetFoCshBufferSettingByFundCodeCompleted(ByVal state As Object)
            If (Not (Me.GetFoCshBufferSettingByFundCodeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoCshBufferSettingByFundCodeCompleted(Me, New GetFoCshBufferSettingByFundCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetFoCshBufferSettingByFundCodeAsync(ByVal v_sqFundCode As String)
            Me.GetFoCshBufferSettingByFundCodeAsync(v_sqFundCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once, and the result arrives through
        ''' GetFoCshBufferSettingByFundCodeCompleted. InvokeAsync posts that completion through the
        ''' synchronization context that is current when this method is called, so a caller on a UI
        ''' thread gets the event back on that thread.
        ''' </summary>
        Public Overloads Sub GetFoCshBufferSettingByFundCodeAsync(ByVal v_sqFundCode As String, ByVal userState As Object)
            If (Me.onBeginGetFoCshBufferSettingByFundCodeDelegate Is Nothing) Then
                Me.onBeginGetFoCshBufferSettingByFundCodeDelegate = AddressOf Me.OnBeginGetFoCshBufferSettingByFundCode
            End If
            If (Me.onEndGetFoCshBufferSettingByFundCodeDelegate Is Nothing) Then
                Me.onEndGetFoCshBufferSettingByFundCodeDelegate = AddressOf Me.OnEndGetFoCshBufferSettingByFundCode
            End If
            If (Me.onGetFoCshBufferSettingByFundCodeCompletedDelegate Is Nothing) Then
                Me.onGetFoCshBufferSettingByFundCodeCompletedDelegate = AddressOf Me.OnGetFoCshBufferSettingByFundCodeCompleted
            End If
            ' The one-element array holds the fund code at index 0, where
            ' OnBeginGetFoCshBufferSettingByFundCode reads it.
            InvokeAsync(Me.onBeginGetFoCshBufferSettingByFundCodeDelegate, New Object() {v_sqFundCode}, Me.onEndGetFoCshBufferSettingByFundCodeDelegate, Me.onGetFoCshBufferSettingByFundCodeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that forwards the upload request to the channel unchanged.
        ''' Failures are thrown to the caller, not turned into a False result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_UploadNorrotorCashFlow(ByVal request As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest) As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse Implements PelnoVik.RS_CashService.ISysaVelService.UploadNorrotorCashFlow
            Return MyBase.Channel.UploadNorrotorCashFlow(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. It places the DataTable into the request as given and returns the Boolean
        ''' result field of the service's response. Only an exception, not this Boolean, shows that
        ''' the call itself failed.
        ''' </summary>
        Public Function UploadNorrotorCashFlow(ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest = New PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).UploadNorrotorCashFlow(inValue)
            Return retVal.UploadNorrotorCashFlowResult
        End Function
        
        ''' <summary>
        ''' Starts the upload through the channel. The IAsyncResult returned here is what the
        ''' channel's End method later needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginUploadNorrotorCashFlow(ByVal request As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginUploadNorrotorCashFlow
            Return MyBase.Channel.BeginUploadNorrotorCashFlow(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here must be passed to EndUploadNorrotorCashFlow, which returns
        ''' the service's Boolean reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUploadNorrotorCashFlow(ByVal v_sDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest = New PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest()
            inValue.v_sDT = v_sDT
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginUploadNorrotorCashFlow(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End method. It returns the whole response object, and the public
        ''' EndUploadNorrotorCashFlow reduces that object to its Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndUploadNorrotorCashFlow(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndUploadNorrotorCashFlow
            Return MyBase.Channel.EndUploadNorrotorCashFlow(result)
        End Function
        
        ''' <summary>
        ''' Blocks until the upload reply is available if it has not arrived yet, and rethrows any
        ''' exception from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUploadNorrotorCashFlow(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndUploadNorrotorCashFlow(result)
            Return retVal.UploadNorrotorCashFlowResult
        End Function
        
        Private Function OnBeginUploadNorrotorCashFlow(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 must hold the DataTable passed to UploadNorrotorCashFlowAsync. Any other type
            ' there fails this CType at run time.
            Dim v_sDT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Return Me.BeginUploadNorrotorCashFlow(v_sDT, callback, asyncState)
        End Function
        
        Private Function OnEndUploadNorrotorCashFlow(ByVal result As System.IAsyncResult) As Object()
            ' The Boolean is boxed into a one-element array that reaches
            ' UploadNorrotorCashFlowCompleted through e.Results.
            Dim retVal As Boolean = Me.EndUploadNorrotorCashFlow(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for the upload. It wraps e.Results, which holds the boxed Boolean,
        ''' in UploadNorrotorCashFlowCompletedEventArgs. Error, Cancelled and UserState are passed
        ''' through unchanged.
        ''' </summary>
        Private Sub OnUploadNorrotorCashFlowCompleted(ByVal state As Object)
            ' Without a subscriber the result and any error are dropped.
            If (Not (Me.UploadNorrotorCashFlowCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent UploadNorrotorCashFlowCompleted(Me, New UploadNorrotorCashFlowCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UploadNorrotorCashFlowAsync(ByVal v_sDT As System.Data.DataTable)
            Me.UploadNorrotorCashFlowAsync(v_sDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are filled on the first call and reused afterwards. This form
        ''' returns at once, and the result arrives through UploadNorrotorCashFlowCompleted.
        ''' </summary>
        Public Overloads Sub UploadNorrotorCashFlowAsync(ByVal v_sDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginUploadNorrotorCashFlowDelegate Is Nothing) Then
                Me.onBeginUploadNorrotorCashFlowDelegate = AddressOf Me.OnBeginUploadNorrotorCashFlow
            End If
            If (Me.onEndUploadNorrotorCashFlowDelegate Is Nothing) Then
                Me.onEndUploadNorrotorCashFlowDelegate = AddressOf Me.OnEndUploadNorrotorCashFlow
            End If
            If (Me.onUploadNorrotorCashFlowCompletedDelegate Is Nothing) Then
                Me.onUploadNorrotorCashFlowCompletedDelegate = AddressOf Me.OnUploadNorrotorCashFlowCompleted
            End If
            ' This one-element array is what OnBeginUploadNorrotorCashFlow reads at index 0.
            InvokeAsync(Me.onBeginUploadNorrotorCashFlowDelegate, New Object() {v_sDT}, Me.onEndUploadNorrotorCashFlowDelegate, Me.onUploadNorrotorCashFlowCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations here, this interface member is Public and shares its name
        ''' with the convenience overload. Callers can therefore send a prebuilt
        ''' EmailPlacementSlipRequest directly, and overload resolution picks this form when the
        ''' only argument is a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EmailPlacementSlip(ByVal request As PelnoVik.RS_CashService.EmailPlacementSlipRequest) As PelnoVik.RS_CashService.EmailPlacementSlipResponse Implements PelnoVik.RS_CashService.ISysaVelService.EmailPlacementSlip
            Return MyBase.Channel.EmailPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' Blocking call. It copies the seven strings one to one into the request fields and
        ''' returns the Boolean result field of the response. None of the strings is checked here,
        ''' so Nothing or empty values reach the service as they are.
        ''' </summary>
        Public Function EmailPlacementSlip(ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.EmailPlacementSlipRequest = New PelnoVik.RS_CashService.EmailPlacementSlipRequest()
            inValue.v_sSubject = v_sSubject
            inValue.v_sSendTo = v_sSendTo
            inValue.v_sLine1 = v_sLine1
            inValue.v_sLine2 = v_sLine2
            inValue.v_sLine3 = v_sLine3
            inValue.v_sLine4 = v_sLine4
            inValue.v_sLine5 = v_sLine5
            ' The cast goes through the interface member above, the same one that a caller with a
            ' prebuilt request would reach directly.
            Dim retVal As PelnoVik.RS_CashService.EmailPlacementSlipResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EmailPlacementSlip(inValue)
            Return retVal.EmailPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' Public Begin form that takes a prebuilt request. Like the synchronous form, it is
        ''' reachable both through the interface and by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEmailPlacementSlip(ByVal request As PelnoVik.RS_CashService.EmailPlacementSlipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginEmailPlacementSlip
            Return MyBase.Channel.BeginEmailPlacementSlip(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same seven-field request as the synchronous form and starts it without
        ''' blocking. The IAsyncResult must later be passed to EndEmailPlacementSlip.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEmailPlacementSlip(ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.EmailPlacementSlipRequest = New PelnoVik.RS_CashService.EmailPlacementSlipRequest()
            inValue.v_sSubject = v_sSubject
            inValue.v_sSendTo = v_sSendTo
            inValue.v_sLine1 = v_sLine1
            inValue.v_sLine2 = v_sLine2
            inValue.v_sLine3 = v_sLine3
            inValue.v_sLine4 = v_sLine4
            inValue.v_sLine5 = v_sLine5
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginEmailPlacementSlip(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End method. It returns the whole response, and EndEmailPlacementSlip reduces
        ''' that response to its Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndEmailPlacementSlip(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EmailPlacementSlipResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndEmailPlacementSlip
            Return MyBase.Channel.EndEmailPlacementSlip(result)
        End Function
        
        ''' <summary>
        ''' Rethrows any exception from the call and otherwise returns the service's Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEmailPlacementSlip(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.EmailPlacementSlipResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndEmailPlacementSlip(result)
            Return retVal.EmailPlacementSlipResult
        End Function
        
        Private Function OnBeginEmailPlacementSlip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sSubject As String = CType(inValues(0),String)
            Dim v_sSendTo As String = CType(inValues(1),String)
            Dim v_sLine1 As String = CType(inValues(2),String)
            Dim v_sLine2 As String = CType(inValues(3),String)
            Dim v_sLine3 As String = CType(inValues(4),String)
            Dim v_sLine4 As String = CType(inValues(5),String)
            Dim v_sLine5 As String = CType(inValues(6),String)
            Return Me.BeginEmailPlacementSlip(v_sSubject, v_sSendTo, v_sLine1, v_sLine2, v_sLine3, v_sLine4, v_sLine5, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed as element 0 of the array that EmailPlacementSlipCompletedEventArgs
        ''' receives as e.Results.
        ''' </summary>
        Private Function OnEndEmailPlacementSlip(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndEmailPlacementSlip(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts after EmailPlacementSlip finishes. It raises
        ''' the event with the boxed Boolean together with Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnEmailPlacementSlipCompleted(ByVal state As Object)
            If (Not (Me.EmailPlacementSlipCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent EmailPlacementSlipCompleted(Me, New EmailPlacementSlipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState, so completions of parallel calls cannot
        ''' be told apart by UserState.
        ''' </summary>
        Public Overloads Sub EmailPlacementSlipAsync(ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String)
            Me.EmailPlacementSlipAsync(v_sSubject, v_sSendTo, v_sLine1, v_sLine2, v_sLine3, v_sLine4, v_sLine5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate field is created once on first use. This form returns at once, and the
        ''' outcome arrives through EmailPlacementSlipCompleted.
        ''' </summary>
        Public Overloads Sub EmailPlacementSlipAsync(ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal userState As Object)
            If (Me.onBeginEmailPlacementSlipDelegate Is Nothing) Then
                Me.onBeginEmailPlacementSlipDelegate = AddressOf Me.OnBeginEmailPlacementSlip
            End If
            If (Me.onEndEmailPlacementSlipDelegate Is Nothing) Then
                Me.onEndEmailPlacementSlipDelegate = AddressOf Me.OnEndEmailPlacementSlip
            End If
            If (Me.onEmailPlacementSlipCompletedDelegate Is Nothing) Then
                Me.onEmailPlacementSlipCompletedDelegate = AddressOf Me.OnEmailPlacementSlipCompleted
            End If
            ' This array must keep the order read by OnBeginEmailPlacementSlip. For example,
            ' swapping its first two elements would send the subject as the recipient and the
            ' recipient as the subject, and no error would be raised because both values are
            ' String.
            InvokeAsync(Me.onBeginEmailPlacementSlipDelegate, New Object() {v_sSubject, v_sSendTo, v_sLine1, v_sLine2, v_sLine3, v_sLine4, v_sLine5}, Me.onEndEmailPlacementSlipDelegate, Me.onEmailPlacementSlipCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
