Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    ''' <summary>
    ''' This is the client-side contract for the report service. Every operation in it is
    ''' request-reply, with a ReplyAction and no IsOneWay. The contract attribute of a client
    ''' endpoint in the application configuration must match ConfigurationName, not the interface
    ''' name. Renaming the interface leaves existing endpoint configuration working, but changing
    ''' ConfigurationName means changing that configuration too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.IRadarReportService")>  _
    Public Interface IRadarReportService
        
        ''' <summary>
        ''' The Action names this request on the wire and the ReplyAction names its response. Both
        ''' must equal what the server dispatches on, character for character. FaultContract lets a
        ''' server error carrying a ServiceFault detail reach the caller as FaultException(Of
        ''' ServiceFault). The Name and Namespace must match the detail element the server writes,
        ''' or the fault arrives untyped. XmlSerializerFormat with SupportFaults:=true means the
        ''' request, the response and the fault detail are all written by XmlSerializer instead of
        ''' the DataContractSerializer. Those types must therefore stay serializable by it: public,
        ''' with a public parameterless constructor and public read/write members. Removing the
        ''' attribute switches the wire format and breaks the exchange with the server. Every
        ''' synchronous operation below follows this same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest) As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse
        
        ''' <summary>
        ''' This is the asynchronous twin of the method above. It carries the same Action and
        ''' ReplyAction, so WCF treats the Begin/End pair and the synchronous method as one
        ''' operation, and the two Actions must be changed together. The callback and asyncState
        ''' arguments are not sent to the server. The caller gets them back through the returned
        ''' IAsyncResult, and the callback may run on a thread other than the caller's, so UI
        ''' updates from it need marshalling. Only the Begin method carries OperationContract and no
        ''' serializer or fault attribute of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardRecordResponse")>  _
        Function BeginGetReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no attribute. WCF pairs an End method with its Begin method by name,
        ''' so the name must be End plus the Begin method's suffix. It takes the IAsyncResult that
        ''' Begin returned and yields the same response type as the synchronous call. Call it
        ''' exactly once per Begin: the response, and any transport error, timeout or fault, is
        ''' raised here and not at Begin.
        ''' </summary>
        Function EndGetReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardRecordResponse
        
        ''' <summary>
        ''' The Action, ReplyAction and fault Action share the stem GetConnectionInfo: the reply
        ''' adds Response and the fault adds ServiceFaultFault. WCF dispatches on these strings, not
        ''' on the method name, so renaming the method alone leaves the message unchanged while
        ''' editing a string breaks the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IRadarReportService/GetConnectionInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetConnectionInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetConnectionInfo(ByVal request As PelnoVik.RS_RadarReport.GetConnectionInfoRequest) As PelnoVik.RS_RadarReport.GetConnectionInfoResponse
        
        ''' <summary>
        ''' This takes the same GetConnectionInfoRequest type as the synchronous form, so one
        ''' request object can be built and sent down either path. The reply type is not available
        ''' here and comes out of EndGetConnectionInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IRadarReportService/GetConnectionInfoResponse")>  _
        Function BeginGetConnectionInfo(ByVal request As PelnoVik.RS_RadarReport.GetConnectionInfoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This must receive the IAsyncResult that BeginGetConnectionInfo returned. Called before
        ''' the reply has arrived, it blocks the calling thread until the exchange completes, which
        ''' undoes the benefit of the asynchronous form when it runs on a UI thread.
        ''' </summary>
        Function EndGetConnectionInfo(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetConnectionInfoResponse
        
        ''' <summary>
        ''' No operation in this contract carries TransactionFlow, so a TransactionScope opened on
        ''' the client is not carried to the server. A sequence such as insert-then-delete is not
        ''' rolled back as a unit if a later call fails. Each call succeeds or faults on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest) As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse
        
        ''' <summary>
        ''' Two BeginInsertReportWizardRecord calls in flight are two independent messages. Nothing
        ''' in this contract orders their completion, so their callbacks can fire in either order
        ''' and a caller that needs sequence must wait for one End before the next Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordResponse")>  _
        Function BeginInsertReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' A ServiceFault raised by the insert surfaces from this call as FaultException(Of
        ''' ServiceFault). The typing comes from the FaultContract on the synchronous
        ''' InsertReportWizardRecord, since this method carries no fault attribute of its own.
        ''' </summary>
        Function EndInsertReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertReportWizardRecordResponse
        
        ''' <summary>
        ''' These strings differ from InsertReportWizardRecord's only in the verb. When copying
        ''' between the two, change all three (Action, ReplyAction and fault Action), or the message
        ''' reaches the wrong server operation or its fault loses its ServiceFault type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest) As PelnoVik.RS_RadarReport.DeleteReportWizardRecordResponse
        
        ''' <summary>
        ''' This sends a DeleteReportWizardRecordRequest under the synchronous delete's Action. The
        ''' callback and asyncState stay on the client, and asyncState returns as the AsyncState of
        ''' the IAsyncResult handed to the callback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordResponse")>  _
        Function BeginDeleteReportWizardRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportWizardRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The delete is confirmed to the caller only when this returns without throwing. A caller
        ''' that drops the IAsyncResult cannot tell a completed delete from a failed one.
        ''' </summary>
        Function EndDeleteReportWizardRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteReportWizardRecordResponse
        
        ''' <summary>
        ''' The method, request type, response type and all three Action strings use the abbreviated
        ''' Rep and the mixed-case LookUp. The Action is compared as an exact string, so aligning
        ''' the spelling with the ReportWizard names elsewhere stops the server from matching the
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUp", ReplyAction:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRepWizardLookUp(ByVal request As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest) As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse
        
        ''' <summary>
        ''' This shares GetRepWizardLookUp's Action and ReplyAction, spelling included. A casing
        ''' change made here but not on the synchronous method splits them into two operations, and
        ''' they no longer pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUp", ReplyAction:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpResponse")>  _
        Function BeginGetRepWizardLookUp(ByVal request As PelnoVik.RS_RadarReport.GetRepWizardLookUpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the same GetRepWizardLookUpResponse type as the synchronous call, so code
        ''' that consumes the reply works on either path without change.
        ''' </summary>
        Function EndGetRepWizardLookUp(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetRepWizardLookUpResponse
        
        ''' <summary>
        ''' This and GetReportWizardTreeWithPermission are distinct operations with distinct
        ''' Actions. A fault from one says nothing about the other, and neither call falls back to
        ''' the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTree", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardTree(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest) As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse
        
        ''' <summary>
        ''' The asynchronous form sends GetReportWizardTreeRequest under the plain tree Action. It
        ''' is not interchangeable with BeginGetReportWizardTreeWithPermission, whose request type
        ''' and Action both differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportWizardTree", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeResponse")>  _
        Function BeginGetReportWizardTree(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetReportWizardTreeResponse. It is a different type from the
        ''' permission-aware tree's response, so the two results cannot be passed to the same
        ''' handler without conversion.
        ''' </summary>
        Function EndGetReportWizardTree(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardTreeResponse
        
        ''' <summary>
        ''' The fault Action is split over two lines and joined with &amp;. The joined text must
        ''' read exactly as the server's fault action, ending in ServiceFaultFault. A space or lost
        ''' character at the join changes the Action, and the server's fault then no longer maps to
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermissionServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardTreeWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest) As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse
        
        ''' <summary>
        ''' The pairing with the synchronous GetReportWizardTreeWithPermission depends on this
        ''' Action and ReplyAction matching its own. Those two are single-line strings, unlike the
        ''' split fault Action above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermissionResponse")>  _
        Function BeginGetReportWizardTreeWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetReportWizardTreeWithPermissionResponse. The IAsyncResult passed in must
        ''' come from BeginGetReportWizardTreeWithPermission, not from BeginGetReportWizardTree.
        ''' </summary>
        Function EndGetReportWizardTreeWithPermission(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportWizardTreeWithPermissionResponse
        
        ''' <summary>
        ''' A synchronous call that runs longer than the binding's send timeout raises
        ''' TimeoutException on the client, whether or not the server later finishes the export.
        ''' This operation also has an asynchronous pair, which keeps the calling thread free but is
        ''' bound by the same timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/ExportSupportData", ReplyAction:="http://tempuri.org/IRadarReportService/ExportSupportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/ExportSupportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExportSupportData(ByVal request As PelnoVik.RS_RadarReport.ExportSupportDataRequest) As PelnoVik.RS_RadarReport.ExportSupportDataResponse
        
        ''' <summary>
        ''' This frees the calling thread while the export runs on the server. The reply still has
        ''' to arrive within the binding's send timeout, or EndExportSupportData raises a
        ''' TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/ExportSupportData", ReplyAction:="http://tempuri.org/IRadarReportService/ExportSupportDataResponse")>  _
        Function BeginExportSupportData(ByVal request As PelnoVik.RS_RadarReport.ExportSupportDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields ExportSupportDataResponse. If the callback completed synchronously, as
        ''' IAsyncResult.CompletedSynchronously reports, it ran on the thread that called Begin, so
        ''' code in the callback should not assume a worker thread.
        ''' </summary>
        Function EndExportSupportData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ExportSupportDataResponse
        
        ''' <summary>
        ''' This and the next two export-job operations have no Begin/End pair, so they can only be
        ''' called synchronously. On a UI thread each call blocks until the reply arrives or the
        ''' binding's send timeout expires. An asynchronous form needs a Begin method marked
        ''' AsyncPattern:=true with the same Action and ReplyAction, plus an End method named to
        ''' match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/StartExportSupportJob", ReplyAction:="http://tempuri.org/IRadarReportService/StartExportSupportJobResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/StartExportSupportJobServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StartExportSupportJob(ByVal request As PelnoVik.RS_RadarReport.StartExportSupportJobRequest) As PelnoVik.RS_RadarReport.StartExportSupportJobResponse
        
        ''' <summary>
        ''' Synchronous only. Each status check is a full request-reply round trip, so repeated
        ''' checks from a UI thread freeze it for the length of every call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetExportSupportJobStatus", ReplyAction:="http://tempuri.org/IRadarReportService/GetExportSupportJobStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetExportSupportJobStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExportSupportJobStatus(ByVal request As PelnoVik.RS_RadarReport.GetExportSupportJobStatusRequest) As PelnoVik.RS_RadarReport.GetExportSupportJobStatusResponse
        
        ''' <summary>
        ''' Synchronous only, like the two calls above. A fault here is thrown directly to the
        ''' caller, so the caller must handle it alongside any error from the job it is cleaning up
        ''' after.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CleanupExportSupportJobFile", ReplyAction:="http://tempuri.org/IRadarReportService/CleanupExportSupportJobFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/CleanupExportSupportJobFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CleanupExportSupportJobFile(ByVal request As PelnoVik.RS_RadarReport.CleanupExportSupportJobFileRequest) As PelnoVik.RS_RadarReport.CleanupExportSupportJobFileResponse
        
        ''' <summary>
        ''' The whole reply must fit within the binding's MaxReceivedMessageSize and reader quotas.
        ''' A larger result fails on the client with a quota error even though the server produced
        ''' it, so large datasets need those limits set in the endpoint binding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDynamicReportData", ReplyAction:="http://tempuri.org/IRadarReportService/GetDynamicReportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDynamicReportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDynamicReportData(ByVal request As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest) As PelnoVik.RS_RadarReport.GetDynamicReportDataResponse
        
        ''' <summary>
        ''' This keeps the calling thread free while a potentially large result is produced. The
        ''' reply-size quotas noted on the synchronous form still apply, and a quota failure is
        ''' raised when EndGetDynamicReportData is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetDynamicReportData", ReplyAction:="http://tempuri.org/IRadarReportService/GetDynamicReportDataResponse")>  _
        Function BeginGetDynamicReportData(ByVal request As PelnoVik.RS_RadarReport.GetDynamicReportDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the GetDynamicReportDataResponse. A reply rejected for size surfaces here
        ''' as an exception even though the server finished its work.
        ''' </summary>
        Function EndGetDynamicReportData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDynamicReportDataResponse
        
        ''' <summary>
        ''' The mixed-case UnGrouped appears in the method, both message types and all three Action
        ''' strings. The Action comparison is case-sensitive, so writing Ungrouped in any one of
        ''' them breaks the match with the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReport", ReplyAction:="http://tempuri.org/IRadarReportService/GetUnGroupedReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnGroupedReport(ByVal request As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest) As PelnoVik.RS_RadarReport.GetUnGroupedReportResponse
        
        ''' <summary>
        ''' This carries the same UnGrouped spelling as the synchronous method's Action and
        ''' ReplyAction. It sends a GetUnGroupedReportRequest, the type the synchronous form uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReport", ReplyAction:="http://tempuri.org/IRadarReportService/GetUnGroupedReportResponse")>  _
        Function BeginGetUnGroupedReport(ByVal request As PelnoVik.RS_RadarReport.GetUnGroupedReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetUnGroupedReportResponse once the exchange started by
        ''' BeginGetUnGroupedReport completes, or throws what that exchange raised.
        ''' </summary>
        Function EndGetUnGroupedReport(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUnGroupedReportResponse
        
        ''' <summary>
        ''' Like DeleteCollateParam, this takes a bare Integer instead of a request object, so
        ''' v_iRptID is the element name on the wire and must keep that exact spelling. The Boolean
        ''' comes back as an ordinary reply. False arrives without any exception, while a declared
        ''' server error arrives as FaultException(Of ServiceFault), so callers must handle both. An
        ''' Integer cannot be Nothing, so an id the caller never set is sent as 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/RemoveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/RemoveReportGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/RemoveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RemoveReportGroup(ByVal v_iRptID As Integer) As Boolean
        
        ''' <summary>
        ''' This takes the id directly, like the synchronous form, and shares its Action. The
        ''' element name v_iRptID is fixed here too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/RemoveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/RemoveReportGroupResponse")>  _
        Function BeginRemoveReportGroup(ByVal v_iRptID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The Boolean result, and any fault or transport error, only comes out of this call. A
        ''' caller that skips End never sees whether the removal failed.
        ''' </summary>
        Function EndRemoveReportGroup(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' This takes a request object, unlike RemoveReportGroup's bare Integer. Its fields are
        ''' defined by SaveReportGroupRequest, so adding one changes the message without touching
        ''' this signature, and the server must accept the new shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/SaveReportGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveReportGroup(ByVal request As PelnoVik.RS_RadarReport.SaveReportGroupRequest) As PelnoVik.RS_RadarReport.SaveReportGroupResponse
        
        ''' <summary>
        ''' This uses the same Action and ReplyAction as SaveReportGroup. The save takes effect on
        ''' the server regardless of whether the client calls End, but the client learns the outcome
        ''' only through EndSaveReportGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/SaveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/SaveReportGroupResponse")>  _
        Function BeginSaveReportGroup(ByVal request As PelnoVik.RS_RadarReport.SaveReportGroupRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns SaveReportGroupResponse. Save and remove of a group do not share result
        ''' types: this gives a response object, while EndRemoveReportGroup gives a Boolean.
        ''' </summary>
        Function EndSaveReportGroup(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveReportGroupResponse
        
        ''' <summary>
        ''' The request travels as a GetColumnListRequest and the reply as a GetColumnListResponse.
        ''' Both are written by XmlSerializer under the format attribute here, so their member names
        ''' are element names on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetColumnList", ReplyAction:="http://tempuri.org/IRadarReportService/GetColumnListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetColumnListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetColumnList(ByVal request As PelnoVik.RS_RadarReport.GetColumnListRequest) As PelnoVik.RS_RadarReport.GetColumnListResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetColumnList, sharing its Action. The asyncState
        ''' argument is a convenient place to carry whatever the callback needs to route the reply,
        ''' since it comes back on the IAsyncResult unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetColumnList", ReplyAction:="http://tempuri.org/IRadarReportService/GetColumnListResponse")>  _
        Function BeginGetColumnList(ByVal request As PelnoVik.RS_RadarReport.GetColumnListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetColumnListResponse. A declared server error arrives as FaultException(Of
        ''' ServiceFault), while an undeclared server exception reaches the client as a plain
        ''' FaultException without ServiceFault detail.
        ''' </summary>
        Function EndGetColumnList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetColumnListResponse
        
        ''' <summary>
        ''' GetReportType spells Report in full, while the update and delete for the same kind of
        ''' record use Rpt. Each method's Action follows its own spelling, and neither may be
        ''' normalised to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportType", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportType(ByVal request As PelnoVik.RS_RadarReport.GetReportTypeRequest) As PelnoVik.RS_RadarReport.GetReportTypeResponse
        
        ''' <summary>
        ''' This shares GetReportType's Action and ReplyAction and takes the same
        ''' GetReportTypeRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportType", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTypeResponse")>  _
        Function BeginGetReportType(ByVal request As PelnoVik.RS_RadarReport.GetReportTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetReportTypeResponse. Passing an IAsyncResult from another operation's
        ''' Begin method here does not yield this operation's reply.
        ''' </summary>
        Function EndGetReportType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportTypeResponse
        
        ''' <summary>
        ''' The abbreviated Rpt here must stay as spelled in all three Action strings, even though
        ''' GetReportType uses Report. The fault Action is UpdateRptType followed by
        ''' ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateRptType", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateRptTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRptType(ByVal request As PelnoVik.RS_RadarReport.UpdateRptTypeRequest) As PelnoVik.RS_RadarReport.UpdateRptTypeResponse
        
        ''' <summary>
        ''' This sends UpdateRptTypeRequest under the synchronous Action. The update is sent when
        ''' Begin is called, not when End is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/UpdateRptType", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateRptTypeResponse")>  _
        Function BeginUpdateRptType(ByVal request As PelnoVik.RS_RadarReport.UpdateRptTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields UpdateRptTypeResponse, or raises the fault, timeout or transport error from
        ''' the update.
        ''' </summary>
        Function EndUpdateRptType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateRptTypeResponse
        
        ''' <summary>
        ''' Template create, delete and lookup by name are independent request-reply calls. Nothing
        ''' in this contract orders or links them, so a lookup made straight after a create depends
        ''' only on what the server has stored by then.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CreateRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/CreateRptTemplateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/CreateRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateRptTemplate(ByVal request As PelnoVik.RS_RadarReport.CreateRptTemplateRequest) As PelnoVik.RS_RadarReport.CreateRptTemplateResponse
        
        ''' <summary>
        ''' This is the asynchronous form of CreateRptTemplate. A lookup by name started before this
        ''' exchange has completed can run on the server before the create does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/CreateRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/CreateRptTemplateResponse")>  _
        Function BeginCreateRptTemplate(ByVal request As PelnoVik.RS_RadarReport.CreateRptTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns CreateRptTemplateResponse. Waiting for this call to return is the client's
        ''' only signal that the create has finished before it issues a GetReportTemplateByName for
        ''' the same template.
        ''' </summary>
        Function EndCreateRptTemplate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.CreateRptTemplateResponse
        
        ''' <summary>
        ''' The three Action strings use Rpt, matching CreateRptTemplate, while the lookup operation
        ''' spells Report in full. Each spelling is fixed per operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTemplateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteRptTemplate(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest) As PelnoVik.RS_RadarReport.DeleteRptTemplateResponse
        
        ''' <summary>
        ''' This shares DeleteRptTemplate's Action and ReplyAction and sends the same
        ''' DeleteRptTemplateRequest type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTemplateResponse")>  _
        Function BeginDeleteRptTemplate(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns DeleteRptTemplateResponse. Its completion, not the call to Begin, is the
        ''' point after which the caller can rely on the delete having been processed.
        ''' </summary>
        Function EndDeleteRptTemplate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteRptTemplateResponse
        
        ''' <summary>
        ''' Report is spelled in full here, unlike CreateRptTemplate and DeleteRptTemplate. Keep
        ''' this Action as written: shortening it to Rpt for consistency makes it a different
        ''' operation on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByName", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportTemplateByName(ByVal request As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest) As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse
        
        ''' <summary>
        ''' This carries the full Report spelling in its Action, identical to the synchronous
        ''' GetReportTemplateByName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByName", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameResponse")>  _
        Function BeginGetReportTemplateByName(ByVal request As PelnoVik.RS_RadarReport.GetReportTemplateByNameRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetReportTemplateByNameResponse. Whatever the server returns for a name it
        ''' does not find arrives in that response, or as a fault if the server raises one.
        ''' </summary>
        Function EndGetReportTemplateByName(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportTemplateByNameResponse
        
        ''' <summary>
        ''' The file content travels inside SaveUserDefinedRptFileRequest, so a large file counts
        ''' against the binding's message-size limits on the way out, just as large replies do on
        ''' the way in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFile", ReplyAction:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUserDefinedRptFile(ByVal request As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest) As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileResponse
        
        ''' <summary>
        ''' This sends the same SaveUserDefinedRptFileRequest under the synchronous Action. The
        ''' whole request is serialized before it leaves the client, so a large file is held in
        ''' memory for the duration of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFile", ReplyAction:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileResponse")>  _
        Function BeginSaveUserDefinedRptFile(ByVal request As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns SaveUserDefinedRptFileResponse. An oversized request fails at the send and
        ''' surfaces here, without reaching the server's operation.
        ''' </summary>
        Function EndSaveUserDefinedRptFile(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveUserDefinedRptFileResponse
        
        ''' <summary>
        ''' The operation name has no verb, but the Action pattern is the same as the others: name,
        ''' then Response for the reply and ServiceFaultFault for the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportParamTag", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportParamTagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportParamTagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UserReportParamTag(ByVal request As PelnoVik.RS_RadarReport.UserReportParamTagRequest) As PelnoVik.RS_RadarReport.UserReportParamTagResponse
        
        ''' <summary>
        ''' This shares UserReportParamTag's Action and takes a UserReportParamTagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/UserReportParamTag", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportParamTagResponse")>  _
        Function BeginUserReportParamTag(ByVal request As PelnoVik.RS_RadarReport.UserReportParamTagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields UserReportParamTagResponse, or throws what the exchange raised.
        ''' </summary>
        Function EndUserReportParamTag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UserReportParamTagResponse
        
        ''' <summary>
        ''' Permission changes travel in the request object only. This contract has no separate call
        ''' to confirm them, so a caller reads them back through the permission-aware tree
        ''' operations if it needs to check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssign", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UserReportSecurityAssign(ByVal request As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest) As PelnoVik.RS_RadarReport.UserReportSecurityAssignResponse
        
        ''' <summary>
        ''' This sends the same UserReportSecurityAssignRequest under the synchronous Action.
        ''' Because completion order is not fixed, a tree read issued before this reply arrives may
        ''' not see the assignment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssign", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignResponse")>  _
        Function BeginUserReportSecurityAssign(ByVal request As PelnoVik.RS_RadarReport.UserReportSecurityAssignRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns UserReportSecurityAssignResponse. Wait for this return before reading
        ''' permissions back through the permission-aware tree operations.
        ''' </summary>
        Function EndUserReportSecurityAssign(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UserReportSecurityAssignResponse
        
        ''' <summary>
        ''' The list comes back whole inside GetUserDefinedReportListResponse. There is no paging in
        ''' this signature, so a long list is bounded only by what the binding's size limits accept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserDefinedReportList(ByVal request As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest) As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetUserDefinedReportList, with identical Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListResponse")>  _
        Function BeginGetUserDefinedReportList(ByVal request As PelnoVik.RS_RadarReport.GetUserDefinedReportListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetUserDefinedReportListResponse. An empty list arrives as an ordinary
        ''' reply, while a server error arrives as an exception thrown here.
        ''' </summary>
        Function EndGetUserDefinedReportList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUserDefinedReportListResponse
        
        ''' <summary>
        ''' Get, save and delete of a proc setting are three operations with three distinct Actions.
        ''' Each can fault on its own, and a failed save leaves whatever the server held before.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/GetProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcSetting(ByVal request As PelnoVik.RS_RadarReport.GetProcSettingRequest) As PelnoVik.RS_RadarReport.GetProcSettingResponse
        
        ''' <summary>
        ''' This shares GetProcSetting's Action and ReplyAction. The request object is serialized
        ''' when Begin is called, so later edits to it by the caller are not sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/GetProcSettingResponse")>  _
        Function BeginGetProcSetting(ByVal request As PelnoVik.RS_RadarReport.GetProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetProcSettingResponse for the exchange that BeginGetProcSetting started.
        ''' </summary>
        Function EndGetProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetProcSettingResponse
        
        ''' <summary>
        ''' This sends a SaveProcSettingRequest. No transaction flows with it, so it is not undone
        ''' by a later failed call on the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/SaveProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveProcSetting(ByVal request As PelnoVik.RS_RadarReport.SaveProcSettingRequest) As PelnoVik.RS_RadarReport.SaveProcSettingResponse
        
        ''' <summary>
        ''' This is the asynchronous form of SaveProcSetting, with the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/SaveProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/SaveProcSettingResponse")>  _
        Function BeginSaveProcSetting(ByVal request As PelnoVik.RS_RadarReport.SaveProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields SaveProcSettingResponse. A save whose End throws a TimeoutException may
        ''' still have been applied on the server, since the timeout is measured on the client.
        ''' </summary>
        Function EndSaveProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SaveProcSettingResponse
        
        ''' <summary>
        ''' Deleting a report type and deleting a proc setting are separate operations with their
        ''' own fault Actions. A ServiceFault from either arrives typed only because each declares
        ''' its own FaultContract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptType", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteRptType(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTypeRequest) As PelnoVik.RS_RadarReport.DeleteRptTypeResponse
        
        ''' <summary>
        ''' This sends DeleteRptTypeRequest under the synchronous DeleteRptType Action, Rpt spelling
        ''' included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteRptType", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTypeResponse")>  _
        Function BeginDeleteRptType(ByVal request As PelnoVik.RS_RadarReport.DeleteRptTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns DeleteRptTypeResponse. A ServiceFault from the delete is typed here because
        ''' the synchronous method declares its FaultContract.
        ''' </summary>
        Function EndDeleteRptType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteRptTypeResponse
        
        ''' <summary>
        ''' The fault Action ends in DeleteProcSettingServiceFaultFault and is separate from
        ''' DeleteRptType's. Copying the attribute block between the two without renaming all three
        ''' strings sends the wrong operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteProcSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteProcSettingRequest) As PelnoVik.RS_RadarReport.DeleteProcSettingResponse
        
        ''' <summary>
        ''' This shares DeleteProcSetting's Action and takes the same DeleteProcSettingRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteProcSettingResponse")>  _
        Function BeginDeleteProcSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteProcSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields DeleteProcSettingResponse, or throws the fault, timeout or transport error
        ''' from the delete.
        ''' </summary>
        Function EndDeleteProcSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteProcSettingResponse
        
        ''' <summary>
        ''' ReportTrack is request-reply like the rest. The caller waits for the server's reply, and
        ''' a failure on the server reaches the caller as an exception, not silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/ReportTrack", ReplyAction:="http://tempuri.org/IRadarReportService/ReportTrackResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/ReportTrackServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReportTrack(ByVal request As PelnoVik.RS_RadarReport.ReportTrackRequest) As PelnoVik.RS_RadarReport.ReportTrackResponse
        
        ''' <summary>
        ''' This frees the calling thread for ReportTrack under the same Action. Skipping
        ''' EndReportTrack leaves any failure from the call unobserved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/ReportTrack", ReplyAction:="http://tempuri.org/IRadarReportService/ReportTrackResponse")>  _
        Function BeginReportTrack(ByVal request As PelnoVik.RS_RadarReport.ReportTrackRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns ReportTrackResponse for the IAsyncResult from BeginReportTrack.
        ''' </summary>
        Function EndReportTrack(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.ReportTrackResponse
        
        ''' <summary>
        ''' The dependency list comes back inside GetRptDataDependencyListResponse. The Rpt
        ''' abbreviation is part of the Action and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyList", ReplyAction:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRptDataDependencyList(ByVal request As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest) As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse
        
        ''' <summary>
        ''' This shares GetRptDataDependencyList's Action and ReplyAction and sends the same request
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyList", ReplyAction:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListResponse")>  _
        Function BeginGetRptDataDependencyList(ByVal request As PelnoVik.RS_RadarReport.GetRptDataDependencyListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetRptDataDependencyListResponse, or throws what the exchange raised.
        ''' </summary>
        Function EndGetRptDataDependencyList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetRptDataDependencyListResponse
        
        ''' <summary>
        ''' The lowercase by in SettingbyTaskID is part of the Action. GetCollateEmailByMailGroup
        ''' uses a capital By, and neither may be changed to match the other. This name also differs
        ''' from GetCollateParambyTaskID only by Setting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateParamSettingbyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse
        
        ''' <summary>
        ''' This carries the same lowercase by as the synchronous Action. A capital B here would
        ''' stop it pairing with GetCollateParamSettingbyTaskID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDResponse")>  _
        Function BeginGetCollateParamSettingbyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetCollateParamSettingbyTaskIDResponse, a different type from
        ''' GetCollateParambyTaskID's response despite the similar name.
        ''' </summary>
        Function EndGetCollateParamSettingbyTaskID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse
        
        ''' <summary>
        ''' This differs from GetCollateParamSettingbyTaskID only by the missing Setting, in the
        ''' method, the message types and the Action strings. Mixing the two sends the request to
        ''' the other server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateParambyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest) As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse
        
        ''' <summary>
        ''' This shares GetCollateParambyTaskID's Action. The request type is
        ''' GetCollateParambyTaskIDRequest, not the Setting variant, and the compiler rejects a
        ''' mix-up here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDResponse")>  _
        Function BeginGetCollateParambyTaskID(ByVal request As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetCollateParambyTaskIDResponse, or throws what the exchange raised.
        ''' </summary>
        Function EndGetCollateParambyTaskID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateParambyTaskIDResponse
        
        ''' <summary>
        ''' This uses a capital By, unlike the two byTaskID lookups above. The Action strings carry
        ''' that casing and are compared exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroup", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateEmailByMailGroup(ByVal request As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest) As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetCollateEmailByMailGroup, with the same capital By in
        ''' its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroup", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupResponse")>  _
        Function BeginGetCollateEmailByMailGroup(ByVal request As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetCollateEmailByMailGroupResponse for the IAsyncResult from
        ''' BeginGetCollateEmailByMailGroup.
        ''' </summary>
        Function EndGetCollateEmailByMailGroup(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupResponse
        
        ''' <summary>
        ''' The collate setting, parameter and e-mail inserts are separate calls with no transaction
        ''' flowed between them. If a later insert faults, the client gets no automatic undo of the
        ''' earlier ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest) As PelnoVik.RS_RadarReport.InsertCollateParamSettingResponse
        
        ''' <summary>
        ''' This sends InsertCollateParamSettingRequest under the synchronous Action. Calling the
        ''' next insert's Begin before this End returns means the two may reach or finish on the
        ''' server in either order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingResponse")>  _
        Function BeginInsertCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields InsertCollateParamSettingResponse. If the following inserts depend on
        ''' something this reply carries, they must wait for this call.
        ''' </summary>
        Function EndInsertCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateParamSettingResponse
        
        ''' <summary>
        ''' InsertCollateParam is a separate operation from InsertCollateParamSetting, with its own
        ''' request type and Action. The names differ only by Setting, so check which one a call
        ''' site means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateParam(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamRequest) As PelnoVik.RS_RadarReport.InsertCollateParamResponse
        
        ''' <summary>
        ''' This shares InsertCollateParam's Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/InsertCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamResponse")>  _
        Function BeginInsertCollateParam(ByVal request As PelnoVik.RS_RadarReport.InsertCollateParamRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns InsertCollateParamResponse, or throws the fault from the insert. Earlier
        ''' inserts in the same sequence stay as they are either way.
        ''' </summary>
        Function EndInsertCollateParam(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateParamResponse
        
        ''' <summary>
        ''' This sends an InsertCollateEmailRequest. Like the other collate inserts it faults
        ''' independently, and a failure here does not undo the parameter inserts before it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateEmail(ByVal request As PelnoVik.RS_RadarReport.InsertCollateEmailRequest) As PelnoVik.RS_RadarReport.InsertCollateEmailResponse
        
        ''' <summary>
        ''' This is the asynchronous form of InsertCollateEmail, sharing its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/InsertCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateEmailResponse")>  _
        Function BeginInsertCollateEmail(ByVal request As PelnoVik.RS_RadarReport.InsertCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields InsertCollateEmailResponse for the exchange that BeginInsertCollateEmail
        ''' started.
        ''' </summary>
        Function EndInsertCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertCollateEmailResponse
        
        ''' <summary>
        ''' UpdateCollateEmail and InsertCollateEmail are distinct operations. Nothing in this
        ''' contract makes either one fall back to the other, so an update of an absent record
        ''' behaves however the server decides.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCollateEmail(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest) As PelnoVik.RS_RadarReport.UpdateCollateEmailResponse
        
        ''' <summary>
        ''' This shares UpdateCollateEmail's Action and takes the same UpdateCollateEmailRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateEmailResponse")>  _
        Function BeginUpdateCollateEmail(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns UpdateCollateEmailResponse, or throws what the exchange raised.
        ''' </summary>
        Function EndUpdateCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateCollateEmailResponse
        
        ''' <summary>
        ''' Unlike DeleteCollateParam, which takes a bare Integer and returns nothing, this delete
        ''' takes a request object and returns a response object. Its fields therefore travel inside
        ''' DeleteCollateParamSettingRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest) As PelnoVik.RS_RadarReport.DeleteCollateParamSettingResponse
        
        ''' <summary>
        ''' This sends DeleteCollateParamSettingRequest under the synchronous Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingResponse")>  _
        Function BeginDeleteCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields DeleteCollateParamSettingResponse. Deleting the setting does not by itself
        ''' delete parameters or e-mails stored through the other collate operations: those each
        ''' have their own delete call.
        ''' </summary>
        Function EndDeleteCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteCollateParamSettingResponse
        
        ''' <summary>
        ''' Declared as a Sub, but the ReplyAction is set and IsOneWay is not, so the call still
        ''' waits for the server's reply and can still throw a declared ServiceFault. Success
        ''' returns nothing to check: only the absence of an exception shows the call completed. The
        ''' task id travels as a bare parameter rather than inside a request object, so the name
        ''' v_iTaskID is the XML element the server reads. Renaming it changes the message the
        ''' server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteCollateParam(ByVal v_iTaskID As Integer)
        
        ''' <summary>
        ''' The bare v_iTaskID parameter is the wire element name, so it must match the synchronous
        ''' form and the server. The Action must also stay identical to the synchronous
        ''' DeleteCollateParam.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamResponse")>  _
        Function BeginDeleteCollateParam(ByVal v_iTaskID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' There is no return value, but this call must still be made. A fault or transport error
        ''' from the delete is raised here, and without this call the failure goes unobserved.
        ''' </summary>
        Sub EndDeleteCollateParam(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' This takes a DeleteCollateEmailRequest, unlike DeleteCollateParam's bare task id. The
        ''' fault Action ends in DeleteCollateEmailServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCollateEmail(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest) As PelnoVik.RS_RadarReport.DeleteCollateEmailResponse
        
        ''' <summary>
        ''' This is the asynchronous form of DeleteCollateEmail, with the same Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateEmailResponse")>  _
        Function BeginDeleteCollateEmail(ByVal request As PelnoVik.RS_RadarReport.DeleteCollateEmailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns DeleteCollateEmailResponse for the IAsyncResult from
        ''' BeginDeleteCollateEmail.
        ''' </summary>
        Function EndDeleteCollateEmail(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteCollateEmailResponse
        
        ''' <summary>
        ''' This sends an UpdateCollateParamSettingRequest. The name reorders words compared with
        ''' CollateParamUpdateInsert, and the two are separate operations with separate Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest) As PelnoVik.RS_RadarReport.UpdateCollateParamSettingResponse
        
        ''' <summary>
        ''' This shares UpdateCollateParamSetting's Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingResponse")>  _
        Function BeginUpdateCollateParamSetting(ByVal request As PelnoVik.RS_RadarReport.UpdateCollateParamSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields UpdateCollateParamSettingResponse, or throws the fault, timeout or transport
        ''' error from the update.
        ''' </summary>
        Function EndUpdateCollateParamSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateCollateParamSettingResponse
        
        ''' <summary>
        ''' This is request-reply like the rest. The response object is the only place the result
        ''' comes back, and a declared server error arrives as FaultException(Of ServiceFault)
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CollateParamUpdateInsert(ByVal request As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest) As PelnoVik.RS_RadarReport.CollateParamUpdateInsertResponse
        
        ''' <summary>
        ''' This is the asynchronous form of CollateParamUpdateInsert, sending the same request type
        ''' under the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertResponse")>  _
        Function BeginCollateParamUpdateInsert(ByVal request As PelnoVik.RS_RadarReport.CollateParamUpdateInsertRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns CollateParamUpdateInsertResponse, the only place the result of this call
        ''' comes back to the client.
        ''' </summary>
        Function EndCollateParamUpdateInsert(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.CollateParamUpdateInsertResponse
        
        ''' <summary>
        ''' The returned list is whatever the response object carries. An empty result is an
        ''' ordinary reply, not a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserList(ByVal request As PelnoVik.RS_RadarReport.GetUserListRequest) As PelnoVik.RS_RadarReport.GetUserListResponse
        
        ''' <summary>
        ''' This shares GetUserList's Action and takes the same GetUserListRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetUserList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserListResponse")>  _
        Function BeginGetUserList(ByVal request As PelnoVik.RS_RadarReport.GetUserListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetUserListResponse. An empty list and a faulted call are told apart by
        ''' whether this call throws, not by the contents of the response.
        ''' </summary>
        Function EndGetUserList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetUserListResponse
        
        ''' <summary>
        ''' The abbreviation Trn is part of the method, the message types and the Action strings,
        ''' and must stay as written for the server to match the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PortfolioTrnDetails(ByVal request As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest) As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse
        
        ''' <summary>
        ''' This is the asynchronous form of PortfolioTrnDetails, with identical Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse")>  _
        Function BeginPortfolioTrnDetails(ByVal request As PelnoVik.RS_RadarReport.PortfolioTrnDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns PortfolioTrnDetailsResponse for the exchange that BeginPortfolioTrnDetails
        ''' started.
        ''' </summary>
        Function EndPortfolioTrnDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.PortfolioTrnDetailsResponse
        
        ''' <summary>
        ''' Keep the method name, request and response type names and Action exactly as spelled,
        ''' mixed case included. WCF matches the Action as an exact string, so changing the casing
        ''' to match the other names makes the server reject the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest) As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse
        
        ''' <summary>
        ''' The Begin name is Begin followed by the exact mixed-case operation name, and its Action
        ''' repeats that spelling. Both must match the synchronous method for the pair to form one
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepIDResponse")>  _
        Function BeginGetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The End name must be End followed by the same suffix,
        ''' GetaaDORDAVIORptQueryCalsavoByRepID, letter for letter. This call returns that
        ''' operation's response type.
        ''' </summary>
        Function EndGetaaDORDAVIORptQueryCalsavoByRepID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetaaDORDAVIORptQueryCalsavoByRepIDResponse
        
        ''' <summary>
        ''' This sends an InsertReportTableRecordRequest. Its fault Action ends in
        ''' InsertReportTableRecordServiceFaultFault, separate from the wizard-record insert's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportTableRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest) As PelnoVik.RS_RadarReport.InsertReportTableRecordResponse
        
        ''' <summary>
        ''' This shares InsertReportTableRecord's Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportTableRecordResponse")>  _
        Function BeginInsertReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.InsertReportTableRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields InsertReportTableRecordResponse, or throws what the insert raised.
        ''' </summary>
        Function EndInsertReportTableRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InsertReportTableRecordResponse
        
        ''' <summary>
        ''' The strings differ from InsertReportTableRecord's only in the verb. When copying the
        ''' attribute block, change all three strings together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest) As PelnoVik.RS_RadarReport.DeleteReportTableRecordResponse
        
        ''' <summary>
        ''' This is the asynchronous form of DeleteReportTableRecord, with the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordResponse")>  _
        Function BeginDeleteReportTableRecord(ByVal request As PelnoVik.RS_RadarReport.DeleteReportTableRecordRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns DeleteReportTableRecordResponse for the IAsyncResult from
        ''' BeginDeleteReportTableRecord.
        ''' </summary>
        Function EndDeleteReportTableRecord(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.DeleteReportTableRecordResponse
        
        ''' <summary>
        ''' The same reply-size limits apply here: a result larger than the binding's
        ''' MaxReceivedMessageSize is rejected on the client side, not the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportQueryData", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportQueryDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportQueryDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportQueryData(ByVal request As PelnoVik.RS_RadarReport.GetReportQueryDataRequest) As PelnoVik.RS_RadarReport.GetReportQueryDataResponse
        
        ''' <summary>
        ''' This frees the calling thread during a potentially large query. The size check happens
        ''' when the reply is received, and its failure is raised from EndGetReportQueryData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportQueryData", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportQueryDataResponse")>  _
        Function BeginGetReportQueryData(ByVal request As PelnoVik.RS_RadarReport.GetReportQueryDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetReportQueryDataResponse, or the quota, timeout, transport or fault error
        ''' from the exchange.
        ''' </summary>
        Function EndGetReportQueryData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportQueryDataResponse
        
        ''' <summary>
        ''' RepID is spelled as in GetaaDORDAVIORptQueryCalsavoByRepID, with a capital By. The
        ''' Action strings keep that casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportPathByRepID(ByVal request As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest) As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse
        
        ''' <summary>
        ''' This shares GetReportPathByRepID's Action and takes the same request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDResponse")>  _
        Function BeginGetReportPathByRepID(ByVal request As PelnoVik.RS_RadarReport.GetReportPathByRepIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetReportPathByRepIDResponse for the exchange that
        ''' BeginGetReportPathByRepID started.
        ''' </summary>
        Function EndGetReportPathByRepID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReportPathByRepIDResponse
        
        ''' <summary>
        ''' This and GetDxReportTreeListWithPermission are separate wire operations, each with its
        ''' own fault Action. Renaming either method without its Action strings breaks only that
        ''' one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeList", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDxReportTreeList(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest) As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse
        
        ''' <summary>
        ''' This is the asynchronous form of GetDxReportTreeList. Its request type differs from the
        ''' WithPermission variant's, so the compiler catches a call that mixes the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeList", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListResponse")>  _
        Function BeginGetDxReportTreeList(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields GetDxReportTreeListResponse, a different type from
        ''' GetDxReportTreeListWithPermissionResponse.
        ''' </summary>
        Function EndGetDxReportTreeList(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDxReportTreeListResponse
        
        ''' <summary>
        ''' The fault Action is joined across two lines here as well. Both halves together must
        ''' still equal the server's fault action exactly, with no space at the break.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermissionServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDxReportTreeListWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest) As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse
        
        ''' <summary>
        ''' The Action and ReplyAction here are single strings that must equal those on the
        ''' synchronous GetDxReportTreeListWithPermission. Only the fault Action above is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermissionResponse")>  _
        Function BeginGetDxReportTreeListWithPermission(ByVal request As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetDxReportTreeListWithPermissionResponse. The IAsyncResult must come from
        ''' BeginGetDxReportTreeListWithPermission, not from the plain tree list's Begin.
        ''' </summary>
        Function EndGetDxReportTreeListWithPermission(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDxReportTreeListWithPermissionResponse
        
        ''' <summary>
        ''' The fault Action is again split over two lines. The concatenated value, not either half,
        ''' is what WCF compares, so an edit at the break changes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SplitReportPreviewByKeyAndExport", ReplyAction:="http://tempuri.org/IRadarReportService/SplitReportPreviewByKeyAndExportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/SplitReportPreviewByKeyAndExportServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SplitReportPreviewByKeyAndExport(ByVal request As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest) As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse
        
        ''' <summary>
        ''' This shares SplitReportPreviewByKeyAndExport's Action and ReplyAction, written here
        ''' unsplit. Because it exports, it can run long, and the binding's send timeout still
        ''' bounds it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/SplitReportPreviewByKeyAndExport", ReplyAction:="http://tempuri.org/IRadarReportService/SplitReportPreviewByKeyAndExportResponse")>  _
        Function BeginSplitReportPreviewByKeyAndExport(ByVal request As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields SplitReportPreviewByKeyAndExportResponse. A TimeoutException here says only
        ''' that the client stopped waiting; the server may still complete the export.
        ''' </summary>
        Function EndSplitReportPreviewByKeyAndExport(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.SplitReportPreviewByKeyAndExportResponse
        
        ''' <summary>
        ''' The synchronous form below carries the binding's send timeout like every call here. The
        ''' Begin/End pair frees the calling thread but does not extend that limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GenerateDailySchedulerReport", ReplyAction:="http://tempuri.org/IRadarReportService/GenerateDailySchedulerReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IRadarReportService/GenerateDailySchedulerReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateDailySchedulerReport(ByVal request As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest) As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse
        
        ''' <summary>
        ''' This sends GenerateDailySchedulerReportRequest under the synchronous Action. The
        ''' callback may run on a worker thread, so results shown in a UI must be marshalled back to
        ''' the UI thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IRadarReportService/GenerateDailySchedulerReport", ReplyAction:="http://tempuri.org/IRadarReportService/GenerateDailySchedulerReportResponse")>  _
        Function BeginGenerateDailySchedulerReport(ByVal request As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GenerateDailySchedulerReportResponse, or throws the fault, timeout or
        ''' transport error from the generation request.
        ''' </summary>
        Function EndGenerateDailySchedulerReport(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GenerateDailySchedulerReportResponse
        
    End Interface
    
End Namespace
