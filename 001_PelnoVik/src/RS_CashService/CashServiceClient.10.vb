' Forwards a set of cash-service operations to a WCF channel owned by ClientBase. Each operation
' is offered in three forms: a blocking call, a Begin/End pair, and an event-based Async method.
' The overloads that take loose parameters copy them into a request message and send it through
' the ICashService interface to the member that calls MyBase.Channel. They then return only the
' single Result field of the response. Each Async method gives ClientBase.InvokeAsync three
' delegates, cached in fields: a begin handler that unpacks a positional Object array, an end
' handler that wraps the result in a one-element array, and a completion handler that raises the
' typed event. The order of values in each Object array is therefore a contract between an Async
' method and its begin handler.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Starts the edit without blocking the caller. Each of the three delegate fields is
        ''' assigned only while it is still Nothing, so on a given instance the delegates are
        ''' created on the first call and reused on later ones. InvokeAsync calls the begin delegate
        ''' with the argument array, then the end delegate, and finally the completion delegate with
        ''' userState carried in the completion arguments.
        ''' </summary>
        Public Overloads Sub EditPlacementAsync(ByVal DT As RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable, ByVal userState As Object)
            If (Me.onBeginEditPlacementDelegate Is Nothing) Then
                Me.onBeginEditPlacementDelegate = AddressOf Me.OnBeginEditPlacement
            End If
            If (Me.onEndEditPlacementDelegate Is Nothing) Then
                Me.onEndEditPlacementDelegate = AddressOf Me.OnEndEditPlacement
            End If
            If (Me.onEditPlacementCompletedDelegate Is Nothing) Then
                Me.onEditPlacementCompletedDelegate = AddressOf Me.OnEditPlacementCompleted
            End If
            ' The Object array is positional. DT sits at index 0, and the begin delegate receives
            ' this exact array, so it must read the table from that slot.
            MyBase.InvokeAsync(Me.onBeginEditPlacementDelegate, New Object() {DT}, Me.onEndEditPlacementDelegate, Me.onEditPlacementCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that sends the request message unchanged over the channel
        ''' ClientBase created. A service fault or a communication failure surfaces here as an
        ''' exception to the caller. The parameter-based GetOmnibusGroupingList overload below ends
        ''' up here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest) As PelnoVik.RS_CashService.GetOmnibusGroupingListResponse Implements PelnoVik.RS_CashService.ICashService.GetOmnibusGroupingList
            Return MyBase.Channel.GetOmnibusGroupingList(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience overload: builds a request from the three values, sends it, and
        ''' returns only the data table. v_MaturityDate may be Nothing, in which case the request
        ''' carries a Date? with no value rather than a default date. Nothing strings are copied
        ''' into the request as Nothing as well.
        ''' </summary>
        Public Function GetOmnibusGroupingList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
            Dim inValue As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest = New PelnoVik.RS_CashService.GetOmnibusGroupingListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            ' Calling through ICashService dispatches to the request-message member that
            ' implements GetOmnibusGroupingList, and only GetOmnibusGroupingListResult is kept
            ' from the response. If the channel throws, the exception propagates and no partial
            ' table is returned.
            Return CType(Me, PelnoVik.RS_CashService.ICashService).GetOmnibusGroupingList(inValue).GetOmnibusGroupingListResult
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel and returns at once. The IAsyncResult it returns must
        ''' later be handed to an End method of this same operation, which collects the response or
        ''' rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetOmnibusGroupingList(ByVal request As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetOmnibusGroupingList
            Return MyBase.Channel.BeginGetOmnibusGroupingList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Parameter-based start. It builds the request the same way as the blocking overload, then
        ''' calls through the interface so the call reaches the Implements member above. callback
        ''' and asyncState pass through untouched, so the callback sees the same asyncState in its
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetOmnibusGroupingList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetOmnibusGroupingListRequest = New PelnoVik.RS_CashService.GetOmnibusGroupingListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginGetOmnibusGroupingList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Last link in the End chain: it completes a call started by BeginGetOmnibusGroupingList
        ''' on the channel and returns the whole response message, not just the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetOmnibusGroupingList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusGroupingListResponse
            Return MyBase.Channel.EndGetOmnibusGroupingList(result)
        End Function
        
        ''' <summary>
        ''' Private, so callers cannot reach it by name. It exists only as the interface
        ''' implementation and hands the IAsyncResult to the public RS_ member, which talks to the
        ''' channel.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_EndGetOmnibusGroupingList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusGroupingListResponse Implements PelnoVik.RS_CashService.ICashService.EndGetOmnibusGroupingList
            Return Me.RS_CashService_ICashService_EndGetOmnibusGroupingList(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetOmnibusGroupingList(ByVal result As System.IAsyncResult) As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
            ' Casting to the interface is what makes this call reach the private implementation at
            ' PelnoVik_RS_CashService_ICashService_EndGetOmnibusGroupingList. A plain
            ' Me.EndGetOmnibusGroupingList(result) would bind back to this same method, because
            ' the argument type is identical, and it would recurse until the stack overflows.
            Return CType(Me, PelnoVik.RS_CashService.ICashService).EndGetOmnibusGroupingList(result).GetOmnibusGroupingListResult
        End Function
        
        ''' <summary>
        ''' Begin handler for InvokeAsync. It unpacks the array built in GetOmnibusGroupingListAsync
        ''' by position: 0 is the company, 1 the maturity date and 2 the custodian. For example,
        ''' {"C1", Nothing, "X"} gives v_MaturityDate with HasValue False, because CType of Nothing
        ''' to a nullable type yields an empty value rather than an error.
        ''' </summary>
        Private Function OnBeginGetOmnibusGroupingList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID As String = CType(inValues(0),String)
            Dim v_MaturityDate As Global.System.Nullable(Of Date) = CType(inValues(1),Global.System.Nullable(Of Date))
            Dim v_Custodian As String = CType(inValues(2),String)
            Return Me.BeginGetOmnibusGroupingList(v_CompanyID, v_MaturityDate, v_Custodian, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler for InvokeAsync. It ends the call and returns the table as the only element
        ''' of an Object array, which ClientBase exposes as Results in the completion arguments. If
        ''' EndGetOmnibusGroupingList throws, InvokeAsync reports the exception through Error
        ''' instead of a result.
        ''' </summary>
        Private Function OnEndGetOmnibusGroupingList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.pBoCshOmnibusGroupSelectDataTable = Me.EndGetOmnibusGroupingList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler, called by ClientBase with an InvokeAsyncCompletedEventArgs as state.
        ''' GetOmnibusGroupingListCompletedEvent is the backing field Visual Basic generates for the
        ''' GetOmnibusGroupingListCompleted event. It is Nothing when no handler is attached, and
        ''' the outcome is then dropped without building event arguments.
        ''' </summary>
        Private Sub OnGetOmnibusGroupingListCompleted(ByVal state As Object)
            If (Not (Me.GetOmnibusGroupingListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed arguments. A
                ' subscriber should check Error before reading the table, because a failed call
                ' produces no meaningful result.
                RaiseEvent GetOmnibusGroupingListCompleted(Me, New GetOmnibusGroupingListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing. The completed event then reports
        ''' UserState as Nothing, so overlapping calls on one instance cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub GetOmnibusGroupingListAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String)
            Me.GetOmnibusGroupingListAsync(v_CompanyID, v_MaturityDate, v_Custodian, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily fills the three delegate fields so that repeated calls reuse the same delegate
        ''' objects instead of allocating new ones each time.
        ''' </summary>
        Public Overloads Sub GetOmnibusGroupingListAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String, ByVal userState As Object)
            If (Me.onBeginGetOmnibusGroupingListDelegate Is Nothing) Then
                Me.onBeginGetOmnibusGroupingListDelegate = AddressOf Me.OnBeginGetOmnibusGroupingList
            End If
            If (Me.onEndGetOmnibusGroupingListDelegate Is Nothing) Then
                Me.onEndGetOmnibusGroupingListDelegate = AddressOf Me.OnEndGetOmnibusGroupingList
            End If
            If (Me.onGetOmnibusGroupingListCompletedDelegate Is Nothing) Then
                Me.onGetOmnibusGroupingListCompletedDelegate = AddressOf Me.OnGetOmnibusGroupingListCompleted
            End If
            ' The array order here (company, maturity date, custodian) must match the indices read
            ' in OnBeginGetOmnibusGroupingList. A Date? with no value is boxed as Nothing, and the
            ' begin handler converts it back to an empty Date?.
            MyBase.InvokeAsync(Me.onBeginGetOmnibusGroupingListDelegate, New Object() {v_CompanyID, v_MaturityDate, v_Custodian}, Me.onEndGetOmnibusGroupingListDelegate, Me.onGetOmnibusGroupingListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that passes the funds request message unchanged to the channel.
        ''' The parameter-based GetOmnibusFundsList overload reaches it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_CashService.GetOmnibusFundsListRequest) As PelnoVik.RS_CashService.GetOmnibusFundsListResponse Implements PelnoVik.RS_CashService.ICashService.GetOmnibusFundsList
            Return MyBase.Channel.GetOmnibusFundsList(request)
        End Function
        
        ''' <summary>
        ''' Blocking funds lookup that takes the same three inputs as the grouping list. It returns
        ''' the funds data table taken from GetOmnibusFundsListResult, and a Nothing maturity date
        ''' travels as an empty Date?.
        ''' </summary>
        Public Function GetOmnibusFundsList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
            Dim inValue As PelnoVik.RS_CashService.GetOmnibusFundsListRequest = New PelnoVik.RS_CashService.GetOmnibusFundsListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Return CType(Me, PelnoVik.RS_CashService.ICashService).GetOmnibusFundsList(inValue).GetOmnibusFundsListResult
        End Function
        
        ''' <summary>
        ''' Starts the funds request on the channel without waiting; the response is collected with
        ''' the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetOmnibusFundsList(ByVal request As PelnoVik.RS_CashService.GetOmnibusFundsListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetOmnibusFundsList
            Return MyBase.Channel.BeginGetOmnibusFundsList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the funds request from loose values and starts it through the interface, which
        ''' reaches the Implements member above. callback and asyncState are forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetOmnibusFundsList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetOmnibusFundsListRequest = New PelnoVik.RS_CashService.GetOmnibusFundsListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginGetOmnibusFundsList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the funds call on the channel and returns the whole response message. It is reached
        ''' from EndGetOmnibusFundsList by way of the private implementation below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetOmnibusFundsList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusFundsListResponse
            Return MyBase.Channel.EndGetOmnibusFundsList(result)
        End Function
        
        ''' <summary>
        ''' Private interface implementation that only forwards to the public RS_ member, keeping
        ''' the channel call in one place.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_EndGetOmnibusFundsList(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetOmnibusFundsListResponse Implements PelnoVik.RS_CashService.ICashService.EndGetOmnibusFundsList
            Return Me.RS_CashService_ICashService_EndGetOmnibusFundsList(result)
        End Function
        
        ''' <summary>
        ''' The End chain has three steps. The interface cast lands on
        ''' PelnoVik_RS_CashService_ICashService_EndGetOmnibusFundsList, which forwards to
        ''' RS_CashService_ICashService_EndGetOmnibusFundsList, which ends the call on the channel.
        ''' Only the funds table is returned, and the IAsyncResult passed in must come from a
        ''' BeginGetOmnibusFundsList call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetOmnibusFundsList(ByVal result As System.IAsyncResult) As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
            Return CType(Me, PelnoVik.RS_CashService.ICashService).EndGetOmnibusFundsList(result).GetOmnibusFundsListResult
        End Function
        
        ''' <summary>
        ''' Reads indices 0, 1 and 2 as company, maturity date and custodian, which is the layout
        ''' GetOmnibusFundsListAsync writes. A Nothing at index 1 becomes an empty Date?.
        ''' </summary>
        Private Function OnBeginGetOmnibusFundsList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_CompanyID As String = CType(inValues(0),String)
            Dim v_MaturityDate As Global.System.Nullable(Of Date) = CType(inValues(1),Global.System.Nullable(Of Date))
            Dim v_Custodian As String = CType(inValues(2),String)
            Return Me.BeginGetOmnibusFundsList(v_CompanyID, v_MaturityDate, v_Custodian, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the funds table as element 0 of the Results array. An exception thrown while
        ''' ending the call is reported through the completion Error instead.
        ''' </summary>
        Private Function OnEndGetOmnibusFundsList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.pBoCshOmnibusFundsSelectDataTable = Me.EndGetOmnibusFundsList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetOmnibusFundsListCompleted only when a handler is attached, so a call made with
        ''' no subscriber completes silently.
        ''' </summary>
        Private Sub OnGetOmnibusFundsListCompleted(ByVal state As Object)
            If (Not (Me.GetOmnibusFundsListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetOmnibusFundsListCompleted(Me, New GetOmnibusFundsListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers receive UserState as Nothing.
        ''' </summary>
        Public Overloads Sub GetOmnibusFundsListAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String)
            Me.GetOmnibusFundsListAsync(v_CompanyID, v_MaturityDate, v_Custodian, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completion delegates on first use, then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetOmnibusFundsListAsync(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String, ByVal userState As Object)
            If (Me.onBeginGetOmnibusFundsListDelegate Is Nothing) Then
                Me.onBeginGetOmnibusFundsListDelegate = AddressOf Me.OnBeginGetOmnibusFundsList
            End If
            If (Me.onEndGetOmnibusFundsListDelegate Is Nothing) Then
                Me.onEndGetOmnibusFundsListDelegate = AddressOf Me.OnEndGetOmnibusFundsList
            End If
            If (Me.onGetOmnibusFundsListCompletedDelegate Is Nothing) Then
                Me.onGetOmnibusFundsListCompletedDelegate = AddressOf Me.OnGetOmnibusFundsListCompleted
            End If
            ' Argument order must match OnBeginGetOmnibusFundsList, which reads company, maturity
            ' date and custodian at indices 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginGetOmnibusFundsListDelegate, New Object() {v_CompanyID, v_MaturityDate, v_Custodian}, Me.onEndGetOmnibusFundsListDelegate, Me.onGetOmnibusFundsListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that sends the reversal request message over the channel as
        ''' built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest) As PelnoVik.RS_CashService.ReverseCashMultipleEventResponse Implements PelnoVik.RS_CashService.ICashService.ReverseCashMultipleEvent
            Return MyBase.Channel.ReverseCashMultipleEvent(request)
        End Function
        
        ''' <summary>
        ''' Blocking reversal. It copies the placement transaction ID and the two back-dating flags
        ''' into the request and returns the service's Boolean result. The method itself attaches no
        ''' meaning to True or False and does not validate the ID.
        ''' </summary>
        Public Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest = New PelnoVik.RS_CashService.ReverseCashMultipleEventRequest()
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Return CType(Me, PelnoVik.RS_CashService.ICashService).ReverseCashMultipleEvent(inValue).ReverseCashMultipleEventResult
        End Function
        
        ''' <summary>
        ''' Starts the reversal on the channel. The outcome is read later through
        ''' EndReverseCashMultipleEvent with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseCashMultipleEvent(ByVal request As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginReverseCashMultipleEvent
            Return MyBase.Channel.BeginReverseCashMultipleEvent(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Parameter-based start. It builds the same request as the blocking overload and reaches
        ''' the Implements member through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.ReverseCashMultipleEventRequest = New PelnoVik.RS_CashService.ReverseCashMultipleEventRequest()
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginReverseCashMultipleEvent(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the reversal on the channel and returns the whole response; the private interface
        ''' implementation below forwards here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndReverseCashMultipleEvent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseCashMultipleEventResponse
            Return MyBase.Channel.EndReverseCashMultipleEvent(result)
        End Function
        
        ''' <summary>
        ''' Private interface implementation whose only job is to forward to the public RS_ member.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_EndReverseCashMultipleEvent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.ReverseCashMultipleEventResponse Implements PelnoVik.RS_CashService.ICashService.EndReverseCashMultipleEvent
            Return Me.RS_CashService_ICashService_EndReverseCashMultipleEvent(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReverseCashMultipleEvent(ByVal result As System.IAsyncResult) As Boolean
            ' The interface cast reaches the private implementation at
            ' PelnoVik_RS_CashService_ICashService_EndReverseCashMultipleEvent. Calling through Me
            ' would recurse into this method.
            Return CType(Me, PelnoVik.RS_CashService.ICashService).EndReverseCashMultipleEvent(result).ReverseCashMultipleEventResult
        End Function
        
        ''' <summary>
        ''' Begin handler. Index 0 holds the transaction ID, and indices 1 and 2 hold the two flags.
        ''' ReverseCashMultipleEventAsync stores both flags from Boolean parameters, so the casts
        ''' unbox a True or False back unchanged.
        ''' </summary>
        Private Function OnBeginReverseCashMultipleEvent(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTranIDPlacement As String = CType(inValues(0),String)
            Dim v_bBackAccDatePlace As Boolean = CType(inValues(1),Boolean)
            Dim v_bBackAccDateMature As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginReverseCashMultipleEvent(v_sTranIDPlacement, v_bBackAccDatePlace, v_bBackAccDateMature, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean outcome as the only element of the Results array that the completion
        ''' arguments carry.
        ''' </summary>
        Private Function OnEndReverseCashMultipleEvent(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndReverseCashMultipleEvent(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ReverseCashMultipleEventCompleted only when its backing field is set, meaning at
        ''' least one handler is attached.
        ''' </summary>
        Private Sub OnReverseCashMultipleEventCompleted(ByVal state As Object)
            If (Not (Me.ReverseCashMultipleEventCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent ReverseCashMultipleEventCompleted(Me, New ReverseCashMultipleEventCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub ReverseCashMultipleEventAsync(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean)
            Me.ReverseCashMultipleEventAsync(v_sTranIDPlacement, v_bBackAccDatePlace, v_bBackAccDateMature, Nothing)
        End Sub
        
        ''' <summary>
        ''' Assigns each delegate field once and then hands all three delegates to InvokeAsync.
        ''' </summary>
        Public Overloads Sub ReverseCashMultipleEventAsync(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal userState As Object)
            If (Me.onBeginReverseCashMultipleEventDelegate Is Nothing) Then
                Me.onBeginReverseCashMultipleEventDelegate = AddressOf Me.OnBeginReverseCashMultipleEvent
            End If
            If (Me.onEndReverseCashMultipleEventDelegate Is Nothing) Then
                Me.onEndReverseCashMultipleEventDelegate = AddressOf Me.OnEndReverseCashMultipleEvent
            End If
            If (Me.onReverseCashMultipleEventCompletedDelegate Is Nothing) Then
                Me.onReverseCashMultipleEventCompletedDelegate = AddressOf Me.OnReverseCashMultipleEventCompleted
            End If
            ' Array order is transaction ID, place flag, mature flag, matching indices 0, 1 and 2
            ' in OnBeginReverseCashMultipleEvent.
            MyBase.InvokeAsync(Me.onBeginReverseCashMultipleEventDelegate, New Object() {v_sTranIDPlacement, v_bBackAccDatePlace, v_bBackAccDateMature}, Me.onEndReverseCashMultipleEventDelegate, Me.onReverseCashMultipleEventCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for the batch reversal; it sends the request message unchanged
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BatchPlacementReversal(ByVal request As PelnoVik.RS_CashService.BatchPlacementReversalRequest) As PelnoVik.RS_CashService.BatchPlacementReversalResponse Implements PelnoVik.RS_CashService.ICashService.BatchPlacementReversal
            Return MyBase.Channel.BatchPlacementReversal(request)
        End Function
        
        ''' <summary>
        ''' Blocking batch reversal. The whole DataTable goes into one request together with a
        ''' single back-date flag, not one flag per row. The method returns the service's Boolean
        ''' and does not look at the table's rows itself.
        ''' </summary>
        Public Function BatchPlacementReversal(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_CashService.BatchPlacementReversalRequest = New PelnoVik.RS_CashService.BatchPlacementReversalRequest()
            inValue.v_sDT = v_sDT
            inValue.v_bBackDate = v_bBackDate
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BatchPlacementReversal(inValue).BatchPlacementReversalResult
        End Function
        
        ''' <summary>
        ''' Starts the batch reversal on the channel; end it with the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBatchPlacementReversal(ByVal request As PelnoVik.RS_CashService.BatchPlacementReversalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginBatchPlacementReversal
            Return MyBase.Channel.BeginBatchPlacementReversal(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the batch request from the table and flag and starts it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBatchPlacementReversal(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.BatchPlacementReversalRequest = New PelnoVik.RS_CashService.BatchPlacementReversalRequest()
            inValue.v_sDT = v_sDT
            inValue.v_bBackDate = v_bBackDate
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginBatchPlacementReversal(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the batch reversal on the channel and returns the full response; the private
        ''' interface implementation below forwards here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndBatchPlacementReversal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.BatchPlacementReversalResponse
            Return MyBase.Channel.EndBatchPlacementReversal(result)
        End Function
        
        ''' <summary>
        ''' Private interface implementation that forwards to the public RS_ member.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_EndBatchPlacementReversal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.BatchPlacementReversalResponse Implements PelnoVik.RS_CashService.ICashService.EndBatchPlacementReversal
            Return Me.RS_CashService_ICashService_EndBatchPlacementReversal(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBatchPlacementReversal(ByVal result As System.IAsyncResult) As Boolean
            ' The interface cast reaches the private implementation at
            ' PelnoVik_RS_CashService_ICashService_EndBatchPlacementReversal. Calling through Me
            ' would recurse into this method.
            Return CType(Me, PelnoVik.RS_CashService.ICashService).EndBatchPlacementReversal(result).BatchPlacementReversalResult
        End Function
        
        ''' <summary>
        ''' Index 0 is cast to DataTable, so a Nothing entry stays Nothing and is placed in the
        ''' request as such. Index 1 is unboxed as the back-date flag.
        ''' </summary>
        Private Function OnBeginBatchPlacementReversal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sDT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_bBackDate As Boolean = CType(inValues(1),Boolean)
            Return Me.BeginBatchPlacementReversal(v_sDT, v_bBackDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean as element 0 of the Results array.
        ''' </summary>
        Private Function OnEndBatchPlacementReversal(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndBatchPlacementReversal(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips raising BatchPlacementReversalCompleted when no handler is attached.
        ''' </summary>
        Private Sub OnBatchPlacementReversalCompleted(ByVal state As Object)
            If (Not (Me.BatchPlacementReversalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent BatchPlacementReversalCompleted(Me, New BatchPlacementReversalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing.
        ''' </summary>
        Public Overloads Sub BatchPlacementReversalAsync(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean)
            Me.BatchPlacementReversalAsync(v_sDT, v_bBackDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the delegate fields on first use and starts the call.
        ''' </summary>
        Public Overloads Sub BatchPlacementReversalAsync(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean, ByVal userState As Object)
            If (Me.onBeginBatchPlacementReversalDelegate Is Nothing) Then
                Me.onBeginBatchPlacementReversalDelegate = AddressOf Me.OnBeginBatchPlacementReversal
            End If
            If (Me.onEndBatchPlacementReversalDelegate Is Nothing) Then
                Me.onEndBatchPlacementReversalDelegate = AddressOf Me.OnEndBatchPlacementReversal
            End If
            If (Me.onBatchPlacementReversalCompletedDelegate Is Nothing) Then
                Me.onBatchPlacementReversalCompletedDelegate = AddressOf Me.OnBatchPlacementReversalCompleted
            End If
            ' The array holds the table at index 0 and the flag at index 1, matching
            ' OnBeginBatchPlacementReversal.
            MyBase.InvokeAsync(Me.onBeginBatchPlacementReversalDelegate, New Object() {v_sDT, v_bBackDate}, Me.onEndBatchPlacementReversalDelegate, Me.onBatchPlacementReversalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that sends the reservation request message over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCashReservation(ByVal request As PelnoVik.RS_CashService.AddCashReservationRequest) As PelnoVik.RS_CashService.AddCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.AddCashReservation
            Return MyBase.Channel.AddCashReservation(request)
        End Function
        
        ''' <summary>
        ''' Blocking reservation call. It copies all eight values into the request one-to-one and
        ''' returns the service's Boolean. Nothing is checked here: the start and end dates are not
        ''' compared, the amount may be zero or negative, and the update mode and reserve ID pass as
        ''' given.
        ''' </summary>
        Public Function AddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.AddCashReservationRequest = New PelnoVik.RS_CashService.AddCashReservationRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurr = v_sCurr
            inValue.v_dtReserveStartDate = v_dtReserveStartDate
            inValue.v_dtReserveEndDate = v_dtReserveEndDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbAmount = v_dbAmount
            inValue.v_sUpdateMode = v_sUpdateMode
            inValue.v_sReserveID = v_sReserveID
            Return CType(Me, PelnoVik.RS_CashService.ICashService).AddCashReservation(inValue).AddCashReservationResult
        End Function
        
        ''' <summary>
        ''' Starts the reservation request on the channel without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddCashReservation(ByVal request As PelnoVik.RS_CashService.AddCashReservationRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginAddCashReservation
            Return MyBase.Channel.BeginAddCashReservation(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the eight-field request in the same way as the blocking overload and starts it
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.AddCashReservationRequest = New PelnoVik.RS_CashService.AddCashReservationRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurr = v_sCurr
            inValue.v_dtReserveStartDate = v_dtReserveStartDate
            inValue.v_dtReserveEndDate = v_dtReserveEndDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbAmount = v_dbAmount
            inValue.v_sUpdateMode = v_sUpdateMode
            inValue.v_sReserveID = v_sReserveID
            Return CType(Me, PelnoVik.RS_CashService.ICashService).BeginAddCashReservation(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the reservation call on the channel and returns the full response; the private
        ''' interface implementation below forwards here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndAddCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddCashReservationResponse
            Return MyBase.Channel.EndAddCashReservation(result)
        End Function
        
        ''' <summary>
        ''' Private interface implementation that forwards to the public RS_ member.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_EndAddCashReservation(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.EndAddCashReservation
            Return Me.RS_CashService_ICashService_EndAddCashReservation(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAddCashReservation(ByVal result As System.IAsyncResult) As Boolean
            ' The interface cast reaches the private implementation at
            ' PelnoVik_RS_CashService_ICashService_EndAddCashReservation. Calling through Me would
            ' recurse into this method.
            Return CType(Me, PelnoVik.RS_CashService.ICashService).EndAddCashReservation(result).AddCashReservationResult
        End Function
        
        ''' <summary>
        ''' Eight positional reads must line up with the array in AddCashReservationAsync. The
        ''' layout is 0 fund code, 1 currency, 2 start date, 3 end date, 4 remarks, 5 amount, 6
        ''' update mode, 7 reserve ID. Swapping two String slots such as 0 and 1 raises no cast
        ''' error and silently sends values in the wrong fields. Swapping 2 and 4 would usually
        ''' throw, since remarks text would be cast to Date.
        ''' </summary>
        Private Function OnBeginAddCashReservation(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_sCurr As String = CType(inValues(1),String)
            Dim v_dtReserveStartDate As Date = CType(inValues(2),Date)
            Dim v_dtReserveEndDate As Date = CType(inValues(3),Date)
            Dim v_sRemarks As String = CType(inValues(4),String)
            ' Unboxes the Double stored by AddCashReservationAsync, so an amount of 1500.25 comes
            ' back as exactly 1500.25.
            Dim v_dbAmount As Double = CType(inValues(5),Double)
            Dim v_sUpdateMode As String = CType(inValues(6),String)
            Dim v_sReserveID As String = CType(inValues(7),String)
            Return Me.BeginAddCashReservation(v_sFundCode, v_sCurr, v_dtReserveStartDate, v_dtReserveEndDate, v_sRemarks, v_dbAmount, v_sUpdateMode, v_sReserveID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean outcome as element 0 of the Results array.
        ''' </summary>
        Private Function OnEndAddCashReservation(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndAddCashReservation(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddCashReservationCompleted only when a handler is attached to it.
        ''' </summary>
        Private Sub OnAddCashReservationCompleted(ByVal state As Object)
            If (Not (Me.AddCashReservationCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent AddCashReservationCompleted(Me, New AddCashReservationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing after the eight values.
        ''' </summary>
        Public Overloads Sub AddCashReservationAsync(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String)
            Me.AddCashReservationAsync(v_sFundCode, v_sCurr, v_dtReserveStartDate, v_dtReserveEndDate, v_sRemarks, v_dbAmount, v_sUpdateMode, v_sReserveID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on the first call and reuses them afterwards.
        ''' </summary>
        Public Overloads Sub AddCashReservationAsync(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String, ByVal userState As Object)
            If (Me.onBeginAddCashReservationDelegate Is Nothing) Then
                Me.onBeginAddCashReservationDelegate = AddressOf Me.OnBeginAddCashReservation
            End If
            If (Me.onEndAddCashReservationDelegate Is Nothing) Then
                Me.onEndAddCashReservationDelegate = AddressOf Me.OnEndAddCashReservation
            End If
            If (Me.onAddCashReservationCompletedDelegate Is Nothing) Then
                Me.onAddCashReservationCompletedDelegate = AddressOf Me.OnAddCashReservationCompleted
            End If
            ' The eight values are packed in the same order OnBeginAddCashReservation reads them.
            ' Reordering parameters here without changing that handler would misroute values
            ' between fields.
            MyBase.InvokeAsync(Me.onBeginAddCashReservationDelegate, New Object() {v_sFundCode, v_sCurr, v_dtReserveStartDate, v_dtReserveEndDate, v_sRemarks, v_dbAmount, v_sUpdateMode, v_sReserveID}, Me.onEndAddCashReservationDelegate, Me.onAddCashReservationCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' For the batch reservation, the request-message member is not the interface implementer.
        ''' This public RS_ method talks to the channel, and the private member below is the
        ''' Implements target.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_AddBatchCashReservation(ByVal request As PelnoVik.RS_CashService.AddBatchCashReservationRequest) As PelnoVik.RS_CashService.AddBatchCashReservationResponse
            Return MyBase.Channel.AddBatchCashReservation(request)
        End Function
        
        ''' <summary>
        ''' Private interface implementation that forwards the request to the public RS_ member
        ''' above.
        ''' </summary>
        Private Function PelnoVik_RS_CashService_ICashService_AddBatchCashReservation(ByVal request As PelnoVik.RS_CashService.AddBatchCashReservationRequest) As PelnoVik.RS_CashService.AddBatchCashReservationResponse Implements PelnoVik.RS_CashService.ICashService.AddBatchCashReservation
            Return Me.RS_CashService_ICashService_AddBatchCashReservation(request)
        End Function
        
        ''' <summary>
        ''' No public member named AddBatchCashReservation takes a request message, so the cast is
        ''' the only route to the private implementation. From there the call passes through
        ''' RS_CashService_ICashService_AddBatchCashReservation to the channel. The whole
        ''' reservation table travels in one request, and only the Boolean result is returned.
        ''' </summary>
        Public Function AddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CashService.AddBatchCashReservationRequest = New PelnoVik.RS_CashService.AddBatchCashReservationRequest()
            inValue.DTCashReserve = DTCashReserve
            Return CType(Me, PelnoVik.RS_CashService.ICashService).AddBatchCashReservation(inValue).AddBatchCashReservationResult
        End Function
    End Class
End Namespace
