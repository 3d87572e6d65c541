' Wraps the remote cash service behind three call styles per operation: blocking, Begin/End pairs,
' and event-based Async methods that raise a Completed event. The blocking and Begin overloads
' copy loose arguments into a request object and call through the service interface. That reaches
' the interface implementations, which forward to the base class channel. Each Async method caches
' three delegates and hands them to ClientBase.InvokeAsync, which runs begin, then end, then the
' completion callback. The argument array built in an Async method must match the index order that
' its OnBegin method unpacks.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Creates each of the three callbacks once and keeps it in a field, so repeated calls
        ''' reuse the same delegates. The fund code goes into slot 0 and the trade date into slot 1
        ''' of the array, and the begin callback receives that array.
        ''' </summary>
        Public Overloads Sub GetCashTrnListingByFundAndDateAsync(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal userState As Object)
            If (Me.onBeginGetCashTrnListingByFundAndDateDelegate Is Nothing) Then
                Me.onBeginGetCashTrnListingByFundAndDateDelegate = AddressOf Me.OnBeginGetCashTrnListingByFundAndDate
            End If
            If (Me.onEndGetCashTrnListingByFundAndDateDelegate Is Nothing) Then
                Me.onEndGetCashTrnListingByFundAndDateDelegate = AddressOf Me.OnEndGetCashTrnListingByFundAndDate
            End If
            If (Me.onGetCashTrnListingByFundAndDateCompletedDelegate Is Nothing) Then
                Me.onGetCashTrnListingByFundAndDateCompletedDelegate = AddressOf Me.OnGetCashTrnListingByFundAndDateCompleted
            End If
            ' InvokeAsync calls the begin delegate with the argument array. When the call
            ' finishes, it passes the end delegate's object array to the completed delegate,
            ' together with any error, the cancel flag and userState.
            MyBase.InvokeAsync(Me.onBeginGetCashTrnListingByFundAndDateDelegate, New Object() {v_sFundCode, v_dtTradeDate}, Me.onEndGetCashTrnListingByFundAndDateDelegate, Me.onGetCashTrnListingByFundAndDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the interface's message-level operation by sending the whole request to the
        ''' channel. EditorBrowsable Advanced hides this overload from the editor's default member
        ''' lists without restricting access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCashLimitEngine(ByVal request As PelnoVik.RS_CashService.GetCashLimitEngineRequest) As PelnoVik.RS_CashService.GetCashLimitEngineResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCashLimitEngine
            Return MyBase.Channel.GetCashLimitEngine(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from the breach table and edit flag, sends it through the interface,
        ''' and unwraps the response's result table.
        ''' </summary>
        Function GetCashLimitEngine(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashLimitEngineRequest = New PelnoVik.RS_CashService.GetCashLimitEngineRequest()
            inValue.v_DT = v_DT
            inValue.v_Edit = v_Edit
            ' The cast to the interface selects the request/response overload that talks to the
            ' channel rather than this overload. Without the cast the call would still resolve by
            ' argument type, but the cast keeps the route explicit.
            Dim retVal As PelnoVik.RS_CashService.GetCashLimitEngineResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashLimitEngine(inValue)
            ' Only the result table is returned; any other data carried on the response object is
            ' dropped here.
            Return retVal.GetCashLimitEngineResult
        End Function
        
        ''' <summary>
        ''' Starts the operation on the channel without blocking. The returned IAsyncResult must
        ''' later be passed to an End method of the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetCashLimitEngine(ByVal request As PelnoVik.RS_CashService.GetCashLimitEngineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetCashLimitEngine
            Return MyBase.Channel.BeginGetCashLimitEngine(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Non-blocking form that takes loose arguments. It packs them into a request exactly as
        ''' the blocking overload does, so both forms send the same message for the same inputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetCashLimitEngine(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashLimitEngineRequest = New PelnoVik.RS_CashService.GetCashLimitEngineRequest()
            inValue.v_DT = v_DT
            inValue.v_Edit = v_Edit
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashLimitEngine(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End and the interface's End would differ only in return type, which Visual Basic cannot
        ''' overload on. So the interface member is implemented under this prefixed name and returns
        ''' the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetCashLimitEngine(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashLimitEngineResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashLimitEngine
            Return MyBase.Channel.EndGetCashLimitEngine(result)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by either BeginGetCashLimitEngine overload and returns only the
        ''' result table. Any fault raised by the service surfaces here from the channel's End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetCashLimitEngine(ByVal result As System.IAsyncResult) As System.Data.DataTable
            ' Calling through the interface reaches the prefixed implementation, because the
            ' member named EndGetCashLimitEngine on this class is this method itself.
            Dim retVal As PelnoVik.RS_CashService.GetCashLimitEngineResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashLimitEngine(result)
            Return retVal.GetCashLimitEngineResult
        End Function
        
        ''' <summary>
        ''' Unpacks the array built by GetCashLimitEngineAsync: index 0 is the breach table and
        ''' index 1 is the edit flag. Option Strict On requires the explicit CType casts from
        ''' Object. A wrong element type fails here with an invalid cast exception.
        ''' </summary>
        Private Function OnBeginGetCashLimitEngine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_DT As DsProCshFo.BreachDTDataTable = CType(inValues(0),DsProCshFo.BreachDTDataTable)
            Dim v_Edit As Boolean = CType(inValues(1),Boolean)
            Return Me.BeginGetCashLimitEngine(v_DT, v_Edit, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single result in a one-element array. The completion handler passes this array
        ''' on as Results, so the table sits at index 0.
        ''' </summary>
        Private Function OnEndGetCashLimitEngine(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndGetCashLimitEngine(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the end step, with state holding the completion arguments that InvokeAsync
        ''' assembled.
        ''' </summary>
        Private Sub OnGetCashLimitEngineCompleted(ByVal state As Object)
            ' GetCashLimitEngineCompletedEvent is the hidden field behind the event. When no
            ' handler is subscribed, nothing is built or raised and the result is dropped.
            If (Not (Me.GetCashLimitEngineCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                ' Copies the results, error, cancel flag and caller's userState into the typed
                ' arguments for subscribers. If the service call failed, Error is set and the
                ' handler should check it before reading the result.
                RaiseEvent GetCashLimitEngineCompleted(Me, New PelnoVik.RS_CashService.GetCashLimitEngineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Callers that start several
        ''' overlapping calls should use the other overload to tell completions apart.
        ''' </summary>
        Public Overloads Sub GetCashLimitEngineAsync(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean)
            Me.GetCashLimitEngineAsync(v_DT, v_Edit, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetCashLimitEngineAsync(table, True, "req1") builds {table, True}.
        ''' OnBeginGetCashLimitEngine reads index 0 as the table and index 1 as True. The handler
        ''' later sees userState "req1".
        ''' </summary>
        Public Overloads Sub GetCashLimitEngineAsync(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean, ByVal userState As Object)
            ' Each delegate is created once per client instance and reused. Any change to an On
            ' method name must be matched here.
            If (Me.onBeginGetCashLimitEngineDelegate Is Nothing) Then
                Me.onBeginGetCashLimitEngineDelegate = AddressOf Me.OnBeginGetCashLimitEngine
            End If
            If (Me.onEndGetCashLimitEngineDelegate Is Nothing) Then
                Me.onEndGetCashLimitEngineDelegate = AddressOf Me.OnEndGetCashLimitEngine
            End If
            If (Me.onGetCashLimitEngineCompletedDelegate Is Nothing) Then
                Me.onGetCashLimitEngineCompletedDelegate = AddressOf Me.OnGetCashLimitEngineCompleted
            End If
            ' Returns at once. The outcome arrives only through the GetCashLimitEngineCompleted
            ' event, never as a return value.
            MyBase.InvokeAsync(Me.onBeginGetCashLimitEngineDelegate, New Object() {v_DT, v_Edit}, Me.onEndGetCashLimitEngineDelegate, Me.onGetCashLimitEngineCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the integer flag and returns no data. A fault from the service
        ''' surfaces here as an exception.
        ''' </summary>
        Public Sub ClearPlacements(ByVal flag As Integer) Implements PelnoVik.RS_CashService.ISysaVelService.ClearPlacements
            MyBase.Channel.ClearPlacements(flag)
        End Sub
        
        ''' <summary>
        ''' The flag is the only input, so no request wrapper is needed and the call goes straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginClearPlacements(ByVal flag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginClearPlacements
            Return MyBase.Channel.BeginClearPlacements(flag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginClearPlacements call. It returns nothing, but it is still needed to
        ''' surface any fault and to end the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndClearPlacements(ByVal result As System.IAsyncResult) Implements PelnoVik.RS_CashService.ISysaVelService.EndClearPlacements
            MyBase.Channel.EndClearPlacements(result)
        End Sub
        
        ''' <summary>
        ''' Index 0 of the array built by ClearPlacementsAsync holds the flag. The boxed Integer is
        ''' unboxed with CType, as Option Strict On requires.
        ''' </summary>
        Private Function OnBeginClearPlacements(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim flag As Integer = CType(inValues(0),Integer)
            Return Me.BeginClearPlacements(flag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End only to complete the call and raise any fault into InvokeAsync's error slot.
        ''' </summary>
        Private Function OnEndClearPlacements(ByVal result As System.IAsyncResult) As Object()
            Me.EndClearPlacements(result)
            ' No result array is produced. That is acceptable because the completion handler below
            ' never reads Results.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises ClearPlacementsCompleted only when a handler is attached. It uses plain
        ''' AsyncCompletedEventArgs, since there is no result to carry.
        ''' </summary>
        Private Sub OnClearPlacementsCompleted(ByVal state As Object)
            If (Not (Me.ClearPlacementsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ClearPlacementsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion event cannot tell this call apart from
        ''' others started the same way.
        ''' </summary>
        Public Overloads Sub ClearPlacementsAsync(ByVal flag As Integer)
            Me.ClearPlacementsAsync(flag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, applied to the clear-placements
        ''' callbacks.
        ''' </summary>
        Public Overloads Sub ClearPlacementsAsync(ByVal flag As Integer, ByVal userState As Object)
            If (Me.onBeginClearPlacementsDelegate Is Nothing) Then
                Me.onBeginClearPlacementsDelegate = AddressOf Me.OnBeginClearPlacements
            End If
            If (Me.onEndClearPlacementsDelegate Is Nothing) Then
                Me.onEndClearPlacementsDelegate = AddressOf Me.OnEndClearPlacements
            End If
            If (Me.onClearPlacementsCompletedDelegate Is Nothing) Then
                Me.onClearPlacementsCompletedDelegate = AddressOf Me.OnClearPlacementsCompleted
            End If
            ' The one-element array {flag} must match the index read in OnBeginClearPlacements.
            MyBase.InvokeAsync(Me.onBeginClearPlacementsDelegate, New Object() {flag}, Me.onEndClearPlacementsDelegate, Me.onClearPlacementsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no inputs and no result. Completion without an exception is the only
        ''' signal it gives.
        ''' </summary>
        Public Sub DeleteAllFoCshPositionTrn() Implements PelnoVik.RS_CashService.ISysaVelService.DeleteAllFoCshPositionTrn
            MyBase.Channel.DeleteAllFoCshPositionTrn
        End Sub
        
        ''' <summary>
        ''' Begins the no-argument delete call. Only the callback and state travel with it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginDeleteAllFoCshPositionTrn(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginDeleteAllFoCshPositionTrn
            Return MyBase.Channel.BeginDeleteAllFoCshPositionTrn(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete call and surfaces any service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndDeleteAllFoCshPositionTrn(ByVal result As System.IAsyncResult) Implements PelnoVik.RS_CashService.ISysaVelService.EndDeleteAllFoCshPositionTrn
            MyBase.Channel.EndDeleteAllFoCshPositionTrn(result)
        End Sub
        
        ''' <summary>
        ''' Ignores inValues, because the operation has no arguments and the Async method passes
        ''' Nothing for the array.
        ''' </summary>
        Private Function OnBeginDeleteAllFoCshPositionTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginDeleteAllFoCshPositionTrn(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing as the result array, since there is no value to report.
        ''' </summary>
        Private Function OnEndDeleteAllFoCshPositionTrn(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteAllFoCshPositionTrn(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises DeleteAllFoCshPositionTrnCompleted with only error, cancel and userState when a
        ''' handler exists.
        ''' </summary>
        Private Sub OnDeleteAllFoCshPositionTrnCompleted(ByVal state As Object)
            If (Not (Me.DeleteAllFoCshPositionTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteAllFoCshPositionTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState, for callers that do not need to correlate completions.
        ''' </summary>
        Public Overloads Sub DeleteAllFoCshPositionTrnAsync()
            Me.DeleteAllFoCshPositionTrnAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy creation and caching of three delegates used by every Async method here.
        ''' </summary>
        Public Overloads Sub DeleteAllFoCshPositionTrnAsync(ByVal userState As Object)
            If (Me.onBeginDeleteAllFoCshPositionTrnDelegate Is Nothing) Then
                Me.onBeginDeleteAllFoCshPositionTrnDelegate = AddressOf Me.OnBeginDeleteAllFoCshPositionTrn
            End If
            If (Me.onEndDeleteAllFoCshPositionTrnDelegate Is Nothing) Then
                Me.onEndDeleteAllFoCshPositionTrnDelegate = AddressOf Me.OnEndDeleteAllFoCshPositionTrn
            End If
            If (Me.onDeleteAllFoCshPositionTrnCompletedDelegate Is Nothing) Then
                Me.onDeleteAllFoCshPositionTrnCompletedDelegate = AddressOf Me.OnDeleteAllFoCshPositionTrnCompleted
            End If
            ' The argument array is Nothing rather than an empty array. That is safe only because
            ' OnBeginDeleteAllFoCshPositionTrn never reads it.
            MyBase.InvokeAsync(Me.onBeginDeleteAllFoCshPositionTrnDelegate, Nothing, Me.onEndDeleteAllFoCshPositionTrnDelegate, Me.onDeleteAllFoCshPositionTrnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the full slip request to the channel and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest) As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse Implements PelnoVik.RS_CashService.ISysaVelService.getDataForRptCshPlacementSlip
            Return MyBase.Channel.getDataForRptCshPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' Copies the four strings into the request field by field and returns the typed slip table
        ''' from the response. Nothing is validated here, so null or empty strings go to the service
        ''' as given.
        ''' </summary>
        Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String) As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Dim inValue As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest = New PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest()
            inValue.v_sTrustee = v_sTrustee
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPrintPage = v_sPrintPage
            inValue.v_sUTFlag = v_sUTFlag
            ' Calls through the interface so the request overload, which reaches the channel,
            ' handles the message.
            Dim retVal As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).getDataForRptCshPlacementSlip(inValue)
            Return retVal.getDataForRptCshPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' Non-blocking message-level start for the placement slip query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BegingetDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BegingetDataForRptCshPlacementSlip
            Return MyBase.Channel.BegingetDataForRptCshPlacementSlip(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same four-field request as the blocking overload, then starts the call
        ''' without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BegingetDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest = New PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest()
            inValue.v_sTrustee = v_sTrustee
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPrintPage = v_sPrintPage
            inValue.v_sUTFlag = v_sUTFlag
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BegingetDataForRptCshPlacementSlip(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface End under a prefixed name. The unprefixed
        ''' EndgetDataForRptCshPlacementSlip below returns the table instead of the response, and
        ''' the two could not share a name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndgetDataForRptCshPlacementSlip(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndgetDataForRptCshPlacementSlip
            Return MyBase.Channel.EndgetDataForRptCshPlacementSlip(result)
        End Function
        
        ''' <summary>
        ''' Finishes either Begin overload and unwraps the slip table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndgetDataForRptCshPlacementSlip(ByVal result As System.IAsyncResult) As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Dim retVal As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndgetDataForRptCshPlacementSlip(result)
            Return retVal.getDataForRptCshPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' Reads the four strings in the order trustee, CP code, print page, UT flag. This matches
        ''' the array in getDataForRptCshPlacementSlipAsync, and swapping positions there would
        ''' silently swap the values sent.
        ''' </summary>
        Private Function OnBegingetDataForRptCshPlacementSlip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTrustee As String = CType(inValues(0),String)
            Dim v_sCPCode As String = CType(inValues(1),String)
            Dim v_sPrintPage As String = CType(inValues(2),String)
            Dim v_sUTFlag As String = CType(inValues(3),String)
            Return Me.BegingetDataForRptCshPlacementSlip(v_sTrustee, v_sCPCode, v_sPrintPage, v_sUTFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table at index 0 of a one-element array for the completion handler.
        ''' </summary>
        Private Function OnEndgetDataForRptCshPlacementSlip(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable = Me.EndgetDataForRptCshPlacementSlip(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises getDataForRptCshPlacementSlipCompleted with the typed arguments, but only if a
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OngetDataForRptCshPlacementSlipCompleted(ByVal state As Object)
            If (Not (Me.getDataForRptCshPlacementSlipCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent getDataForRptCshPlacementSlipCompleted(Me, New PelnoVik.RS_CashService.getDataForRptCshPlacementSlipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getDataForRptCshPlacementSlipAsync(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String)
            Me.getDataForRptCshPlacementSlipAsync(v_sTrustee, v_sCPCode, v_sPrintPage, v_sUTFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three slip callbacks on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub getDataForRptCshPlacementSlipAsync(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String, ByVal userState As Object)
            If (Me.onBegingetDataForRptCshPlacementSlipDelegate Is Nothing) Then
                Me.onBegingetDataForRptCshPlacementSlipDelegate = AddressOf Me.OnBegingetDataForRptCshPlacementSlip
            End If
            If (Me.onEndgetDataForRptCshPlacementSlipDelegate Is Nothing) Then
                Me.onEndgetDataForRptCshPlacementSlipDelegate = AddressOf Me.OnEndgetDataForRptCshPlacementSlip
            End If
            If (Me.ongetDataForRptCshPlacementSlipCompletedDelegate Is Nothing) Then
                Me.ongetDataForRptCshPlacementSlipCompletedDelegate = AddressOf Me.OngetDataForRptCshPlacementSlipCompleted
            End If
            ' Array order {trustee, CP code, print page, UT flag} is the contract with
            ' OnBegingetDataForRptCshPlacementSlip.
            MyBase.InvokeAsync(Me.onBegingetDataForRptCshPlacementSlipDelegate, New Object() {v_sTrustee, v_sCPCode, v_sPrintPage, v_sUTFlag}, Me.onEndgetDataForRptCshPlacementSlipDelegate, Me.ongetDataForRptCshPlacementSlipCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level holding report call, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getDataForRptCshHolding(ByVal request As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest) As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse Implements PelnoVik.RS_CashService.ISysaVelService.getDataForRptCshHolding
            Return MyBase.Channel.getDataForRptCshHolding(request)
        End Function
        
        ''' <summary>
        ''' Wraps the history date, maturity date, fund code and UT flag into one request. The UT
        ''' flag travels as a String, and the method returns the holding table from the response.
        ''' </summary>
        Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String) As DsProCshFo.sp_RptCshHoldingDataTable
            Dim inValue As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest = New PelnoVik.RS_CashService.getDataForRptCshHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iUTFlag = v_iUTFlag
            ' The interface cast routes to the request overload above, which performs the channel
            ' call.
            Dim retVal As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).getDataForRptCshHolding(inValue)
            Return retVal.getDataForRptCshHoldingResult
        End Function
        
        ''' <summary>
        ''' Starts the holding request on the channel and returns at once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BegingetDataForRptCshHolding(ByVal request As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BegingetDataForRptCshHolding
            Return MyBase.Channel.BegingetDataForRptCshHolding(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the same four request fields as the blocking overload before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BegingetDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest = New PelnoVik.RS_CashService.getDataForRptCshHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iUTFlag = v_iUTFlag
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BegingetDataForRptCshHolding(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of the interface End. It gives back the full response, leaving
        ''' the plain name free for the table-returning End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndgetDataForRptCshHolding(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndgetDataForRptCshHolding
            Return MyBase.Channel.EndgetDataForRptCshHolding(result)
        End Function
        
        ''' <summary>
        ''' Completes a holding call and returns its table. A service fault is raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndgetDataForRptCshHolding(ByVal result As System.IAsyncResult) As DsProCshFo.sp_RptCshHoldingDataTable
            Dim retVal As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndgetDataForRptCshHolding(result)
            Return retVal.getDataForRptCshHoldingResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the history date, 1 the maturity date, 2 the fund code and 3 the UT flag.
        ''' Both Date values are unboxed with CType, so passing them in the wrong slots would fail
        ''' with a cast error rather than swap silently.
        ''' </summary>
        Private Function OnBegingetDataForRptCshHolding(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtHistoryDate As Date = CType(inValues(0),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(1),Date)
            Dim v_sFundCode As String = CType(inValues(2),String)
            Dim v_iUTFlag As String = CType(inValues(3),String)
            Return Me.BegingetDataForRptCshHolding(v_dtHistoryDate, v_dtMaturityDate, v_sFundCode, v_iUTFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the holding table at index 0 of the results handed to the completion handler.
        ''' </summary>
        Private Function OnEndgetDataForRptCshHolding(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_RptCshHoldingDataTable = Me.EndgetDataForRptCshHolding(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises getDataForRptCshHoldingCompleted only when subscribers exist, passing results,
        ''' error, cancel flag and userState.
        ''' </summary>
        Private Sub OngetDataForRptCshHoldingCompleted(ByVal state As Object)
            If (Not (Me.getDataForRptCshHoldingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent getDataForRptCshHoldingCompleted(Me, New PelnoVik.RS_CashService.getDataForRptCshHoldingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload that sets userState to Nothing.
        ''' </summary>
        Public Overloads Sub getDataForRptCshHoldingAsync(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String)
            Me.getDataForRptCshHoldingAsync(v_dtHistoryDate, v_dtMaturityDate, v_sFundCode, v_iUTFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the holding callbacks, then dispatches through InvokeAsync.
        ''' </summary>
        Public Overloads Sub getDataForRptCshHoldingAsync(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String, ByVal userState As Object)
            If (Me.onBegingetDataForRptCshHoldingDelegate Is Nothing) Then
                Me.onBegingetDataForRptCshHoldingDelegate = AddressOf Me.OnBegingetDataForRptCshHolding
            End If
            If (Me.onEndgetDataForRptCshHoldingDelegate Is Nothing) Then
                Me.onEndgetDataForRptCshHoldingDelegate = AddressOf Me.OnEndgetDataForRptCshHolding
            End If
            If (Me.ongetDataForRptCshHoldingCompletedDelegate Is Nothing) Then
                Me.ongetDataForRptCshHoldingCompletedDelegate = AddressOf Me.OngetDataForRptCshHoldingCompleted
            End If
            ' The four-element array must keep the order read by OnBegingetDataForRptCshHolding.
            MyBase.InvokeAsync(Me.onBegingetDataForRptCshHoldingDelegate, New Object() {v_dtHistoryDate, v_dtMaturityDate, v_sFundCode, v_iUTFlag}, Me.onEndgetDataForRptCshHoldingDelegate, Me.ongetDataForRptCshHoldingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the interface's synchronous global-limit operation under a prefixed name.
        ''' Code holding only the client class reaches it through an interface cast, as
        ''' GetGlobalLimit(Date) does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_GetGlobalLimit(ByVal request As PelnoVik.RS_CashService.GetGlobalLimitRequest) As PelnoVik.RS_CashService.GetGlobalLimitResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetGlobalLimit
            Return MyBase.Channel.GetGlobalLimit(request)
        End Function
        
        ''' <summary>
        ''' Puts the business date into a request, calls the interface, and returns the global limit
        ''' table from the response.
        ''' </summary>
        Function GetGlobalLimit(ByVal v_dtBizDate As Date) As DsProCshBo.sp_GenGlobalLimitDataTable
            Dim inValue As PelnoVik.RS_CashService.GetGlobalLimitRequest = New PelnoVik.RS_CashService.GetGlobalLimitRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_CashService.GetGlobalLimitResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetGlobalLimit(inValue)
            Return retVal.GetGlobalLimitResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of the interface Begin, forwarding the request to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_BeginGetGlobalLimit(ByVal request As PelnoVik.RS_CashService.GetGlobalLimitRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetGlobalLimit
            Return MyBase.Channel.BeginGetGlobalLimit(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the business date and starts the call through the interface, which lands on the
        ''' prefixed Begin above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetGlobalLimit(ByVal v_dtBizDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetGlobalLimitRequest = New PelnoVik.RS_CashService.GetGlobalLimitRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetGlobalLimit(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed interface End returning the full response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CashService_ISysaVelService_EndGetGlobalLimit(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGlobalLimitResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetGlobalLimit
            Return MyBase.Channel.EndGetGlobalLimit(result)
        End Function
        
        ''' <summary>
        ''' Completes a global-limit call and returns only its table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGetGlobalLimit(ByVal result As System.IAsyncResult) As DsProCshBo.sp_GenGlobalLimitDataTable
            Dim retVal As PelnoVik.RS_CashService.GetGlobalLimitResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetGlobalLimit(result)
            Return retVal.GetGlobalLimitResult
        End Function
        
        ''' <summary>
        ''' Index 0 of the argument array holds the business date boxed as Object, and CType unboxes
        ''' it.
        ''' </summary>
        Private Function OnBeginGetGlobalLimit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Return Me.BeginGetGlobalLimit(v_dtBizDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array with the global limit table at index 0.
        ''' </summary>
        Private Function OnEndGetGlobalLimit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.sp_GenGlobalLimitDataTable = Me.EndGetGlobalLimit(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds typed completion arguments for GetGlobalLimitCompleted only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetGlobalLimitCompleted(ByVal state As Object)
            If (Not (Me.GetGlobalLimitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetGlobalLimitCompleted(Me, New PelnoVik.RS_CashService.GetGlobalLimitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetGlobalLimitAsync(ByVal v_dtBizDate As Date)
            Me.GetGlobalLimitAsync(v_dtBizDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the global-limit delegates on first use. Later calls on the same client reuse
        ''' them.
        ''' </summary>
        Public Overloads Sub GetGlobalLimitAsync(ByVal v_dtBizDate As Date, ByVal userState As Object)
            If (Me.onBeginGetGlobalLimitDelegate Is Nothing) Then
                Me.onBeginGetGlobalLimitDelegate = AddressOf Me.OnBeginGetGlobalLimit
            End If
            If (Me.onEndGetGlobalLimitDelegate Is Nothing) Then
                Me.onEndGetGlobalLimitDelegate = AddressOf Me.OnEndGetGlobalLimit
            End If
            If (Me.onGetGlobalLimitCompletedDelegate Is Nothing) Then
                Me.onGetGlobalLimitCompletedDelegate = AddressOf Me.OnGetGlobalLimitCompleted
            End If
            ' Returns before the service replies. The table arrives through the
            ' GetGlobalLimitCompleted event.
            MyBase.InvokeAsync(Me.onBeginGetGlobalLimitDelegate, New Object() {v_dtBizDate}, Me.onEndGetGlobalLimitDelegate, Me.onGetGlobalLimitCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the repo maturity operation, sending the request object
        ''' straight to the channel and returning its response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest) As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetRepoMaturityByPaymentEntity
            Return MyBase.Channel.GetRepoMaturityByPaymentEntity(request)
        End Function
        
    End Class
    
End Namespace
