' Client proxy for a remote cash service, built on the WCF ClientBase so that each service
' operation is reached over the channel that ClientBase manages. Each operation comes as a set: an
' interface member that passes a request message straight to the channel, a plain overload that
' packs arguments into that message and unpacks the result, and Begin/End overloads that do the
' same around an IAsyncResult. An event-based Async method then hands the operation to
' ClientBase.InvokeAsync through three private adapters: OnBegin unpacks an object array, OnEnd
' repacks results into an array, and OnCompleted raises the matching Completed event. The argument
' array built in each Async method must match, index by index, what its OnBegin method reads back,
' and the array returned by OnEnd becomes the e.Results that the Completed event args receive.
Imports System.ServiceModel


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of ICashService)
        Implements ICashService
        
        ''' <summary>
        ''' Starts the operation and returns at once; the outcome comes later through the matching
        ''' Completed event, not as a return value. The five arguments go into one object array in a
        ''' fixed order (stock currency, business date, cycle, fund code, company ID), so
        ''' OnBeginGetCashFlowTrnByBizDateNStockCurr receives the cycle as inValues(2), for example.
        ''' </summary>
        Public Overloads Sub GetCashFlowTrnByBizDateNStockCurrAsync(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String, ByVal userState As Object)
            ' The three adapter delegates are created on first use and then kept in fields, so
            ' repeated Async calls on the same client reuse them instead of allocating new ones
            ' each time.
            If (Me.onBeginGetCashFlowTrnByBizDateNStockCurrDelegate Is Nothing) Then
                Me.onBeginGetCashFlowTrnByBizDateNStockCurrDelegate = AddressOf Me.OnBeginGetCashFlowTrnByBizDateNStockCurr
            End If
            If (Me.onEndGetCashFlowTrnByBizDateNStockCurrDelegate Is Nothing) Then
                Me.onEndGetCashFlowTrnByBizDateNStockCurrDelegate = AddressOf Me.OnEndGetCashFlowTrnByBizDateNStockCurr
            End If
            If (Me.onGetCashFlowTrnByBizDateNStockCurrCompletedDelegate Is Nothing) Then
                Me.onGetCashFlowTrnByBizDateNStockCurrCompletedDelegate = AddressOf Me.OnGetCashFlowTrnByBizDateNStockCurrCompleted
            End If
            ' ClientBase.InvokeAsync calls the begin delegate with the argument array, calls the
            ' end delegate when the call finishes to collect its results, and posts the completed
            ' delegate through the synchronization context captured here, with any exception
            ' captured into the event args instead of being thrown.
            MyBase.InvokeAsync(Me.onBeginGetCashFlowTrnByBizDateNStockCurrDelegate, New Object() {v_sStockCurr, v_dtBizDate, v_iCycle, sFundCode, v_sCurrentCompanyID}, Me.onEndGetCashFlowTrnByBizDateNStockCurrDelegate, Me.onGetCashFlowTrnByBizDateNStockCurrCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface-shaped entry point that takes and returns whole message objects; the attribute
        ''' hides it from default IntelliSense listings so callers see the plain overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest) As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse Implements PelnoVik.RS_CashService.ICashService.UpdateCashFlowTrn
            Return MyBase.Channel.UpdateCashFlowTrn(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience form: wraps the ID and settlement leg in a request message and
        ''' returns only the Boolean carried in the response. A fault or communication failure
        ''' throws from the channel call, so no Boolean is returned in that case.
        ''' </summary>
        Public Function UpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest = New PelnoVik.RS_CashService.UpdateCashFlowTrnRequest()
            inValue.v_sCshID = v_sCshID
            inValue.v_iSettlementLeg = v_iSettlementLeg
            ' Calls through the interface rather than by name, so the call reaches whichever
            ' member implements ICashService.UpdateCashFlowTrn regardless of the public name it
            ' carries.
            Dim retVal As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse = CType(Me, PelnoVik.RS_CashService.ICashService).UpdateCashFlowTrn(inValue)
            Return retVal.UpdateCashFlowTrnResult
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel and returns the IAsyncResult that must later be passed to
        ''' the End method to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCashFlowTrn(ByVal request As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginUpdateCashFlowTrn
            Return MyBase.Channel.BeginUpdateCashFlowTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same packing as the synchronous overload, but it only starts the call; pass the returned
        ''' IAsyncResult to EndUpdateCashFlowTrn to get the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.UpdateCashFlowTrnRequest = New PelnoVik.RS_CashService.UpdateCashFlowTrnRequest()
            inValue.v_sCshID = v_sCshID
            inValue.v_iSettlementLeg = v_iSettlementLeg
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginUpdateCashFlowTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This interface member gets a longer public name because a public EndUpdateCashFlowTrn
        ''' taking the same IAsyncResult parameter but returning Boolean also exists, and Visual
        ''' Basic cannot overload on return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndUpdateCashFlowTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse Implements PelnoVik.RS_CashService.ICashService.EndUpdateCashFlowTrn
            Return MyBase.Channel.EndUpdateCashFlowTrn(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginUpdateCashFlowTrn overload and reduces the
        ''' response message to its Boolean result; any failure of the remote call surfaces here as
        ''' an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUpdateCashFlowTrn(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PelnoVik.RS_CashService.UpdateCashFlowTrnResponse = CType(Me, PelnoVik.RS_CashService.ICashService).EndUpdateCashFlowTrn(result)
            Return retVal.UpdateCashFlowTrnResult
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync: reads the ID from index 0 and the settlement leg from
        ''' index 1, the same order UpdateCashFlowTrnAsync builds the array in; changing one order
        ''' without the other would make the casts fail or swap values.
        ''' </summary>
        Private Function OnBeginUpdateCashFlowTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sCshID As String = CType(inValues(0),String)
            Dim v_iSettlementLeg As Integer = CType(inValues(1),Integer)
            Return Me.BeginUpdateCashFlowTrn(v_sCshID, v_iSettlementLeg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync: wraps the single Boolean in a one-element array, so the
        ''' Completed event args find it at e.Results(0).
        ''' </summary>
        Private Function OnEndUpdateCashFlowTrn(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndUpdateCashFlowTrn(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the synchronization context captured by InvokeAsync, with the state being
        ''' ClientBase's InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateCashFlowTrnCompleted(ByVal state As Object)
            ' Skips building the event args when nothing is subscribed; RaiseEvent would do
            ' nothing anyway.
            If (Not (Me.UpdateCashFlowTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, so handlers must
                ' check Error before reading the result.
                RaiseEvent UpdateCashFlowTrnCompleted(Me, New UpdateCashFlowTrnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing, so handlers cannot tell overlapping
        ''' calls apart through e.UserState.
        ''' </summary>
        Public Sub UpdateCashFlowTrnAsync(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer)
            Me.UpdateCashFlowTrnAsync(v_sCshID, v_iSettlementLeg, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned unchanged in the Completed event args, which lets one handler
        ''' match results to calls when several are in flight.
        ''' </summary>
        Public Sub UpdateCashFlowTrnAsync(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer, ByVal userState As Object)
            If (Me.onBeginUpdateCashFlowTrnDelegate Is Nothing) Then
                Me.onBeginUpdateCashFlowTrnDelegate = AddressOf Me.OnBeginUpdateCashFlowTrn
            End If
            If (Me.onEndUpdateCashFlowTrnDelegate Is Nothing) Then
                Me.onEndUpdateCashFlowTrnDelegate = AddressOf Me.OnEndUpdateCashFlowTrn
            End If
            If (Me.onUpdateCashFlowTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateCashFlowTrnCompletedDelegate = AddressOf Me.OnUpdateCashFlowTrnCompleted
            End If
            ' The two-element array here is the inValues that OnBeginUpdateCashFlowTrn unpacks.
            MyBase.InvokeAsync(Me.onBeginUpdateCashFlowTrnDelegate, New Object() {v_sCshID, v_iSettlementLeg}, Me.onEndUpdateCashFlowTrnDelegate, Me.onUpdateCashFlowTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface-shaped fetch of bank detail rows; passes the request message through to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetFoCshBankDetailRequest) As PelnoVik.RS_CashService.GetFoCshBankDetailResponse Implements PelnoVik.RS_CashService.ICashService.GetFoCshBankDetail
            Return MyBase.Channel.GetFoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from a fund code and currency and returns the typed data table
        ''' carried in the response.
        ''' </summary>
        Public Function GetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String) As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_CashService.GetFoCshBankDetailRequest = New PelnoVik.RS_CashService.GetFoCshBankDetailRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrency = v_sCurrency
            ' Dispatches through the interface so the implementing member is reached by its
            ' contract, not by its public name.
            Dim retVal As PelnoVik.RS_CashService.GetFoCshBankDetailResponse = CType(Me, PelnoVik.RS_CashService.ICashService).GetFoCshBankDetail(inValue)
            Return retVal.GetFoCshBankDetailResult
        End Function
        
        ''' <summary>
        ''' Starts the bank-detail fetch on the channel; the returned IAsyncResult is what
        ''' EndGetFoCshBankDetail needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetFoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetFoCshBankDetail
            Return MyBase.Channel.BeginGetFoCshBankDetail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs fund code and currency into the request, then starts the call through the
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetFoCshBankDetailRequest = New PelnoVik.RS_CashService.GetFoCshBankDetailRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginGetFoCshBankDetail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed for the same reason as the other renamed End members: the public
        ''' EndGetFoCshBankDetail has the same IAsyncResult parameter but returns the table type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetFoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBankDetailResponse Implements PelnoVik.RS_CashService.ICashService.EndGetFoCshBankDetail
            Return MyBase.Channel.EndGetFoCshBankDetail(result)
        End Function
        
        ''' <summary>
        ''' Completes a started bank-detail fetch and unwraps the data table from the response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetFoCshBankDetail(ByVal result As System.IAsyncResult) As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
            Dim retVal As PelnoVik.RS_CashService.GetFoCshBankDetailResponse = CType(Me, PelnoVik.RS_CashService.ICashService).EndGetFoCshBankDetail(result)
            Return retVal.GetFoCshBankDetailResult
        End Function
        
        ''' <summary>
        ''' Index 0 holds the fund code and index 1 the currency, matching the array built in
        ''' GetFoCshBankDetailAsync.
        ''' </summary>
        Private Function OnBeginGetFoCshBankDetail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCurrency As String = CType(inValues(1),String)
            Return Me.BeginGetFoCshBankDetail(v_sFundCode, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned table as the only element of the results array handed to the
        ''' Completed event args.
        ''' </summary>
        Private Function OnEndGetFoCshBankDetail(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable = Me.EndGetFoCshBankDetail(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetFoCshBankDetailCompleted only when a handler is attached, copying error,
        ''' cancellation and user state from the ClientBase args.
        ''' </summary>
        Private Sub OnGetFoCshBankDetailCompleted(ByVal state As Object)
            If (Not (Me.GetFoCshBankDetailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoCshBankDetailCompleted(Me, New GetFoCshBankDetailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the fetch with no user state.
        ''' </summary>
        Public Sub GetFoCshBankDetailAsync(ByVal v_sFundCode As String, ByVal v_sCurrency As String)
            Me.GetFoCshBankDetailAsync(v_sFundCode, v_sCurrency, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use, then starts the fetch through
        ''' InvokeAsync and returns immediately.
        ''' </summary>
        Public Sub GetFoCshBankDetailAsync(ByVal v_sFundCode As String, ByVal v_sCurrency As String, ByVal userState As Object)
            If (Me.onBeginGetFoCshBankDetailDelegate Is Nothing) Then
                Me.onBeginGetFoCshBankDetailDelegate = AddressOf Me.OnBeginGetFoCshBankDetail
            End If
            If (Me.onEndGetFoCshBankDetailDelegate Is Nothing) Then
                Me.onEndGetFoCshBankDetailDelegate = AddressOf Me.OnEndGetFoCshBankDetail
            End If
            If (Me.onGetFoCshBankDetailCompletedDelegate Is Nothing) Then
                Me.onGetFoCshBankDetailCompletedDelegate = AddressOf Me.OnGetFoCshBankDetailCompleted
            End If
            ' Fund code then currency: the order OnBeginGetFoCshBankDetail expects in inValues.
            MyBase.InvokeAsync(Me.onBeginGetFoCshBankDetailDelegate, New Object() {v_sFundCode, v_sCurrency}, Me.onEndGetFoCshBankDetailDelegate, Me.onGetFoCshBankDetailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface-shaped save; the response message carries both the Boolean result and a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveFundBankDetail(ByVal request As PelnoVik.RS_CashService.SaveFundBankDetailRequest) As PelnoVik.RS_CashService.SaveFundBankDetailResponse Implements PelnoVik.RS_CashService.ICashService.SaveFundBankDetail
            Return MyBase.Channel.SaveFundBankDetail(request)
        End Function
        
        ''' <summary>
        ''' The table goes out in the request and is replaced on return by the table the response
        ''' carries, which is why it is ByRef. Code holding another reference to the table passed in
        ''' should read the caller's variable again after the call.
        ''' </summary>
        Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.SaveFundBankDetailRequest = New PelnoVik.RS_CashService.SaveFundBankDetailRequest()
            inValue.r_DTFundBankTrn = r_DTFundBankTrn
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_CashService.SaveFundBankDetailResponse = CType(Me, PelnoVik.RS_CashService.ICashService).SaveFundBankDetail(inValue)
            ' Reassigns the caller's variable before returning the Boolean, so the table is
            ' updated even when the result is False.
            r_DTFundBankTrn = retVal.r_DTFundBankTrn
            Return retVal.SaveFundBankDetailResult
        End Function
        
        ''' <summary>
        ''' Starts the save on the channel with a ready-built request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveFundBankDetail(ByVal request As PelnoVik.RS_CashService.SaveFundBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginSaveFundBankDetail
            Return MyBase.Channel.BeginSaveFundBankDetail(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is taken ByVal here because nothing comes back until the End call; the updated
        ''' table is delivered by EndSaveFundBankDetail instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveFundBankDetail(ByVal r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.SaveFundBankDetailRequest = New PelnoVik.RS_CashService.SaveFundBankDetailRequest()
            inValue.r_DTFundBankTrn = r_DTFundBankTrn
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginSaveFundBankDetail(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This interface member keeps the plain name because the other EndSaveFundBankDetail
        ''' differs in parameters (the extra ByRef table), so the two overloads do not clash.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveFundBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SaveFundBankDetailResponse Implements PelnoVik.RS_CashService.ICashService.EndSaveFundBankDetail
            Return MyBase.Channel.EndSaveFundBankDetail(result)
        End Function
        
        ''' <summary>
        ''' Completes a started save, writes the response's table into r_DTFundBankTrn and returns
        ''' the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveFundBankDetail(ByVal result As System.IAsyncResult, ByRef r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable) As Boolean
            Dim retVal As PelnoVik.RS_CashService.SaveFundBankDetailResponse = CType(Me, PelnoVik.RS_CashService.ICashService).EndSaveFundBankDetail(result)
            r_DTFundBankTrn = retVal.r_DTFundBankTrn
            Return retVal.SaveFundBankDetailResult
        End Function
        
        ''' <summary>
        ''' Unpacks table, fund code and currency code from indices 0, 1 and 2, matching
        ''' SaveFundBankDetailAsync.
        ''' </summary>
        Private Function OnBeginSaveFundBankDetail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable = CType(inValues(0),RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            Dim v_sFundCode As String = CType(inValues(1),String)
            Dim v_sCurrencyCode As String = CType(inValues(2),String)
            Return Me.BeginSaveFundBankDetail(r_DTFundBankTrn, v_sFundCode, v_sCurrencyCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a two-element results array: the table at index 0 and the Boolean at index 1.
        ''' </summary>
        Private Function OnEndSaveFundBankDetail(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the ByRef local a default value before it is
            ' passed on; EndSaveFundBankDetail then overwrites it with the response's table.
            Dim r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable = Me.GetDefaultValueForInitialization(Of RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            Dim retVal As Boolean = Me.EndSaveFundBankDetail(result, r_DTFundBankTrn)
            ' The order table-then-Boolean here is the order e.Results has in
            ' SaveFundBankDetailCompletedEventArgs.
            Return New Object() {r_DTFundBankTrn, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SaveFundBankDetailCompleted only when a handler is attached, carrying both result
        ''' values plus error, cancellation and user state.
        ''' </summary>
        Private Sub OnSaveFundBankDetailCompleted(ByVal state As Object)
            If (Not (Me.SaveFundBankDetailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveFundBankDetailCompleted(Me, New SaveFundBankDetailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save with no user state.
        ''' </summary>
        Public Sub SaveFundBankDetailAsync(ByVal r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            Me.SaveFundBankDetailAsync(r_DTFundBankTrn, v_sFundCode, v_sCurrencyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The table is passed by value because the async path returns the saved table through
        ''' e.Results rather than through a ByRef argument.
        ''' </summary>
        Public Sub SaveFundBankDetailAsync(ByVal r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal userState As Object)
            If (Me.onBeginSaveFundBankDetailDelegate Is Nothing) Then
                Me.onBeginSaveFundBankDetailDelegate = AddressOf Me.OnBeginSaveFundBankDetail
            End If
            If (Me.onEndSaveFundBankDetailDelegate Is Nothing) Then
                Me.onEndSaveFundBankDetailDelegate = AddressOf Me.OnEndSaveFundBankDetail
            End If
            If (Me.onSaveFundBankDetailCompletedDelegate Is Nothing) Then
                Me.onSaveFundBankDetailCompletedDelegate = AddressOf Me.OnSaveFundBankDetailCompleted
            End If
            ' Three arguments in the order table, fund code, currency code, as
            ' OnBeginSaveFundBankDetail reads them.
            MyBase.InvokeAsync(Me.onBeginSaveFundBankDetailDelegate, New Object() {r_DTFundBankTrn, v_sFundCode, v_sCurrencyCode}, Me.onEndSaveFundBankDetailDelegate, Me.onSaveFundBankDetailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation of SaveCapTrn under a longer public name; the plain SaveCapTrn
        ''' overload reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_SaveCapTrn(ByVal request As PelnoVik.RS_CashService.SaveCapTrnRequest) As PelnoVik.RS_CashService.SaveCapTrnResponse Implements PelnoVik.RS_CashService.ICashService.SaveCapTrn
            Return MyBase.Channel.SaveCapTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table and returns the Boolean result, replacing the caller's table variable
        ''' with the one from the response.
        ''' </summary>
        Public Function SaveCapTrn(ByRef r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.SaveCapTrnRequest = New PelnoVik.RS_CashService.SaveCapTrnRequest()
            inValue.r_DTCAPTrn = r_DTCAPTrn
            Dim retVal As PelnoVik.RS_CashService.SaveCapTrnResponse = CType(Me, PelnoVik.RS_CashService.ICashService).SaveCapTrn(inValue)
            ' Assigned before the Boolean is returned, so the caller sees the response table even
            ' when the result is False.
            r_DTCAPTrn = retVal.r_DTCAPTrn
            Return retVal.SaveCapTrnResult
        End Function
        
        ''' <summary>
        ''' Renamed interface member that starts a save over the channel with a ready-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginSaveCapTrn(ByVal request As PelnoVik.RS_CashService.SaveCapTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginSaveCapTrn
            Return MyBase.Channel.BeginSaveCapTrn(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the table into a request and starts the call; the response table is delivered
        ''' later by EndSaveCapTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveCapTrn(ByVal r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.SaveCapTrnRequest = New PelnoVik.RS_CashService.SaveCapTrnRequest()
            inValue.r_DTCAPTrn = r_DTCAPTrn
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginSaveCapTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member returning the whole response; the overload below unpacks it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveCapTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.SaveCapTrnResponse Implements PelnoVik.RS_CashService.ICashService.EndSaveCapTrn
            Return MyBase.Channel.EndSaveCapTrn(result)
        End Function
        
        ''' <summary>
        ''' Completes a started save, writes the response table into r_DTCAPTrn and returns the
        ''' Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveCapTrn(ByVal result As System.IAsyncResult, ByRef r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable) As Boolean
            Dim retVal As PelnoVik.RS_CashService.SaveCapTrnResponse = CType(Me, PelnoVik.RS_CashService.ICashService).EndSaveCapTrn(result)
            r_DTCAPTrn = retVal.r_DTCAPTrn
            Return retVal.SaveCapTrnResult
        End Function
        
        ''' <summary>
        ''' Only one argument travels in inValues, at index 0, as SaveCapTrnAsync packs it.
        ''' </summary>
        Private Function OnBeginSaveCapTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable = CType(inValues(0),RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            Return Me.BeginSaveCapTrn(r_DTCAPTrn, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table at index 0 and the Boolean at index 1, the same layout as the fund
        ''' bank detail save.
        ''' </summary>
        Private Function OnEndSaveCapTrn(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef local a default value before EndSaveCapTrn overwrites it with the
            ' response's table.
            Dim r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable = Me.GetDefaultValueForInitialization(Of RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            Dim retVal As Boolean = Me.EndSaveCapTrn(result, r_DTCAPTrn)
            Return New Object() {r_DTCAPTrn, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SaveCapTrnCompleted only when a handler is attached, copying the results array
        ''' and status from the ClientBase args.
        ''' </summary>
        Private Sub OnSaveCapTrnCompleted(ByVal state As Object)
            If (Not (Me.SaveCapTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveCapTrnCompleted(Me, New SaveCapTrnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save with no user state.
        ''' </summary>
        Public Sub SaveCapTrnAsync(ByVal r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            Me.SaveCapTrnAsync(r_DTCAPTrn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three adapter delegates, then queues the call through InvokeAsync.
        ''' </summary>
        Public Sub SaveCapTrnAsync(ByVal r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal userState As Object)
            If (Me.onBeginSaveCapTrnDelegate Is Nothing) Then
                Me.onBeginSaveCapTrnDelegate = AddressOf Me.OnBeginSaveCapTrn
            End If
            If (Me.onEndSaveCapTrnDelegate Is Nothing) Then
                Me.onEndSaveCapTrnDelegate = AddressOf Me.OnEndSaveCapTrn
            End If
            If (Me.onSaveCapTrnCompletedDelegate Is Nothing) Then
                Me.onSaveCapTrnCompletedDelegate = AddressOf Me.OnSaveCapTrnCompleted
            End If
            ' A one-element array holding only the table, matching OnBeginSaveCapTrn.
            MyBase.InvokeAsync(Me.onBeginSaveCapTrnDelegate, New Object() {r_DTCAPTrn}, Me.onEndSaveCapTrnDelegate, Me.onSaveCapTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Renamed interface member returning the full response message for a reservation lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse Implements PelnoVik.RS_CashService.ICashService.GetCshReserveTrnByReserveID
            Return MyBase.Channel.GetCshReserveTrnByReserveID(request)
        End Function
        
        ''' <summary>
        ''' Looks up reservation rows by reserve ID and returns the typed table carried in the
        ''' response.
        ''' </summary>
        Public Function GetCshReserveTrnByReserveID(ByVal v_sReserveID As String) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest = New PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest()
            inValue.v_sReserveID = v_sReserveID
            Dim retVal As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse = CType(Me, PelnoVik.RS_CashService.ICashService).GetCshReserveTrnByReserveID(inValue)
            Return retVal.GetCshReserveTrnByReserveIDResult
        End Function
        
        ''' <summary>
        ''' Renamed interface member that starts the lookup over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginGetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCshReserveTrnByReserveID
            Return MyBase.Channel.BeginGetCshReserveTrnByReserveID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reserve ID in a request and starts the lookup through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCshReserveTrnByReserveID(ByVal v_sReserveID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest = New PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDRequest()
            inValue.v_sReserveID = v_sReserveID
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginGetCshReserveTrnByReserveID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndGetCshReserveTrnByReserveID takes the same IAsyncResult
        ''' but returns the table type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetCshReserveTrnByReserveID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCshReserveTrnByReserveID
            Return MyBase.Channel.EndGetCshReserveTrnByReserveID(result)
        End Function
        
        ''' <summary>
        ''' Completes a started lookup and unwraps the reservation table from the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCshReserveTrnByReserveID(ByVal result As System.IAsyncResult) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim retVal As PelnoVik.RS_CashService.GetCshReserveTrnByReserveIDResponse = CType(Me, PelnoVik.RS_CashService.ICashService).EndGetCshReserveTrnByReserveID(result)
            Return retVal.GetCshReserveTrnByReserveIDResult
        End Function
        
        ''' <summary>
        ''' Reads the reserve ID from index 0 of the array built by
        ''' GetCshReserveTrnByReserveIDAsync.
        ''' </summary>
        Private Function OnBeginGetCshReserveTrnByReserveID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sReserveID As String = CType(inValues(0),String)
            Return Me.BeginGetCshReserveTrnByReserveID(v_sReserveID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reservation table as the single element of the results array.
        ''' </summary>
        Private Function OnEndGetCshReserveTrnByReserveID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.LorvoVexCashReservationTrnDataTable = Me.EndGetCshReserveTrnByReserveID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetCshReserveTrnByReserveIDCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetCshReserveTrnByReserveIDCompleted(ByVal state As Object)
            If (Not (Me.GetCshReserveTrnByReserveIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCshReserveTrnByReserveIDCompleted(Me, New GetCshReserveTrnByReserveIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the lookup with no user state.
        ''' </summary>
        Public Sub GetCshReserveTrnByReserveIDAsync(ByVal v_sReserveID As String)
            Me.GetCshReserveTrnByReserveIDAsync(v_sReserveID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the lookup through InvokeAsync,
        ''' returning immediately.
        ''' </summary>
        Public Sub GetCshReserveTrnByReserveIDAsync(ByVal v_sReserveID As String, ByVal userState As Object)
            If (Me.onBeginGetCshReserveTrnByReserveIDDelegate Is Nothing) Then
                Me.onBeginGetCshReserveTrnByReserveIDDelegate = AddressOf Me.OnBeginGetCshReserveTrnByReserveID
            End If
            If (Me.onEndGetCshReserveTrnByReserveIDDelegate Is Nothing) Then
                Me.onEndGetCshReserveTrnByReserveIDDelegate = AddressOf Me.OnEndGetCshReserveTrnByReserveID
            End If
            If (Me.onGetCshReserveTrnByReserveIDCompletedDelegate Is Nothing) Then
                Me.onGetCshReserveTrnByReserveIDCompletedDelegate = AddressOf Me.OnGetCshReserveTrnByReserveIDCompleted
            End If
            ' A one-element array carrying just the reserve ID.
            MyBase.InvokeAsync(Me.onBeginGetCshReserveTrnByReserveIDDelegate, New Object() {v_sReserveID}, Me.onEndGetCshReserveTrnByReserveIDDelegate, Me.onGetCshReserveTrnByReserveIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Renamed interface member that sends the reservation update request and returns the
        ''' response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_UpdateCshReserveTrn(ByVal request As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest) As PelnoVik.RS_CashService.UpdateCshReserveTrnResponse Implements PelnoVik.RS_CashService.ICashService.UpdateCshReserveTrn
            Return MyBase.Channel.UpdateCshReserveTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table of reservation rows and discards the response, so the caller gets no
        ''' result value; returning without an exception is the only sign the call went through.
        ''' </summary>
        Public Sub UpdateCshReserveTrn(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Dim inValue As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest = New PelnoVik.RS_CashService.UpdateCshReserveTrnRequest()
            inValue.v_DT = v_DT
            ' The interface call's return value is ignored because this convenience form is a Sub.
            CType(Me, PelnoVik.RS_CashService.ICashService).UpdateCshReserveTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Starts the reservation update over the channel with a ready-built request and returns
        ''' its IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_BeginUpdateCshReserveTrn(ByVal request As PelnoVik.RS_CashService.UpdateCshReserveTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginUpdateCshReserveTrn
            Return MyBase.Channel.BeginUpdateCshReserveTrn(request, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
