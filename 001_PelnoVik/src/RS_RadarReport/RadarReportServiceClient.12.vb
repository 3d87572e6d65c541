' Client proxy for the IRadarReportService contract, covering six service operations, each offered
' in several calling styles that all end in one forwarding member. For each operation, the member
' that implements the interface forwards a request message to MyBase.Channel. The public wrappers
' build that message from plain arguments, call back through the interface, and return only the
' result property of the response. Begin/End pairs follow the same path under the IAsyncResult
' pattern. The XxxAsync methods pack their arguments into an Object array that
' ClientBase.InvokeAsync hands to OnBeginXxx, then pass the OnEndXxx array to OnXxxCompleted,
' which raises the Completed event. Each packed array's order is the only link between XxxAsync
' and OnBeginXxx, so both must change together.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Implements the contract's GetUserList using the raw message types. It only forwards the
        ''' request to the channel, so anything the channel throws reaches the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserList(ByVal request As PelnoVik.RS_RadarReport.GetUserListRequest) As PelnoVik.RS_RadarReport.GetUserListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetUserList
            Return MyBase.Channel.GetUserList(request)
        End Function
        
        ''' <summary>
        ''' Convenience form with no arguments. The request message has no fields set, so a new
        ''' empty GetUserListRequest is all that is sent, and the caller gets the table instead of
        ''' the response wrapper.
        ''' </summary>
        Public Function GetUserList() As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetUserListRequest = New PelnoVik.RS_RadarReport.GetUserListRequest()
            ' Calling through the interface lands on the Implements member above rather than on
            ' this overload, so every synchronous path goes through the one member that touches
            ' the channel.
            Dim retVal As PelnoVik.RS_RadarReport.GetUserListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetUserList(inValue)
            ' The response wrapper is dropped here. Whatever the deserialized response holds in
            ' GetUserListResult, including Nothing, is returned as is.
            Return retVal.GetUserListResult
        End Function
        
        ''' <summary>
        ''' Begin half of the contract's IAsyncResult pair. Per that pattern, callback and
        ''' asyncState pass straight to the channel, which runs callback on completion and exposes
        ''' asyncState on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGetUserList(ByVal request As PelnoVik.RS_RadarReport.GetUserListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetUserList
            Return MyBase.Channel.BeginGetUserList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Argument-free Begin form, also used by OnBeginGetUserList. The IAsyncResult it returns
        ''' has to be passed to EndGetUserList to get the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUserList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetUserListRequest = New PelnoVik.RS_RadarReport.GetUserListRequest()
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetUserList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This End member has a different name from the public EndGetUserList because both take
        ''' one IAsyncResult and differ only in return type, which VB cannot overload. The
        ''' Implements clause still maps it to the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetUserList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUserListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetUserList
            Return MyBase.Channel.EndGetUserList(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload. The response is unwrapped so the
        ''' caller sees only the DataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUserList(ByVal result As System.IAsyncResult) As System.Data.DataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetUserListResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetUserList(result)
            Return retVal.GetUserListResult
        End Function
        
        ''' <summary>
        ''' Begin delegate handed to InvokeAsync. GetUserListAsync passes Nothing as the argument
        ''' array, so inValues is never read here, and indexing it would fail.
        ''' </summary>
        Private Function OnBeginGetUserList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetUserList(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. It wraps the table as element 0 of the results array,
        ''' which ClientBase passes on as e.Results when building GetUserListCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGetUserList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndGetUserList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback given to InvokeAsync. Its state is the InvokeAsyncCompletedEventArgs
        ''' that ClientBase fills from the end delegate's array, or from the exception it threw.
        ''' </summary>
        Private Sub OnGetUserListCompleted(ByVal state As Object)
            ' GetUserListCompletedEvent is the VB backing field of the GetUserListCompleted event
            ' and is Nothing while no handler is attached; in that case nothing is raised and the
            ' outcome, errors included, goes unreported.
            If (Not (Me.GetUserListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across. A handler can then tell
                ' failure from success and match the event to the userState given to
                ' GetUserListAsync.
                RaiseEvent GetUserListCompleted(Me, New GetUserListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the userState overload, with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetUserListAsync()
            Me.GetUserListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and reports back through GetUserListCompleted. Example:
        ''' the first GetUserListAsync("tag") on a new client fills all three delegate fields.
        ''' InvokeAsync then runs OnBeginGetUserList and later OnEndGetUserList, and
        ''' OnGetUserListCompleted raises the event with UserState = "tag".
        ''' </summary>
        Public Overloads Sub GetUserListAsync(ByVal userState As Object)
            ' Each delegate field is filled on first use and then reused by every later call on
            ' this client, instead of building a new delegate from AddressOf each time.
            If (Me.onBeginGetUserListDelegate Is Nothing) Then
                Me.onBeginGetUserListDelegate = AddressOf Me.OnBeginGetUserList
            End If
            If (Me.onEndGetUserListDelegate Is Nothing) Then
                Me.onEndGetUserListDelegate = AddressOf Me.OnEndGetUserList
            End If
            If (Me.onGetUserListCompletedDelegate Is Nothing) Then
                Me.onGetUserListCompletedDelegate = AddressOf Me.OnGetUserListCompleted
            End If
            ' Nothing goes in the argument slot because the request carries no fields, and
            ' OnBeginGetUserList does not look at it.
            MyBase.InvokeAsync(Me.onBeginGetUserListDelegate,Nothing,Me.onEndGetUserListDelegate,Me.onGetUserListCompletedDelegate,userState)
        End Sub
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PortfolioTrnDetails(ByVal request As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest) As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.PortfolioTrnDetails
            ' Synchronous contract member for the portfolio transaction details request. It
            ' forwards the message unchanged and returns the whole response wrapper.
            Return MyBase.Channel.PortfolioTrnDetails(request)
        End Function
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        Public Function PortfolioTrnDetails(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String) As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
            ' The three arguments are copied onto the request fields of the same names; nothing is
            ' checked or defaulted, so a Nothing string is sent as Nothing.
            Dim inValue As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest = New PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            ' Goes through the interface so the call reaches the Implements member, the only one
            ' that talks to the channel.
            Dim retVal As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).PortfolioTrnDetails(inValue)
            ' Returns the sp_RPTMSTTRNDetailsDataTable typed table from the response rather than a
            ' plain DataTable.
            Return retVal.PortfolioTrnDetailsResult
        End Function
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPortfolioTrnDetails(ByVal request As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginPortfolioTrnDetails
            ' Contract Begin member. The request, callback and asyncState reach the channel
            ' unchanged.
            Return MyBase.Channel.BeginPortfolioTrnDetails(request, callback, asyncState)
        End Function
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPortfolioTrnDetails(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Copies the fields exactly as the synchronous wrapper does. The result comes back
            ' only through EndPortfolioTrnDetails with the IAsyncResult returned here.
            Dim inValue As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest = New PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginPortfolioTrnDetails(inValue, callback, asyncState)
        End Function
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndPortfolioTrnDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndPortfolioTrnDetails
            ' Renamed because the public EndPortfolioTrnDetails has the same single IAsyncResult
            ' parameter and differs only in return type.
            Return MyBase.Channel.EndPortfolioTrnDetails(result)
        End Function
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPortfolioTrnDetails(ByVal result As System.IAsyncResult) As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
            ' result must come from a BeginPortfolioTrnDetails call on this client, since the
            ' channel matches it to the pending call.
            Dim retVal As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndPortfolioTrnDetails(result)
            Return retVal.PortfolioTrnDetailsResult
        End Function
        
        ''' <summary>
        ''' Unpacks the array built by PortfolioTrnDetailsAsync by position: 0 is the date, 1 the
        ''' fund group, 2 the product type. Example: PortfolioTrnDetailsAsync(d, "A", "B") packs {d,
        ''' "A", "B"}, so inValues(0) unboxes to d and inValues(2) is "B". Swapping two entries in
        ''' only one of the two methods would send wrong values or make a cast fail.
        ''' </summary>
        Private Function OnBeginPortfolioTrnDetails(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Under Option Strict On, the boxed Date needs an explicit CType to come back out of
            ' the Object array.
            Dim v_dtValDate As Date = CType(inValues(0),Date)
            Dim v_sFundGrp As String = CType(inValues(1),String)
            Dim v_sProductType As String = CType(inValues(2),String)
            Return Me.BeginPortfolioTrnDetails(v_dtValDate, v_sFundGrp, v_sProductType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table goes in element 0, the position PortfolioTrnDetailsCompletedEventArgs is built
        ''' from.
        ''' </summary>
        Private Function OnEndPortfolioTrnDetails(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProBndBo.sp_RPTMSTTRNDetailsDataTable = Me.EndPortfolioTrnDetails(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PortfolioTrnDetailsCompleted only when a handler is attached. state carries the
        ''' InvokeAsyncCompletedEventArgs built by ClientBase for this call.
        ''' </summary>
        Private Sub OnPortfolioTrnDetailsCompleted(ByVal state As Object)
            If (Not (Me.PortfolioTrnDetailsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent PortfolioTrnDetailsCompleted(Me, New PortfolioTrnDetailsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        Public Overloads Sub PortfolioTrnDetailsAsync(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String)
            ' Same as the overload with userState, passing Nothing.
            Me.PortfolioTrnDetailsAsync(v_dtValDate, v_sFundGrp, v_sProductType, Nothing)
        End Sub
        
        '''<remarks>
        ''' Used for Portfolio RPT_MST_TRN Report
        '''</remarks>
        Public Overloads Sub PortfolioTrnDetailsAsync(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal userState As Object)
            ' Caches the three delegates on first use, as GetUserListAsync does. They are then
            ' shared by every later call on this client.
            If (Me.onBeginPortfolioTrnDetailsDelegate Is Nothing) Then
                Me.onBeginPortfolioTrnDetailsDelegate = AddressOf Me.OnBeginPortfolioTrnDetails
            End If
            If (Me.onEndPortfolioTrnDetailsDelegate Is Nothing) Then
                Me.onEndPortfolioTrnDetailsDelegate = AddressOf Me.OnEndPortfolioTrnDetails
            End If
            If (Me.onPortfolioTrnDetailsCompletedDelegate Is Nothing) Then
                Me.onPortfolioTrnDetailsCompletedDelegate = AddressOf Me.OnPortfolioTrnDetailsCompleted
            End If
            ' The three arguments travel in this array in the order OnBeginPortfolioTrnDetails
            ' reads them. The Date is boxed into the Object array here.
            MyBase.InvokeAsync(Me.onBeginPortfolioTrnDetailsDelegate,New Object() {v_dtValDate, v_sFundGrp, v_sProductType},Me.onEndPortfolioTrnDetailsDelegate,Me.onPortfolioTrnDetailsCompletedDelegate,userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for GetaaDORDAVIORptQueryCalsavoByRepID. It forwards the request message
        ''' to the channel and returns the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest) As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetaaDORDAVIORptQueryCalsavoByRepID
            Return MyBase.Channel.GetaaDORDAVIORptQueryCalsavoByRepID(request)
        End Function
        
        ''' <summary>
        ''' Puts the report ID into the request, calls through the interface, and returns the
        ''' dsClReportWizard table held by the response.
        ''' </summary>
        Public Function GetaaDORDAVIORptQueryCalsavoByRepID(ByVal v_sRepID As String) As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest = New PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetaaDORDAVIORptQueryCalsavoByRepID(inValue)
            Return retVal.GetaaDORDAVIORptQueryCalsavoByRepIDResult
        End Function
        
        ''' <summary>
        ''' Contract Begin member. It passes request, callback and asyncState straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetaaDORDAVIORptQueryCalsavoByRepID
            Return MyBase.Channel.BeginGetaaDORDAVIORptQueryCalsavoByRepID(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same one-field request as the synchronous wrapper and starts the call. It is
        ''' finished with EndGetaaDORDAVIORptQueryCalsavoByRepID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetaaDORDAVIORptQueryCalsavoByRepID(ByVal v_sRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest = New PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetaaDORDAVIORptQueryCalsavoByRepID(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because its public End counterpart takes the same IAsyncResult and differs only
        ''' in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetaaDORDAVIORptQueryCalsavoByRepID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetaaDORDAVIORptQueryCalsavoByRepID
            Return MyBase.Channel.EndGetaaDORDAVIORptQueryCalsavoByRepID(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the table from the response of a call started by either Begin form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetaaDORDAVIORptQueryCalsavoByRepID(ByVal result As System.IAsyncResult) As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetaaDORDAVIORptQueryCalsavoByRepID(result)
            Return retVal.GetaaDORDAVIORptQueryCalsavoByRepIDResult
        End Function
        
        Private Function OnBeginGetaaDORDAVIORptQueryCalsavoByRepID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This single position must match the one-element array built in
            ' GetaaDORDAVIORptQueryCalsavoByRepIDAsync.
            Dim v_sRepID As String = CType(inValues(0),String)
            Return Me.BeginGetaaDORDAVIORptQueryCalsavoByRepID(v_sRepID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table goes in element 0 of the results array, where
        ''' GetaaDORDAVIORptQueryCalsavoByRepIDCompletedEventArgs expects it.
        ''' </summary>
        Private Function OnEndGetaaDORDAVIORptQueryCalsavoByRepID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable = Me.EndGetaaDORDAVIORptQueryCalsavoByRepID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completed event only when a handler is attached. It carries over results,
        ''' error, cancellation flag and user state.
        ''' </summary>
        Private Sub OnGetaaDORDAVIORptQueryCalsavoByRepIDCompleted(ByVal state As Object)
            If (Not (Me.GetaaDORDAVIORptQueryCalsavoByRepIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetaaDORDAVIORptQueryCalsavoByRepIDCompleted(Me, New GetaaDORDAVIORptQueryCalsavoByRepIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetaaDORDAVIORptQueryCalsavoByRepIDAsync(ByVal v_sRepID As String)
            Me.GetaaDORDAVIORptQueryCalsavoByRepIDAsync(v_sRepID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are created on the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub GetaaDORDAVIORptQueryCalsavoByRepIDAsync(ByVal v_sRepID As String, ByVal userState As Object)
            If (Me.onBeginGetaaDORDAVIORptQueryCalsavoByRepIDDelegate Is Nothing) Then
                Me.onBeginGetaaDORDAVIORptQueryCalsavoByRepIDDelegate = AddressOf Me.OnBeginGetaaDORDAVIORptQueryCalsavoByRepID
            End If
            If (Me.onEndGetaaDORDAVIORptQueryCalsavoByRepIDDelegate Is Nothing) Then
                Me.onEndGetaaDORDAVIORptQueryCalsavoByRepIDDelegate = AddressOf Me.OnEndGetaaDORDAVIORptQueryCalsavoByRepID
            End If
            If (Me.onGetaaDORDAVIORptQueryCalsavoByRepIDCompletedDelegate Is Nothing) Then
                Me.onGetaaDORDAVIORptQueryCalsavoByRepIDCompletedDelegate = AddressOf Me.OnGetaaDORDAVIORptQueryCalsavoByRepIDCompleted
            End If
            ' The array holds only the report ID at index 0, read back by
            ' OnBeginGetaaDORDAVIORptQueryCalsavoByRepID.
            MyBase.InvokeAsync(Me.onBeginGetaaDORDAVIORptQueryCalsavoByRepIDDelegate,New Object() {v_sRepID},Me.onEndGetaaDORDAVIORptQueryCalsavoByRepIDDelegate,Me.onGetaaDORDAVIORptQueryCalsavoByRepIDCompletedDelegate,userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for inserting a report table record. Only this member returns the
        ''' response; the public wrappers discard it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function InsertReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest) As PelnoVik.RS_RadarReport.InsertReportTableRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.InsertReportTableRecord
            Return MyBase.Channel.InsertReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value: it copies all six arguments onto the request fields with
        ''' matching names and sends the request. Because the response is ignored, a caller can only
        ''' detect failure as an exception from the call.
        ''' </summary>
        Public Sub InsertReportTableRecord(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Dim inValue As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest = New PelnoVik.RS_RadarReport.InsertReportTableRecordRequest()
            inValue.sRepID = sRepID
            inValue.sTableName = sTableName
            inValue.sQuery = sQuery
            inValue.sType = sType
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            ' The InsertReportTableRecordResponse returned here is not kept.
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).InsertReportTableRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract Begin member. It forwards to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginInsertReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginInsertReportTableRecord
            Return MyBase.Channel.BeginInsertReportTableRecord(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same six-field request as the synchronous wrapper before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInsertReportTableRecord(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest = New PelnoVik.RS_RadarReport.InsertReportTableRecordRequest()
            inValue.sRepID = sRepID
            inValue.sTableName = sTableName
            inValue.sQuery = sQuery
            inValue.sType = sType
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginInsertReportTableRecord(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndInsertReportTableRecord is a Sub with the same parameter
        ''' list, and VB cannot tell the two apart by return alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndInsertReportTableRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertReportTableRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndInsertReportTableRecord
            Return MyBase.Channel.EndInsertReportTableRecord(result)
        End Function
        
        ''' <summary>
        ''' Ends a call started by BeginInsertReportTableRecord and discards the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndInsertReportTableRecord(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndInsertReportTableRecord(result)
        End Sub
        
        ''' <summary>
        ''' Reads the six positions packed by InsertReportTableRecordAsync: 0 report ID, 1 table
        ''' name, 2 query, 3 type, 4 key-in date, 5 key-in by. Example: {"R1", "T", "Q", "S", d,
        ''' "U"} yields KeyinDate = d from index 4. Moving the date to another slot would break the
        ''' Date cast or shift every later field.
        ''' </summary>
        Private Function OnBeginInsertReportTableRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim sRepID As String = CType(inValues(0),String)
            Dim sTableName As String = CType(inValues(1),String)
            Dim sQuery As String = CType(inValues(2),String)
            Dim sType As String = CType(inValues(3),String)
            Dim KeyinDate As Date = CType(inValues(4),Date)
            Dim KeyInBy As String = CType(inValues(5),String)
            Return Me.BeginInsertReportTableRecord(sRepID, sTableName, sQuery, sType, KeyinDate, KeyInBy, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of a results array because the operation yields no value, and
        ''' OnInsertReportTableRecordCompleted never reads Results.
        ''' </summary>
        Private Function OnEndInsertReportTableRecord(ByVal result As System.IAsyncResult) As Object()
            Me.EndInsertReportTableRecord(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs because there is no result to carry. Only error,
        ''' cancellation and user state reach the handler.
        ''' </summary>
        Private Sub OnInsertReportTableRecordCompleted(ByVal state As Object)
            If (Not (Me.InsertReportTableRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent InsertReportTableRecordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InsertReportTableRecordAsync(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Me.InsertReportTableRecordAsync(sRepID, sTableName, sQuery, sType, KeyinDate, KeyInBy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates the same way as the other XxxAsync methods.
        ''' </summary>
        Public Overloads Sub InsertReportTableRecordAsync(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal userState As Object)
            If (Me.onBeginInsertReportTableRecordDelegate Is Nothing) Then
                Me.onBeginInsertReportTableRecordDelegate = AddressOf Me.OnBeginInsertReportTableRecord
            End If
            If (Me.onEndInsertReportTableRecordDelegate Is Nothing) Then
                Me.onEndInsertReportTableRecordDelegate = AddressOf Me.OnEndInsertReportTableRecord
            End If
            If (Me.onInsertReportTableRecordCompletedDelegate Is Nothing) Then
                Me.onInsertReportTableRecordCompletedDelegate = AddressOf Me.OnInsertReportTableRecordCompleted
            End If
            ' The six arguments are packed in exactly the order OnBeginInsertReportTableRecord
            ' unpacks them; KeyinDate is boxed at index 4.
            MyBase.InvokeAsync(Me.onBeginInsertReportTableRecordDelegate,New Object() {sRepID, sTableName, sQuery, sType, KeyinDate, KeyInBy},Me.onEndInsertReportTableRecordDelegate,Me.onInsertReportTableRecordCompletedDelegate,userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for deleting report table records by report ID. It forwards to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_DeleteReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest) As PelnoVik.RS_RadarReport.DeleteReportTableRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.DeleteReportTableRecord
            Return MyBase.Channel.DeleteReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' Sends a request holding only sRepID and ignores the response. Failure shows up only as
        ''' an exception from the call.
        ''' </summary>
        Public Sub DeleteReportTableRecord(ByVal sRepID As String)
            Dim inValue As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest = New PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest()
            inValue.sRepID = sRepID
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).DeleteReportTableRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract Begin member, passing its arguments to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginDeleteReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginDeleteReportTableRecord
            Return MyBase.Channel.BeginDeleteReportTableRecord(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the one-field request and starts the call. It is ended with
        ''' EndDeleteReportTableRecord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteReportTableRecord(ByVal sRepID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest = New PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest()
            inValue.sRepID = sRepID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginDeleteReportTableRecord(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndDeleteReportTableRecord is a Sub with the same
        ''' IAsyncResult parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndDeleteReportTableRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteReportTableRecordResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndDeleteReportTableRecord
            Return MyBase.Channel.EndDeleteReportTableRecord(result)
        End Function
        
        ''' <summary>
        ''' Ends the call and drops the response, since the operation returns nothing the caller
        ''' uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteReportTableRecord(ByVal result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndDeleteReportTableRecord(result)
        End Sub
        
        ''' <summary>
        ''' Index 0 holds the report ID that DeleteReportTableRecordAsync packs.
        ''' </summary>
        Private Function OnBeginDeleteReportTableRecord(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim sRepID As String = CType(inValues(0),String)
            Return Me.BeginDeleteReportTableRecord(sRepID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No result to pass on, so Nothing is returned instead of an array.
        ''' </summary>
        Private Function OnEndDeleteReportTableRecord(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteReportTableRecord(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises DeleteReportTableRecordCompleted with plain AsyncCompletedEventArgs, and only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnDeleteReportTableRecordCompleted(ByVal state As Object)
            If (Not (Me.DeleteReportTableRecordCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteReportTableRecordCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteReportTableRecordAsync(ByVal sRepID As String)
            Me.DeleteReportTableRecordAsync(sRepID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the delegate fields on first use, then reuses them.
        ''' </summary>
        Public Overloads Sub DeleteReportTableRecordAsync(ByVal sRepID As String, ByVal userState As Object)
            If (Me.onBeginDeleteReportTableRecordDelegate Is Nothing) Then
                Me.onBeginDeleteReportTableRecordDelegate = AddressOf Me.OnBeginDeleteReportTableRecord
            End If
            If (Me.onEndDeleteReportTableRecordDelegate Is Nothing) Then
                Me.onEndDeleteReportTableRecordDelegate = AddressOf Me.OnEndDeleteReportTableRecord
            End If
            If (Me.onDeleteReportTableRecordCompletedDelegate Is Nothing) Then
                Me.onDeleteReportTableRecordCompletedDelegate = AddressOf Me.OnDeleteReportTableRecordCompleted
            End If
            ' A one-element array holding the report ID, matching the read in
            ' OnBeginDeleteReportTableRecord.
            MyBase.InvokeAsync(Me.onBeginDeleteReportTableRecordDelegate,New Object() {sRepID},Me.onEndDeleteReportTableRecordDelegate,Me.onDeleteReportTableRecordCompletedDelegate,userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for GetReportQueryData. It forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_GetReportQueryData(ByVal request As PelnoVik.RS_RadarReport.GetReportQueryDataRequest) As PelnoVik.RS_RadarReport.GetReportQueryDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetReportQueryData
            Return MyBase.Channel.GetReportQueryData(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sQuery as the only request field and returns the RepQueryDataTable from the
        ''' response. The query text is passed through without any change.
        ''' </summary>
        Public Function GetReportQueryData(ByVal v_sQuery As String) As dsClReportWizard.RepQueryDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetReportQueryDataRequest = New PelnoVik.RS_RadarReport.GetReportQueryDataRequest()
            inValue.v_sQuery = v_sQuery
            Dim retVal As PelnoVik.RS_RadarReport.GetReportQueryDataResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetReportQueryData(inValue)
            Return retVal.GetReportQueryDataResult
        End Function
        
        ''' <summary>
        ''' Contract Begin member, forwarding request, callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_BeginGetReportQueryData(ByVal request As PelnoVik.RS_RadarReport.GetReportQueryDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetReportQueryData
            Return MyBase.Channel.BeginGetReportQueryData(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the one-field request from the query text and starts the call. It is finished
        ''' with EndGetReportQueryData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetReportQueryData(ByVal v_sQuery As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetReportQueryDataRequest = New PelnoVik.RS_RadarReport.GetReportQueryDataRequest()
            inValue.v_sQuery = v_sQuery
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetReportQueryData(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed because the public EndGetReportQueryData has the same parameter and differs only
        ''' in return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_IRadarReportService_EndGetReportQueryData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportQueryDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetReportQueryData
            Return MyBase.Channel.EndGetReportQueryData(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the RepQueryDataTable from the response of a call started by either Begin form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetReportQueryData(ByVal result As System.IAsyncResult) As dsClReportWizard.RepQueryDataTable
            Dim retVal As PelnoVik.RS_RadarReport.GetReportQueryDataResponse = CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetReportQueryData(result)
            Return retVal.GetReportQueryDataResult
        End Function
        
        ''' <summary>
        ''' Begin delegate in the InvokeAsync style. It expects the query string at index 0 of the
        ''' argument array.
        ''' </summary>
        Private Function OnBeginGetReportQueryData(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sQuery As String = CType(inValues(0),String)
            Return Me.BeginGetReportQueryData(v_sQuery, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as element 0 of a results array, the shape InvokeAsync passes on as
        ''' Results.
        ''' </summary>
        Private Function OnEndGetReportQueryData(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsClReportWizard.RepQueryDataTable = Me.EndGetReportQueryData(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
