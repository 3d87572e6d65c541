' Forwards calls from a client to a remote report service over a WCF channel held by ClientBase,
' using the service interface's message contracts. Most operations appear in several layers. An
' interface implementation passes a request message straight to MyBase.Channel. A public wrapper
' builds that request from plain arguments, casts Me to the interface, and unwraps the single
' Result field of the response. Begin/End pairs follow the IAsyncResult pattern, and each Begin
' must be closed by the matching End on the same IAsyncResult. In the event-based Async forms,
' ClientBase.InvokeAsync receives an argument array and three cached delegates: one unpacks the
' array by position, one boxes the End result, and one raises a typed Completed event.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Copies the four arguments into an ExportSupportDataRequest and starts the call without
        ''' blocking. The returned IAsyncResult has to be given to EndExportSupportData to obtain
        ''' the DataSet or to see a service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginExportSupportData(v_sFundCode As String, v_dtDateFrom As Date, v_dtDateTo As Date, v_sCompanyID As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.ExportSupportDataRequest = New PelnoVik.RS_RadarReport.ExportSupportDataRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDateFrom = v_dtDateFrom
            inValue.v_dtDateTo = v_dtDateTo
            inValue.v_sCompanyID = v_sCompanyID
            ' Casting Me to the service interface dispatches to the member that implements
            ' BeginExportSupportData, which takes the whole request message rather than the four
            ' loose values.
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginExportSupportData(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface's EndExportSupportData and returns the full response message.
        ''' It needs a separate name because the public EndExportSupportData below has the same
        ''' parameter list, and VB cannot overload on return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndExportSupportData(result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ExportSupportDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndExportSupportData
            Return MyBase.Channel.EndExportSupportData(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the DataSet from the response. A fault sent back by the service is raised as an
        ''' exception from this call rather than returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndExportSupportData(result As System.IAsyncResult) As System.Data.DataSet
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndExportSupportData(result).ExportSupportDataResult
        End Function
        
        ''' <summary>
        ''' Passes a caller-built request straight to the channel. The compiler tells it apart from
        ''' the five-argument overload below by its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StartExportSupportJob(request As PelnoVik.RS_RadarReport.StartExportSupportJobRequest) As PelnoVik.RS_RadarReport.StartExportSupportJobResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.StartExportSupportJob
            Return MyBase.Channel.StartExportSupportJob(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience form: it fills a StartExportSupportJobRequest, including the
        ''' requester name, and returns only the ExportSupportJobStatus carried in
        ''' StartExportSupportJobResult.
        ''' </summary>
        Public Function StartExportSupportJob(v_sFundCode As String, v_dtDateFrom As Date, v_dtDateTo As Date, v_sCompanyID As String, v_sRequestedBy As String) As PelnoVik.RS_RadarReport.ExportSupportJobStatus
            Dim inValue As PelnoVik.RS_RadarReport.StartExportSupportJobRequest = New PelnoVik.RS_RadarReport.StartExportSupportJobRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDateFrom = v_dtDateFrom
            inValue.v_dtDateTo = v_dtDateTo
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sRequestedBy = v_sRequestedBy
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).StartExportSupportJob(inValue).StartExportSupportJobResult
        End Function
        
        ''' <summary>
        ''' Interface implementation for GetExportSupportJobStatus; it returns the whole response
        ''' message, and the public overload taking a job id unwraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetExportSupportJobStatus(request As PelnoVik.RS_RadarReport.GetExportSupportJobStatusRequest) As PelnoVik.RS_RadarReport.GetExportSupportJobStatusResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetExportSupportJobStatus
            Return MyBase.Channel.GetExportSupportJobStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends only the job id and returns the same ExportSupportJobStatus type that
        ''' StartExportSupportJob returns. Nothing is checked on the client side, so a null or
        ''' unknown id goes to the service unchanged.
        ''' </summary>
        Public Function GetExportSupportJobStatus(v_sJobId As String) As PelnoVik.RS_RadarReport.ExportSupportJobStatus
            Dim inValue As PelnoVik.RS_RadarReport.GetExportSupportJobStatusRequest = New PelnoVik.RS_RadarReport.GetExportSupportJobStatusRequest()
            inValue.v_sJobId = v_sJobId
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetExportSupportJobStatus(inValue).GetExportSupportJobStatusResult
        End Function
        
        ''' <summary>
        ''' Interface implementation for CleanupExportSupportJobFile; it hands the prebuilt request
        ''' to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CleanupExportSupportJobFile(request As PelnoVik.RS_RadarReport.CleanupExportSupportJobFileRequest) As PelnoVik.RS_RadarReport.CleanupExportSupportJobFileResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.CleanupExportSupportJobFile
            Return MyBase.Channel.CleanupExportSupportJobFile(request)
        End Function
        
        ''' <summary>
        ''' Pairs the job id with the company id in one request and returns the Boolean from
        ''' CleanupExportSupportJobFileResult exactly as the service reports it.
        ''' </summary>
        Public Function CleanupExportSupportJobFile(v_sJobId As String, v_sCompanyID As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarReport.CleanupExportSupportJobFileRequest = New PelnoVik.RS_RadarReport.CleanupExportSupportJobFileRequest()
            inValue.v_sJobId = v_sJobId
            inValue.v_sCompanyID = v_sCompanyID
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).CleanupExportSupportJobFile(inValue).CleanupExportSupportJobFileResult
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. ClientBase hands it the object array built in
        ''' ExportSupportDataAsync, so indexes 0 to 3 must match that array's order: fund code,
        ''' start date, end date, company id. Moving an element would feed a value into the wrong
        ''' field or fail the conversion.
        ''' </summary>
        Private Function OnBeginExportSupportData(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim v_sFundCode As String = CType(inValues(0),String)
            Dim v_dtDateFrom As Date = CType(inValues(1),Date)
            Dim v_dtDateTo As Date = CType(inValues(2),Date)
            Dim v_sCompanyID As String = CType(inValues(3),String)
            ' For example, ExportSupportDataAsync("F1", d1, d2, "C9") packs {"F1", d1, d2, "C9"}.
            ' Here the two dates are unboxed from positions 1 and 2, and the call proceeds as
            ' BeginExportSupportData("F1", d1, d2, "C9", ...).
            Return Me.BeginExportSupportData(v_sFundCode, v_dtDateFrom, v_dtDateTo, v_sCompanyID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It wraps the DataSet as the only element of the array that ClientBase
        ''' stores as e.Results. If EndExportSupportData throws, ClientBase records the exception in
        ''' e.Error instead.
        ''' </summary>
        Private Function OnEndExportSupportData(result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndExportSupportData(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback. ClientBase passes its InvokeAsyncCompletedEventArgs in as state
        ''' after the End delegate has run.
        ''' </summary>
        Private Sub OnExportSupportDataCompleted(state As Object)
            ' ExportSupportDataCompletedEvent is the event's backing delegate. When no handler is
            ' attached, it is Nothing, and the event args are never built.
            If(Not (Me.ExportSupportDataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged. The userState given to
                ' ExportSupportDataAsync comes back here, so callers can tell overlapping calls
                ' apart.
                RaiseEvent ExportSupportDataCompleted(Me, New PelnoVik.RS_RadarReport.ExportSupportDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState, so handlers of this call see a null
        ''' UserState.
        ''' </summary>
        Public Overloads Sub ExportSupportDataAsync(v_sFundCode As String, v_dtDateFrom As Date, v_dtDateTo As Date, v_sCompanyID As String)
            Me.ExportSupportDataAsync(v_sFundCode, v_dtDateFrom, v_dtDateTo, v_sCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the DataSet, or the error, arrives only through the
        ''' ExportSupportDataCompleted event.
        ''' </summary>
        Public Overloads Sub ExportSupportDataAsync(v_sFundCode As String, v_dtDateFrom As Date, v_dtDateTo As Date, v_sCompanyID As String, userState As Object)
            ' Each of the three delegates is created on the first call and kept in a field, so
            ' every later call reuses the same instances.
            If(Me.onBeginExportSupportDataDelegate Is Nothing) Then
                Me.onBeginExportSupportDataDelegate = AddressOf Me.OnBeginExportSupportData
            End If
            If(Me.onEndExportSupportDataDelegate Is Nothing) Then
                Me.onEndExportSupportDataDelegate = AddressOf Me.OnEndExportSupportData
            End If
            If(Me.onExportSupportDataCompletedDelegate Is Nothing) Then
                Me.onExportSupportDataCompletedDelegate = AddressOf Me.OnExportSupportDataCompleted
            End If
            ' The array order set here is the contract that OnBeginExportSupportData reads by
            ' index.
            MyBase.InvokeAsync(Me.onBeginExportSupportDataDelegate, New Object() {v_sFundCode, v_dtDateFrom, v_dtDateTo, v_sCompanyID}, Me.onEndExportSupportDataDelegate, Me.onExportSupportDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for GetDynamicReportData; it forwards the request message
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDynamicReportData(request As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest) As PelnoVik.RS_RadarReport.GetDynamicReportDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetDynamicReportData
            Return MyBase.Channel.GetDynamicReportData(request)
        End Function
        
        ''' <summary>
        ''' Blocking form that copies all eight values into the request and returns the DataTable
        ''' result. The list arguments are sent as plain strings, with no splitting, escaping or
        ''' checking on the client side, so their format is set entirely by the service.
        ''' </summary>
        Public Function GetDynamicReportData(v_iType As Integer, v_sTableName As String, v_sColList As String, v_sParamList As String, v_sParamValList As String, v_sOperatorList As String, v_sGroupByList As String, v_sOrderList As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest = New PelnoVik.RS_RadarReport.GetDynamicReportDataRequest()
            inValue.v_iType = v_iType
            inValue.v_sTableName = v_sTableName
            inValue.v_sColList = v_sColList
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamValList = v_sParamValList
            inValue.v_sOperatorList = v_sOperatorList
            inValue.v_sGroupByList = v_sGroupByList
            inValue.v_sOrderList = v_sOrderList
            ' Only GetDynamicReportDataResult is kept; the rest of the response message is
            ' dropped.
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetDynamicReportData(inValue).GetDynamicReportDataResult
        End Function
        
        ''' <summary>
        ''' Interface implementation of the Begin step; it keeps the plain name because its
        ''' parameter list differs from the flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDynamicReportData(request As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetDynamicReportData
            Return MyBase.Channel.BeginGetDynamicReportData(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the same query without blocking. The returned IAsyncResult must be passed to
        ''' EndGetDynamicReportData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetDynamicReportData(v_iType As Integer, v_sTableName As String, v_sColList As String, v_sParamList As String, v_sParamValList As String, v_sOperatorList As String, v_sGroupByList As String, v_sOrderList As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest = New PelnoVik.RS_RadarReport.GetDynamicReportDataRequest()
            inValue.v_iType = v_iType
            inValue.v_sTableName = v_sTableName
            inValue.v_sColList = v_sColList
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamValList = v_sParamValList
            inValue.v_sOperatorList = v_sOperatorList
            inValue.v_sGroupByList = v_sGroupByList
            inValue.v_sOrderList = v_sOrderList
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetDynamicReportData(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation that returns the full response. The name is prefixed
        ''' because the public EndGetDynamicReportData has the same parameters but a different
        ''' return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetDynamicReportData(result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDynamicReportDataResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetDynamicReportData
            Return MyBase.Channel.EndGetDynamicReportData(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and unwraps the DataTable. Faults from the service surface here as
        ''' exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetDynamicReportData(result As System.IAsyncResult) As System.Data.DataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetDynamicReportData(result).GetDynamicReportDataResult
        End Function
        
        ''' <summary>
        ''' Reads eight positions in the order packed by GetDynamicReportDataAsync. Index 0 is the
        ''' boxed Integer type, and indexes 1 to 7 are the table name, column, parameter, value,
        ''' operator, group-by and order strings.
        ''' </summary>
        Private Function OnBeginGetDynamicReportData(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim v_iType As Integer = CType(inValues(0),Integer)
            Dim v_sTableName As String = CType(inValues(1),String)
            Dim v_sColList As String = CType(inValues(2),String)
            Dim v_sParamList As String = CType(inValues(3),String)
            Dim v_sParamValList As String = CType(inValues(4),String)
            Dim v_sOperatorList As String = CType(inValues(5),String)
            Dim v_sGroupByList As String = CType(inValues(6),String)
            Dim v_sOrderList As String = CType(inValues(7),String)
            ' For example, the array {2, "T", "A,B", ...} gives v_iType = 2 and v_sTableName = "T"
            ' before the Begin overload rebuilds the request.
            Return Me.BeginGetDynamicReportData(v_iType, v_sTableName, v_sColList, v_sParamList, v_sParamValList, v_sOperatorList, v_sGroupByList, v_sOrderList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the DataTable as the single element of e.Results for the completion callback.
        ''' </summary>
        Private Function OnEndGetDynamicReportData(result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndGetDynamicReportData(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the End delegate and builds GetDynamicReportDataCompletedEventArgs only when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnGetDynamicReportDataCompleted(state As Object)
            If(Not (Me.GetDynamicReportDataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetDynamicReportDataCompleted(Me, New PelnoVik.RS_RadarReport.GetDynamicReportDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetDynamicReportDataAsync(v_iType As Integer, v_sTableName As String, v_sColList As String, v_sParamList As String, v_sParamValList As String, v_sOperatorList As String, v_sGroupByList As String, v_sOrderList As String)
            Me.GetDynamicReportDataAsync(v_iType, v_sTableName, v_sColList, v_sParamList, v_sParamValList, v_sOperatorList, v_sGroupByList, v_sOrderList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; it returns immediately and reports through
        ''' GetDynamicReportDataCompleted.
        ''' </summary>
        Public Overloads Sub GetDynamicReportDataAsync(v_iType As Integer, v_sTableName As String, v_sColList As String, v_sParamList As String, v_sParamValList As String, v_sOperatorList As String, v_sGroupByList As String, v_sOrderList As String, userState As Object)
            If(Me.onBeginGetDynamicReportDataDelegate Is Nothing) Then
                Me.onBeginGetDynamicReportDataDelegate = AddressOf Me.OnBeginGetDynamicReportData
            End If
            If(Me.onEndGetDynamicReportDataDelegate Is Nothing) Then
                Me.onEndGetDynamicReportDataDelegate = AddressOf Me.OnEndGetDynamicReportData
            End If
            If(Me.onGetDynamicReportDataCompletedDelegate Is Nothing) Then
                Me.onGetDynamicReportDataCompletedDelegate = AddressOf Me.OnGetDynamicReportDataCompleted
            End If
            ' The array's element order defines the indexes read in OnBeginGetDynamicReportData;
            ' v_iType is boxed here and unboxed there.
            MyBase.InvokeAsync(Me.onBeginGetDynamicReportDataDelegate, New Object() {v_iType, v_sTableName, v_sColList, v_sParamList, v_sParamValList, v_sOperatorList, v_sGroupByList, v_sOrderList}, Me.onEndGetDynamicReportDataDelegate, Me.onGetDynamicReportDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for GetUnGroupedReport; it passes the request message to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnGroupedReport(request As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest) As PelnoVik.RS_RadarReport.GetUnGroupedReportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetUnGroupedReport
            Return MyBase.Channel.GetUnGroupedReport(request)
        End Function
        
        ''' <summary>
        ''' Global roots the lookup at the top namespace, so dsCALSAVOGeneral is not searched for under
        ''' PelnoVik.RS_RadarReport. The request has no fields to set, so an empty request is sent.
        ''' </summary>
        Public Function GetUnGroupedReport() As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest = New PelnoVik.RS_RadarReport.GetUnGroupedReportRequest()
            ' The result is returned as the typed table class nested in dsCALSAVOGeneral rather
            ' than as a plain DataTable.
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetUnGroupedReport(inValue).GetUnGroupedReportResult
        End Function
        
        ''' <summary>
        ''' Interface Begin implementation; it takes a caller-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUnGroupedReport(request As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetUnGroupedReport
            Return MyBase.Channel.BeginGetUnGroupedReport(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Because the request carries no fields, this overload needs only the callback and state,
        ''' and it builds the empty request itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUnGroupedReport(callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest = New PelnoVik.RS_RadarReport.GetUnGroupedReportRequest()
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetUnGroupedReport(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the full response. It is prefixed because the
        ''' public EndGetUnGroupedReport has the same parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetUnGroupedReport(result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUnGroupedReportResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetUnGroupedReport
            Return MyBase.Channel.EndGetUnGroupedReport(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call begun by either BeginGetUnGroupedReport overload and unwraps the typed
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUnGroupedReport(result As System.IAsyncResult) As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetUnGroupedReport(result).GetUnGroupedReportResult
        End Function
        
        ''' <summary>
        ''' inValues is ignored, and GetUnGroupedReportAsync passes Nothing for it, so reading any
        ''' index here would throw.
        ''' </summary>
        Private Function OnBeginGetUnGroupedReport(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Return Me.BeginGetUnGroupedReport(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the typed table as the single element of e.Results.
        ''' </summary>
        Private Function OnEndGetUnGroupedReport(result As System.IAsyncResult) As Object()
            Dim retVal As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable = Me.EndGetUnGroupedReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds GetUnGroupedReportCompletedEventArgs from the ClientBase args only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnGetUnGroupedReportCompleted(state As Object)
            If(Not (Me.GetUnGroupedReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetUnGroupedReportCompleted(Me, New PelnoVik.RS_RadarReport.GetUnGroupedReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand with a null userState.
        ''' </summary>
        Public Overloads Sub GetUnGroupedReportAsync()
            Me.GetUnGroupedReportAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; its result arrives through GetUnGroupedReportCompleted.
        ''' </summary>
        Public Overloads Sub GetUnGroupedReportAsync(userState As Object)
            If(Me.onBeginGetUnGroupedReportDelegate Is Nothing) Then
                Me.onBeginGetUnGroupedReportDelegate = AddressOf Me.OnBeginGetUnGroupedReport
            End If
            If(Me.onEndGetUnGroupedReportDelegate Is Nothing) Then
                Me.onEndGetUnGroupedReportDelegate = AddressOf Me.OnEndGetUnGroupedReport
            End If
            If(Me.onGetUnGroupedReportCompletedDelegate Is Nothing) Then
                Me.onGetUnGroupedReportCompletedDelegate = AddressOf Me.OnGetUnGroupedReportCompleted
            End If
            ' Nothing is passed as the argument array because OnBeginGetUnGroupedReport reads no
            ' values.
            MyBase.InvokeAsync(Me.onBeginGetUnGroupedReportDelegate, Nothing, Me.onEndGetUnGroupedReportDelegate, Me.onGetUnGroupedReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation's interface uses a bare Integer and a Boolean instead of request and
        ''' response messages. The implementation is therefore public under its own name, and no
        ''' unwrapping wrapper is needed.
        ''' </summary>
        Public Function RemoveReportGroup(v_iRptID As Integer) As Boolean Implements PelnoVik.RS_RadarReport.IRadarReportService.RemoveReportGroup
            Return MyBase.Channel.RemoveReportGroup(v_iRptID)
        End Function
        
        ''' <summary>
        ''' Starts the removal without blocking; pair it with EndRemoveReportGroup on the same
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRemoveReportGroup(v_iRptID As Integer, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginRemoveReportGroup
            Return MyBase.Channel.BeginRemoveReportGroup(v_iRptID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean directly, and faults are raised here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRemoveReportGroup(result As System.IAsyncResult) As Boolean Implements PelnoVik.RS_RadarReport.IRadarReportService.EndRemoveReportGroup
            Return MyBase.Channel.EndRemoveReportGroup(result)
        End Function
        
        ''' <summary>
        ''' Unboxes the report id from position 0. For example, RemoveReportGroupAsync(42) packs
        ''' {42}, and this line yields 42 for BeginRemoveReportGroup.
        ''' </summary>
        Private Function OnBeginRemoveReportGroup(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim v_iRptID As Integer = CType(inValues(0),Integer)
            Return Me.BeginRemoveReportGroup(v_iRptID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed into the one-element array that becomes e.Results. In the example,
        ''' a True reply gives e.Results(0) = True.
        ''' </summary>
        Private Function OnEndRemoveReportGroup(result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndRemoveReportGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises RemoveReportGroupCompleted with typed args only when a handler is attached.
        ''' </summary>
        Private Sub OnRemoveReportGroupCompleted(state As Object)
            If(Not (Me.RemoveReportGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent RemoveReportGroupCompleted(Me, New PelnoVik.RS_RadarReport.RemoveReportGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand with a null userState.
        ''' </summary>
        Public Overloads Sub RemoveReportGroupAsync(v_iRptID As Integer)
            Me.RemoveReportGroupAsync(v_iRptID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the Boolean reply reaches handlers through RemoveReportGroupCompleted.
        ''' </summary>
        Public Overloads Sub RemoveReportGroupAsync(v_iRptID As Integer, userState As Object)
            If(Me.onBeginRemoveReportGroupDelegate Is Nothing) Then
                Me.onBeginRemoveReportGroupDelegate = AddressOf Me.OnBeginRemoveReportGroup
            End If
            If(Me.onEndRemoveReportGroupDelegate Is Nothing) Then
                Me.onEndRemoveReportGroupDelegate = AddressOf Me.OnEndRemoveReportGroup
            End If
            If(Me.onRemoveReportGroupCompletedDelegate Is Nothing) Then
                Me.onRemoveReportGroupCompletedDelegate = AddressOf Me.OnRemoveReportGroupCompleted
            End If
            ' The single-element array sets index 0 as the id's position for
            ' OnBeginRemoveReportGroup.
            MyBase.InvokeAsync(Me.onBeginRemoveReportGroupDelegate, New Object() {v_iRptID}, Me.onEndRemoveReportGroupDelegate, Me.onRemoveReportGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for SaveReportGroup; it passes the two-table request to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveReportGroup(request As PelnoVik.RS_RadarReport.SaveReportGroupRequest) As PelnoVik.RS_RadarReport.SaveReportGroupResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.SaveReportGroup
            Return MyBase.Channel.SaveReportGroup(request)
        End Function
        
        ''' <summary>
        ''' Sends the group table and the report list table together in one request. The response is
        ''' discarded, so the caller gets no value back, though a service fault still surfaces as an
        ''' exception.
        ''' </summary>
        Public Sub SaveReportGroup(v_DT As System.Data.DataTable, v_DT_ReportList As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_RadarReport.SaveReportGroupRequest = New PelnoVik.RS_RadarReport.SaveReportGroupRequest()
            inValue.v_DT = v_DT
            inValue.v_DT_ReportList = v_DT_ReportList
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).SaveReportGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface Begin implementation taking a prebuilt request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveReportGroup(request As PelnoVik.RS_RadarReport.SaveReportGroupRequest, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginSaveReportGroup
            Return MyBase.Channel.BeginSaveReportGroup(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the two-table request and starts the save without blocking; EndSaveReportGroup
        ''' must follow.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveReportGroup(v_DT As System.Data.DataTable, v_DT_ReportList As System.Data.DataTable, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.SaveReportGroupRequest = New PelnoVik.RS_RadarReport.SaveReportGroupRequest()
            inValue.v_DT = v_DT
            inValue.v_DT_ReportList = v_DT_ReportList
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginSaveReportGroup(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the response message, which the public
        ''' EndSaveReportGroup then drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndSaveReportGroup(result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveReportGroupResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndSaveReportGroup
            Return MyBase.Channel.EndSaveReportGroup(result)
        End Function
        
        ''' <summary>
        ''' Returns nothing, but it still must be called to complete the call and to surface any
        ''' fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSaveReportGroup(result As System.IAsyncResult)
            CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndSaveReportGroup(result)
        End Sub
        
        ''' <summary>
        ''' Both positions hold DataTables, so swapping them in SaveReportGroupAsync would pass the
        ''' casts and silently send each table in the other's field.
        ''' </summary>
        Private Function OnBeginSaveReportGroup(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim v_DT As System.Data.DataTable = CType(inValues(0),System.Data.DataTable)
            Dim v_DT_ReportList As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSaveReportGroup(v_DT, v_DT_ReportList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The save has no result, so this returns Nothing instead of an array, and e.Results stays
        ''' empty for the completion callback.
        ''' </summary>
        Private Function OnEndSaveReportGroup(result As System.IAsyncResult) As Object()
            Me.EndSaveReportGroup(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Because no result exists, the event uses a plain AsyncCompletedEventArgs and never reads
        ''' e.Results.
        ''' </summary>
        Private Sub OnSaveReportGroupCompleted(state As Object)
            If(Not (Me.SaveReportGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveReportGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand with a null userState.
        ''' </summary>
        Public Overloads Sub SaveReportGroupAsync(v_DT As System.Data.DataTable, v_DT_ReportList As System.Data.DataTable)
            Me.SaveReportGroupAsync(v_DT, v_DT_ReportList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save; handlers learn of success, error or cancellation through
        ''' SaveReportGroupCompleted.
        ''' </summary>
        Public Overloads Sub SaveReportGroupAsync(v_DT As System.Data.DataTable, v_DT_ReportList As System.Data.DataTable, userState As Object)
            If(Me.onBeginSaveReportGroupDelegate Is Nothing) Then
                Me.onBeginSaveReportGroupDelegate = AddressOf Me.OnBeginSaveReportGroup
            End If
            If(Me.onEndSaveReportGroupDelegate Is Nothing) Then
                Me.onEndSaveReportGroupDelegate = AddressOf Me.OnEndSaveReportGroup
            End If
            If(Me.onSaveReportGroupCompletedDelegate Is Nothing) Then
                Me.onSaveReportGroupCompletedDelegate = AddressOf Me.OnSaveReportGroupCompleted
            End If
            ' Index 0 holds the group table and index 1 the report list, matching
            ' OnBeginSaveReportGroup.
            MyBase.InvokeAsync(Me.onBeginSaveReportGroupDelegate, New Object() {v_DT, v_DT_ReportList}, Me.onEndSaveReportGroupDelegate, Me.onSaveReportGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for GetColumnList; it returns the whole response message, and
        ''' the public overload taking a name unwraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetColumnList(request As PelnoVik.RS_RadarReport.GetColumnListRequest) As PelnoVik.RS_RadarReport.GetColumnListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.GetColumnList
            Return MyBase.Channel.GetColumnList(request)
        End Function
        
        ''' <summary>
        ''' Sends one name and returns the DataTable from GetColumnListResult; the name is passed on
        ''' without any client-side check.
        ''' </summary>
        Public Function GetColumnList(v_sName As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarReport.GetColumnListRequest = New PelnoVik.RS_RadarReport.GetColumnListRequest()
            inValue.v_sName = v_sName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).GetColumnList(inValue).GetColumnListResult
        End Function
        
        ''' <summary>
        ''' Interface Begin implementation. Unlike BeginGetDynamicReportData, it carries a prefixed
        ''' name, so the public Begin overload below is the one callers see.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_BeginGetColumnList(request As PelnoVik.RS_RadarReport.GetColumnListRequest, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IRadarReportService.BeginGetColumnList
            Return MyBase.Channel.BeginGetColumnList(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the name and starts the call; EndGetColumnList must be called on
        ''' the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetColumnList(v_sName As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_RadarReport.GetColumnListRequest = New PelnoVik.RS_RadarReport.GetColumnListRequest()
            inValue.v_sName = v_sName
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).BeginGetColumnList(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the full response; it is prefixed because the
        ''' public EndGetColumnList has the same parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_EndGetColumnList(result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetColumnListResponse Implements PelnoVik.RS_RadarReport.IRadarReportService.EndGetColumnList
            Return MyBase.Channel.EndGetColumnList(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the DataTable, and faults from the service are raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetColumnList(result As System.IAsyncResult) As System.Data.DataTable
            Return CType(Me,PelnoVik.RS_RadarReport.IRadarReportService).EndGetColumnList(result).GetColumnListResult
        End Function
        
        ''' <summary>
        ''' Reads the name from position 0 of the array packed by GetColumnListAsync. For example,
        ''' {"X"} gives v_sName = "X".
        ''' </summary>
        Private Function OnBeginGetColumnList(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim v_sName As String = CType(inValues(0),String)
            Return Me.BeginGetColumnList(v_sName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the DataTable as the single element of e.Results.
        ''' </summary>
        Private Function OnEndGetColumnList(result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndGetColumnList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds GetColumnListCompletedEventArgs only when a handler is attached, passing
        ''' UserState back unchanged.
        ''' </summary>
        Private Sub OnGetColumnListCompleted(state As Object)
            If(Not (Me.GetColumnListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetColumnListCompleted(Me, New PelnoVik.RS_RadarReport.GetColumnListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand with a null userState.
        ''' </summary>
        Public Overloads Sub GetColumnListAsync(v_sName As String)
            Me.GetColumnListAsync(v_sName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; it returns at once and reports through GetColumnListCompleted.
        ''' </summary>
        Public Overloads Sub GetColumnListAsync(v_sName As String, userState As Object)
            If(Me.onBeginGetColumnListDelegate Is Nothing) Then
                Me.onBeginGetColumnListDelegate = AddressOf Me.OnBeginGetColumnList
            End If
            If(Me.onEndGetColumnListDelegate Is Nothing) Then
                Me.onEndGetColumnListDelegate = AddressOf Me.OnEndGetColumnList
            End If
            If(Me.onGetColumnListCompletedDelegate Is Nothing) Then
                Me.onGetColumnListCompletedDelegate = AddressOf Me.OnGetColumnListCompleted
            End If
            ' The one-element array fixes the name at index 0 for OnBeginGetColumnList.
            MyBase.InvokeAsync(Me.onBeginGetColumnListDelegate, New Object() {v_sName}, Me.onEndGetColumnListDelegate, Me.onGetColumnListCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
