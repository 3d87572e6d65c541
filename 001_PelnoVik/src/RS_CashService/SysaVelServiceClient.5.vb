' Adds six service operations to the WCF client proxy for the cash service, and every call goes
' through the inherited ClientBase channel. The operations are a cash-flow detail report, the
' maximum print page, bank detail rows, cash pool funds, cash pool fund components and a GL bank
' balance. Most operations are layered the same way: an Implements member passes a whole request
' message to the channel, and a public overload fills that request from plain arguments and
' returns only the typed DataTable from the response. Begin/End pairs do the same for the
' IAsyncResult pattern. Event-based calls go through ClientBase.InvokeAsync with three lazily
' cached delegates per operation, and the argument order packed by each XxxAsync method must match
' the indices its OnBegin method reads back.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Implements the interface's End method under a separate name because the public
        ''' EndGetRptCashFlowDetails below has the same parameter list and differs only in its
        ''' return type, which VB cannot overload on. It returns the whole response message exactly
        ''' as the channel produced it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetRptCashFlowDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRptCashFlowDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetRptCashFlowDetails
            Return MyBase.Channel.EndGetRptCashFlowDetails(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started on the IAsyncResult pattern and returns only the report table
        ''' from the response. The cast to ISysaVelService routes to the interface-mapped member
        ''' above, which calls the channel. Nothing is caught here, so any exception from the
        ''' channel's End call reaches the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRptCashFlowDetails(ByVal result As System.IAsyncResult) As DsProCshFo.sp_RptRCCashFlowDetailsDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetRptCashFlowDetails(result).GetRptCashFlowDetailsResult
        End Function
        
        ''' <summary>
        ''' Begin callback for InvokeAsync that rebuilds typed arguments from the Object array
        ''' packed in GetRptCashFlowDetailsAsync. Index 0 is the place flag, 1 the fund code, 2 the
        ''' business date and 3 the print page flag. If that packing order changed, these casts
        ''' would throw or pass wrong values. The explicit CType calls are needed because Option
        ''' Strict forbids implicit narrowing from Object.
        ''' </summary>
        Private Function OnBeginGetRptCashFlowDetails(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sPlaceFlag As String = CType(inValues(0),String)
            Dim v_sFundCode As String = CType(inValues(1),String)
            Dim v_dtBizDate As Date = CType(inValues(2),Date)
            Dim v_iPrintPageFlag As Integer = CType(inValues(3),Integer)
            Return Me.BeginGetRptCashFlowDetails(v_sPlaceFlag, v_sFundCode, v_dtBizDate, v_iPrintPageFlag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End callback for InvokeAsync: it finishes the call and puts the single table into a
        ''' one-element array. ClientBase exposes that array as Results on the completion arguments.
        ''' </summary>
        Private Function OnEndGetRptCashFlowDetails(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_RptRCCashFlowDetailsDataTable = Me.EndGetRptCashFlowDetails(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this after the End step has run or failed, passing an
        ''' InvokeAsyncCompletedEventArgs as state. The Completed event's backing field is Nothing
        ''' when no handler is attached; in that case nothing is raised and the result is dropped.
        ''' Otherwise Results, Error, Cancelled and UserState are copied into the operation-specific
        ''' event arguments.
        ''' </summary>
        Private Sub OnGetRptCashFlowDetailsCompleted(ByVal state As Object)
            If (Not (Me.GetRptCashFlowDetailsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRptCashFlowDetailsCompleted(Me, New GetRptCashFlowDetailsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience form without caller state. It forwards to the overload below with userState
        ''' set to Nothing, so handlers see a Nothing UserState.
        ''' </summary>
        Public Overloads Sub GetRptCashFlowDetailsAsync(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer)
            GetRptCashFlowDetailsAsync(v_sPlaceFlag, v_sFundCode, v_dtBizDate, v_iPrintPageFlag, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts the call on the event-based pattern and returns at once; the outcome arrives only
        ''' through GetRptCashFlowDetailsCompleted. The three delegates are created on first use and
        ''' kept in fields, so later calls reuse the same instances. The order of the argument array
        ''' is the contract that OnBeginGetRptCashFlowDetails reads back.
        ''' </summary>
        Public Overloads Sub GetRptCashFlowDetailsAsync(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer, ByVal userState As Object)
            If (Me.onBeginGetRptCashFlowDetailsDelegate Is Nothing) Then
                Me.onBeginGetRptCashFlowDetailsDelegate = AddressOf Me.OnBeginGetRptCashFlowDetails
            End If
            If (Me.onEndGetRptCashFlowDetailsDelegate Is Nothing) Then
                Me.onEndGetRptCashFlowDetailsDelegate = AddressOf Me.OnEndGetRptCashFlowDetails
            End If
            If (Me.onGetRptCashFlowDetailsCompletedDelegate Is Nothing) Then
                Me.onGetRptCashFlowDetailsCompletedDelegate = AddressOf Me.OnGetRptCashFlowDetailsCompleted
            End If
            ' InvokeAsync runs the Begin delegate with this array, then the End delegate, then
            ' passes the packed results and userState to the completion delegate. userState lets a
            ' caller tell overlapping calls apart in its handler.
            MyBase.InvokeAsync(Me.onBeginGetRptCashFlowDetailsDelegate, New Object() {v_sPlaceFlag, v_sFundCode, v_dtBizDate, v_iPrintPageFlag}, Me.onEndGetRptCashFlowDetailsDelegate, Me.onGetRptCashFlowDetailsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call made directly on the channel. No request wrapper is built because the
        ''' operation takes no arguments and returns a plain Integer.
        ''' </summary>
        Public Function GetMaxPrintPage() As Integer Implements PelnoVik.RS_CashService.ISysaVelService.GetMaxPrintPage
            Return MyBase.Channel.GetMaxPrintPage
        End Function
        
        ''' <summary>
        ''' Starts the call on the IAsyncResult pattern. callback and asyncState go to the channel
        ''' unchanged, and the returned IAsyncResult must later be passed to EndGetMaxPrintPage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMaxPrintPage(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return MyBase.Channel.BeginGetMaxPrintPage(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call by asking the channel for the Integer result of the IAsyncResult that
        ''' BeginGetMaxPrintPage returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetMaxPrintPage(ByVal result As System.IAsyncResult) As Integer
            Return MyBase.Channel.EndGetMaxPrintPage(result)
        End Function
        
        ''' <summary>
        ''' Ignores inValues, which GetMaxPrintPageAsync passes as Nothing because this operation
        ''' has no arguments.
        ''' </summary>
        Private Function OnBeginGetMaxPrintPage(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetMaxPrintPage(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the Integer into a one-element array, so the completed-event arguments can expose
        ''' it the same way the other operations expose their tables.
        ''' </summary>
        Private Function OnEndGetMaxPrintPage(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndGetMaxPrintPage(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetMaxPrintPageCompleted only when a handler is attached. A failure in the End
        ''' step is reported through e.Error rather than thrown here.
        ''' </summary>
        Private Sub OnGetMaxPrintPageCompleted(ByVal state As Object)
            If (Not (Me.GetMaxPrintPageCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetMaxPrintPageCompleted(Me, New GetMaxPrintPageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless form that forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub GetMaxPrintPageAsync()
            GetMaxPrintPageAsync(CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other XxxAsync methods. inValues is Nothing
        ''' because OnBeginGetMaxPrintPage reads nothing from it.
        ''' </summary>
        Public Overloads Sub GetMaxPrintPageAsync(ByVal userState As Object)
            If (Me.onBeginGetMaxPrintPageDelegate Is Nothing) Then
                Me.onBeginGetMaxPrintPageDelegate = AddressOf Me.OnBeginGetMaxPrintPage
            End If
            If (Me.onEndGetMaxPrintPageDelegate Is Nothing) Then
                Me.onEndGetMaxPrintPageDelegate = AddressOf Me.OnEndGetMaxPrintPage
            End If
            If (Me.onGetMaxPrintPageCompletedDelegate Is Nothing) Then
                Me.onGetMaxPrintPageCompletedDelegate = AddressOf Me.OnGetMaxPrintPageCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetMaxPrintPageDelegate, Nothing, Me.onEndGetMaxPrintPageDelegate, Me.onGetMaxPrintPageCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that takes the whole request message and hands it to the channel. It is
        ''' marked Advanced so editors may hide it in favour of the flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCBankDetails(ByVal request As PelnoVik.RS_CashService.GetRCBankDetailsRequest) As PelnoVik.RS_CashService.GetRCBankDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetRCBankDetails
            Return MyBase.Channel.GetRCBankDetails(request)
        End Function
        
        ''' <summary>
        ''' Copies the seven arguments field by field into a new GetRCBankDetailsRequest and sends
        ''' it through the interface member above. It returns only GetRCBankDetailsResult from the
        ''' response. Here v_iPlaceFlag is a String and v_iCycle an Integer, matching the request
        ''' fields they fill.
        ''' </summary>
        Public Function GetRCBankDetails(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As DsProCshFo.sp_GenRCBankDetailDataTable
            Dim inValue As PelnoVik.RS_CashService.GetRCBankDetailsRequest = New PelnoVik.RS_CashService.GetRCBankDetailsRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            ' Casting Me to the interface is how the class reaches its own Implements member. This
            ' call blocks until the service replies or the channel throws.
            Dim retVal As PelnoVik.RS_CashService.GetRCBankDetailsResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetRCBankDetails(inValue)
            Return retVal.GetRCBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Sends a prebuilt request without blocking. The returned IAsyncResult must go to
        ''' EndGetRCBankDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRCBankDetails(ByVal request As PelnoVik.RS_CashService.GetRCBankDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return MyBase.Channel.BeginGetRCBankDetails(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload and then starts the call
        ''' asynchronously. OnBeginGetRCBankDetails calls this overload, so the event-based path
        ''' also passes through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRCBankDetails(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetRCBankDetailsRequest = New PelnoVik.RS_CashService.GetRCBankDetailsRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetRCBankDetails(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member under a separate name, because the public EndGetRCBankDetails takes
        ''' the same parameter and differs only in returning the unwrapped table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetRCBankDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRCBankDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetRCBankDetails
            Return MyBase.Channel.EndGetRCBankDetails(result)
        End Function
        
        ''' <summary>
        ''' Returns GetRCBankDetailsResult from the response that the interface-mapped End member
        ''' produces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetRCBankDetails(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenRCBankDetailDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetRCBankDetails(result).GetRCBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Rebuilds the seven arguments from the array packed by GetRCBankDetailsAsync. For
        ''' example, the array {bizDate, lastBizDate, fundCode, trustee, placeFlag, 3, currency}
        ''' gives v_iCycle = 3 from index 5 and v_sCurrency from index 6. Adding an argument in one
        ''' place but not the other shifts every later index.
        ''' </summary>
        Private Function OnBeginGetRCBankDetails(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Dim v_dtLastBizDate As Date = CType(inValues(1),Date)
            Dim v_sFundCode As String = CType(inValues(2),String)
            Dim v_sTrustee As String = CType(inValues(3),String)
            Dim v_iPlaceFlag As String = CType(inValues(4),String)
            Dim v_iCycle As Integer = CType(inValues(5),Integer)
            Dim v_sCurrency As String = CType(inValues(6),String)
            Return Me.BeginGetRCBankDetails(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iCycle, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the bank detail table into the results array as its only element.
        ''' </summary>
        Private Function OnEndGetRCBankDetails(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenRCBankDetailDataTable = Me.EndGetRCBankDetails(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetRCBankDetailsCompleted with the results, error, cancel flag and user state
        ''' that InvokeAsync collected. Nothing is raised when there is no subscriber.
        ''' </summary>
        Private Sub OnGetRCBankDetailsCompleted(ByVal state As Object)
            If (Not (Me.GetRCBankDetailsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetRCBankDetailsCompleted(Me, New GetRCBankDetailsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub GetRCBankDetailsAsync(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String)
            GetRCBankDetailsAsync(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iCycle, v_sCurrency, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completion delegates on first use, then queues the call
        ''' through InvokeAsync. The seven values must be packed in the order
        ''' OnBeginGetRCBankDetails reads them, indices 0 through 6.
        ''' </summary>
        Public Overloads Sub GetRCBankDetailsAsync(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal userState As Object)
            If (Me.onBeginGetRCBankDetailsDelegate Is Nothing) Then
                Me.onBeginGetRCBankDetailsDelegate = AddressOf Me.OnBeginGetRCBankDetails
            End If
            If (Me.onEndGetRCBankDetailsDelegate Is Nothing) Then
                Me.onEndGetRCBankDetailsDelegate = AddressOf Me.OnEndGetRCBankDetails
            End If
            If (Me.onGetRCBankDetailsCompletedDelegate Is Nothing) Then
                Me.onGetRCBankDetailsCompletedDelegate = AddressOf Me.OnGetRCBankDetailsCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetRCBankDetailsDelegate, New Object() {v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iCycle, v_sCurrency}, Me.onEndGetRCBankDetailsDelegate, Me.onGetRCBankDetailsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member for an operation whose request message carries no fields. The caller's
        ''' request is passed to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFund(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundRequest) As PelnoVik.RS_CashService.GetCashPoolFundResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCashPoolFund
            Return MyBase.Channel.GetCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty GetCashPoolFundRequest, because the operation has no parameters, and
        ''' returns the cash pool fund table from the response.
        ''' </summary>
        Public Function GetCashPoolFund() As DsProCshFo.CashPoolFundDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashPoolFundRequest = New PelnoVik.RS_CashService.GetCashPoolFundRequest()
            Dim retVal As PelnoVik.RS_CashService.GetCashPoolFundResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashPoolFund(inValue)
            Return retVal.GetCashPoolFundResult
        End Function
        
        ''' <summary>
        ''' Starts the call with a request the caller supplies. The IAsyncResult must later go to
        ''' EndGetCashPoolFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashPoolFund(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return MyBase.Channel.BeginGetCashPoolFund(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the empty request itself and starts the call. OnBeginGetCashPoolFund uses this
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashPoolFund(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashPoolFundRequest = New PelnoVik.RS_CashService.GetCashPoolFundRequest()
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashPoolFund(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member under a separate name, so the public EndGetCashPoolFund can keep
        ''' the plain name while returning the table instead of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCashPoolFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashPoolFundResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashPoolFund
            Return MyBase.Channel.EndGetCashPoolFund(result)
        End Function
        
        ''' <summary>
        ''' Returns GetCashPoolFundResult from the response that the interface-mapped End member
        ''' produces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashPoolFund(ByVal result As System.IAsyncResult) As DsProCshFo.CashPoolFundDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashPoolFund(result).GetCashPoolFundResult
        End Function
        
        ''' <summary>
        ''' inValues is Nothing here because GetCashPoolFundAsync packs no arguments, so it is
        ''' ignored.
        ''' </summary>
        Private Function OnBeginGetCashPoolFund(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetCashPoolFund(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the cash pool fund table into the results array as its only element.
        ''' </summary>
        Private Function OnEndGetCashPoolFund(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.CashPoolFundDataTable = Me.EndGetCashPoolFund(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetCashPoolFundCompleted from the InvokeAsync completion state, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnGetCashPoolFundCompleted(ByVal state As Object)
            If (Not (Me.GetCashPoolFundCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashPoolFundCompleted(Me, New GetCashPoolFundCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless form that forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub GetCashPoolFundAsync()
            GetCashPoolFundAsync(CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and passes Nothing as inValues, matching
        ''' OnBeginGetCashPoolFund, which reads no arguments.
        ''' </summary>
        Public Overloads Sub GetCashPoolFundAsync(ByVal userState As Object)
            If (Me.onBeginGetCashPoolFundDelegate Is Nothing) Then
                Me.onBeginGetCashPoolFundDelegate = AddressOf Me.OnBeginGetCashPoolFund
            End If
            If (Me.onEndGetCashPoolFundDelegate Is Nothing) Then
                Me.onEndGetCashPoolFundDelegate = AddressOf Me.OnEndGetCashPoolFund
            End If
            If (Me.onGetCashPoolFundCompletedDelegate Is Nothing) Then
                Me.onGetCashPoolFundCompletedDelegate = AddressOf Me.OnGetCashPoolFundCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetCashPoolFundDelegate, Nothing, Me.onEndGetCashPoolFundDelegate, Me.onGetCashPoolFundCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that passes the caller's GetCashPoolFundComponentRequest straight to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFundComponent(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest) As PelnoVik.RS_CashService.GetCashPoolFundComponentResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetCashPoolFundComponent
            Return MyBase.Channel.GetCashPoolFundComponent(request)
        End Function
        
        ''' <summary>
        ''' Fills all nine request fields and returns the component table from the response. Besides
        ''' the fields GetRCBankDetails sends, it also carries the print page flag and the stock
        ''' code.
        ''' </summary>
        Public Function GetCashPoolFundComponent(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String) As DsProCshFo.sp_GenCashPoolFundComponentDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest = New PelnoVik.RS_CashService.GetCashPoolFundComponentRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CashService.GetCashPoolFundComponentResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetCashPoolFundComponent(inValue)
            Return retVal.GetCashPoolFundComponentResult
        End Function
        
        ''' <summary>
        ''' Starts the call with a prebuilt request. The IAsyncResult must later go to
        ''' EndGetCashPoolFundComponent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashPoolFundComponent(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return MyBase.Channel.BeginGetCashPoolFundComponent(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the nine-field request the same way as the synchronous overload and starts the
        ''' call. OnBeginGetCashPoolFundComponent calls this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashPoolFundComponent(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest = New PelnoVik.RS_CashService.GetCashPoolFundComponentRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetCashPoolFundComponent(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member under a separate name, because the public End method has the same
        ''' parameter and differs only in its return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetCashPoolFundComponent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashPoolFundComponentResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetCashPoolFundComponent
            Return MyBase.Channel.EndGetCashPoolFundComponent(result)
        End Function
        
        ''' <summary>
        ''' Returns GetCashPoolFundComponentResult from the response that the interface-mapped End
        ''' member produces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashPoolFundComponent(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GenCashPoolFundComponentDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetCashPoolFundComponent(result).GetCashPoolFundComponentResult
        End Function
        
        ''' <summary>
        ''' The indices are 0 business date, 1 last business date, 2 fund code, 3 trustee, 4 place
        ''' flag, 5 print page flag, 6 cycle, 7 currency and 8 stock code. Indices 5 and 6 are both
        ''' Integer. If they were swapped in the packing array, no cast would fail, but the cycle
        ''' would be sent as the print page flag and the reverse.
        ''' </summary>
        Private Function OnBeginGetCashPoolFundComponent(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtBizDate As Date = CType(inValues(0),Date)
            Dim v_dtLastBizDate As Date = CType(inValues(1),Date)
            Dim v_sFundCode As String = CType(inValues(2),String)
            Dim v_sTrustee As String = CType(inValues(3),String)
            Dim v_iPlaceFlag As String = CType(inValues(4),String)
            Dim v_iPrintPageFlag As Integer = CType(inValues(5),Integer)
            Dim v_iCycle As Integer = CType(inValues(6),Integer)
            Dim v_sCurrency As String = CType(inValues(7),String)
            Dim v_sStockCode As String = CType(inValues(8),String)
            Return Me.BeginGetCashPoolFundComponent(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iPrintPageFlag, v_iCycle, v_sCurrency, v_sStockCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the component table into the results array as its only element.
        ''' </summary>
        Private Function OnEndGetCashPoolFundComponent(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GenCashPoolFundComponentDataTable = Me.EndGetCashPoolFundComponent(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetCashPoolFundComponentCompleted with the collected results, error, cancel flag
        ''' and user state, and only when a handler is attached.
        ''' </summary>
        Private Sub OnGetCashPoolFundComponentCompleted(ByVal state As Object)
            If (Not (Me.GetCashPoolFundComponentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashPoolFundComponentCompleted(Me, New GetCashPoolFundComponentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all nine arguments with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub GetCashPoolFundComponentAsync(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String)
            GetCashPoolFundComponentAsync(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iPrintPageFlag, v_iCycle, v_sCurrency, v_sStockCode, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then queues the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetCashPoolFundComponentAsync(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String, ByVal userState As Object)
            If (Me.onBeginGetCashPoolFundComponentDelegate Is Nothing) Then
                Me.onBeginGetCashPoolFundComponentDelegate = AddressOf Me.OnBeginGetCashPoolFundComponent
            End If
            If (Me.onEndGetCashPoolFundComponentDelegate Is Nothing) Then
                Me.onEndGetCashPoolFundComponentDelegate = AddressOf Me.OnEndGetCashPoolFundComponent
            End If
            If (Me.onGetCashPoolFundComponentCompletedDelegate Is Nothing) Then
                Me.onGetCashPoolFundComponentCompletedDelegate = AddressOf Me.OnGetCashPoolFundComponentCompleted
            End If
            ' The order of this array must match the index map in OnBeginGetCashPoolFundComponent
            ' exactly.
            MyBase.InvokeAsync(Me.onBeginGetCashPoolFundComponentDelegate, New Object() {v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iPrintPageFlag, v_iCycle, v_sCurrency, v_sStockCode}, Me.onEndGetCashPoolFundComponentDelegate, Me.onGetCashPoolFundComponentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that passes the caller's GetGLBankBalanceRequest straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetGLBankBalanceRequest) As PelnoVik.RS_CashService.GetGLBankBalanceResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetGLBankBalance
            Return MyBase.Channel.GetGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Fills the three request fields and returns the GL bank balance table. Unlike the RC bank
        ''' and component operations, it takes the single date v_dtTBDate instead of a business-date
        ''' pair.
        ''' </summary>
        Public Function GetGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_CashService.GetGLBankBalanceRequest = New PelnoVik.RS_CashService.GetGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_CashService.GetGLBankBalanceResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetGLBankBalance(inValue)
            Return retVal.GetGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Starts the call with a prebuilt request. The IAsyncResult must later go to
        ''' EndGetGLBankBalance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetGLBankBalanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return MyBase.Channel.BeginGetGLBankBalance(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the three-field request and starts the call. OnBeginGetGLBankBalance calls this
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetGLBankBalanceRequest = New PelnoVik.RS_CashService.GetGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetGLBankBalance(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End member under a separate name, so the public EndGetGLBankBalance can return
        ''' the table instead of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ISysaVelService_EndGetGLBankBalance(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGLBankBalanceResponse Implements PelnoVik.RS_CashService.ISysaVelService.EndGetGLBankBalance
            Return MyBase.Channel.EndGetGLBankBalance(result)
        End Function
        
        ''' <summary>
        ''' Returns GetGLBankBalanceResult from the response that the interface-mapped End member
        ''' produces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetGLBankBalance(ByVal result As System.IAsyncResult) As DsProCshFo.sp_GetGLBankBalanceDataTable
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).EndGetGLBankBalance(result).GetGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Index 0 is the fund code, 1 the date and 2 the currency. Here the date sits between the
        ''' two strings, unlike the date-first order of the RC bank and component operations, so the
        ''' packing array for this operation must follow this order.
        ''' </summary>
        Private Function OnBeginGetGLBankBalance(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtTBDate As Date = CType(inValues(1),Date)
            Dim v_sCurrency As String = CType(inValues(2),String)
            Return Me.BeginGetGLBankBalance(v_sFundCode, v_dtTBDate, v_sCurrency, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the GL bank balance table into the results array as its only element.
        ''' </summary>
        Private Function OnEndGetGLBankBalance(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshFo.sp_GetGLBankBalanceDataTable = Me.EndGetGLBankBalance(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetGLBankBalanceCompleted from the InvokeAsync completion state, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnGetGLBankBalanceCompleted(ByVal state As Object)
            If (Not (Me.GetGLBankBalanceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetGLBankBalanceCompleted(Me, New GetGLBankBalanceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState set to Nothing, so handlers of GetGLBankBalanceCompleted see a
        ''' Nothing UserState.
        ''' </summary>
        Public Overloads Sub GetGLBankBalanceAsync(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String)
            GetGLBankBalanceAsync(v_sFundCode, v_dtTBDate, v_sCurrency, CType(Nothing,Object))
        End Sub
        
    End Class
    
End Namespace
