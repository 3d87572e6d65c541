' Declares the WCF service contract through which a caller reaches a remote common service for
' queries, actions, stored-procedure runs, audit and process logging, file generation and data
' imports. Most operations take a single request message type and return a matching response type,
' so their inputs and outputs travel inside wrapper objects rather than as loose parameters. Four
' operations are instead Subs that take plain parameters or none. Every operation uses
' XmlSerializer formatting with fault support and declares ServiceFault as its typed fault, so a
' server-side error reaches the caller as a FaultException of ServiceFault rather than a generic
' fault. The contract holds no state of its own, and it sets no order in which calls must be made.
Imports System.ServiceModel

Namespace RS_Common

''' <summary>
''' ConfigurationName is the key that endpoint configuration uses to find this contract. The .NET
''' interface or namespace can be renamed without touching configuration, but changing this string
''' requires the matching contract entry in configuration to change too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 ServiceContract(ConfigurationName:="RS_Common.ICommonService")> _
Public Interface ICommonService

    ''' <summary>
    ''' The Action and ReplyAction strings are the SOAP action headers the service dispatches on, so
    ''' they must match the service side exactly or the call is rejected. The fault Namespace must
    ''' also equal the namespace the service uses when it writes ServiceFault; otherwise the detail
    ''' cannot be read as the typed fault.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/RunQueryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function RunQuery(ByVal request As RunQueryRequest) As RunQueryResponse

    ''' <summary>
    ''' Request and response are wrapper types, so adding a field means changing the wrapper class
    ''' rather than this signature. Each side must still agree on the XML shape that XmlSerializer
    ''' produces for those wrappers.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/RunActionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function RunAction(ByVal request As RunActionRequest) As RunActionResponse

    ''' <summary>
    ''' SupportFaults:=True makes XmlSerializer, rather than the data contract serializer, handle
    ''' the ServiceFault detail. This keeps faults consistent with how the message bodies themselves
    ''' are serialized.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GetString(ByVal request As GetStringRequest) As GetStringResponse

    ''' <summary>
    ''' Stored-procedure execution is forwarded to the service as a request object. Which procedure
    ''' runs and with what arguments is decided entirely by the fields the caller places in
    ''' ExecuteSPRequest.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteSPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function ExecuteSP(ByVal request As ExecuteSPRequest) As ExecuteSPResponse

    ''' <summary>
    ''' Each operation has its own fault Action string, built from the operation name plus a fault
    ''' suffix. Copying an attribute to create a new operation without editing these strings leaves
    ''' two operations sharing one fault action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/AuditLogManualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function AuditLogManual(ByVal request As AuditLogManualRequest) As AuditLogManualResponse

    ''' <summary>
    ''' Three operations, starting here, share one pattern: each reads the latest audit-log entry
    ''' for a particular feed through its own request and response pair. None of them shares a
    ''' message type with another operation.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GetAuditLogLastBloombergImport(ByVal request As GetAuditLogLastBloombergImportRequest) As GetAuditLogLastBloombergImportResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOS", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOSResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GetAuditLogLastAladdinExportPOS(ByVal request As GetAuditLogLastAladdinExportPOSRequest) As GetAuditLogLastAladdinExportPOSResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GetAuditLogLastCyberBOS", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastCyberBOSResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastCyberBOSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GetAuditLogLastCyberBOS(ByVal request As GetAuditLogLastCyberBOSRequest) As GetAuditLogLastCyberBOSResponse

    ''' <summary>
    ''' Process logging uses the same request-reply pattern as every other operation here. The
    ''' caller waits for the service's reply, and a failure surfaces as a ServiceFault.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/AddProcessLog", ReplyAction:="http://tempuri.org/ICommonService/AddProcessLogResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/AddProcessLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function AddProcessLog(ByVal request As AddProcessLogRequest) As AddProcessLogResponse

    ''' <summary>
    ''' The file-generation operations that follow each have their own request type. Any output file
    ''' or location is determined by the service from the request contents, not by this contract.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GenerateBPAM_IncFile(ByVal request As GenerateBPAM_IncFileRequest) As GenerateBPAM_IncFileResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GenerateNAV_IncFile(ByVal request As GenerateNAV_IncFileRequest) As GenerateNAV_IncFileResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GenerateINJWTD_IncFile(ByVal request As GenerateINJWTD_IncFileRequest) As GenerateINJWTD_IncFileResponse

    ''' <summary>
    ''' Transaction XML is imported through the request wrapper, so the payload size is bounded by
    ''' the binding's message size limits set in configuration.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ImportTranXMLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function ImportTranXML(ByVal request As ImportTranXMLRequest) As ImportTranXMLResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GenerateConsolidatedZALRORENFile(ByVal request As GenerateConsolidatedZALRORENFileRequest) As GenerateConsolidatedZALRORENFileResponse

    <OperationContract(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GetFoIntBloombergAIMTrnByDate(ByVal request As GetFoIntBloombergAIMTrnByDateRequest) As GetFoIntBloombergAIMTrnByDateResponse

    ''' <summary>
    ''' Although this is a Sub, it declares a ReplyAction and is not marked one-way. The caller
    ''' therefore blocks until the service finishes, and faults still propagate. The Boolean flag is
    ''' passed through as-is, and its effect is decided by the service.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ImportXenosStatic", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosStaticResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosStaticServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean)

    ''' <summary>
    ''' Like the other parameterless Subs, this operation sends an empty body and receives an empty
    ''' reply. Its only observable results are completing normally or raising a ServiceFault.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ImportXenosCycle1", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosCycle1Response"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosCycle1ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Sub ImportXenosCycle1()

    ''' <summary>
    ''' This is a separate operation from the first cycle import, with its own action strings.
    ''' Whether the two must be called in a certain order is not enforced by this contract.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ImportXenosCycle2", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosCycle2Response"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosCycle2ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Sub ImportXenosCycle2()

    ''' <summary>
    ''' Uses the same request-response wrapper pattern as the query operations. Any file content or
    ''' file reference must travel inside ProcessBloombergAIMUploadFileRequest.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFile", ReplyAction:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function ProcessBloombergAIMUploadFile(ByVal request As ProcessBloombergAIMUploadFileRequest) As ProcessBloombergAIMUploadFileResponse

    ''' <summary>
    ''' Daily position file generation returns a response wrapper, which gives the service a place
    ''' to report results. This differs from the Sub operations, which return nothing beyond success
    ''' or fault.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFileResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Function GenerateAladdinDailyPositionFile(ByVal request As GenerateAladdinDailyPositionFileRequest) As GenerateAladdinDailyPositionFileResponse

    ''' <summary>
    ''' The business date is sent as a full Date value, including its time part, through
    ''' XmlSerializer. Any trimming to a calendar day is up to the service, so callers that want a
    ''' clean date should pass a value whose time is midnight.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/ICommonService/GenerateCyberbosDebitCreditNote", ReplyAction:="http://tempuri.org/ICommonService/GenerateCyberbosDebitCreditNoteResponse"), XmlSerializerFormat(SupportFaults:=True), FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateCyberbosDebitCreditNoteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")> _
    Sub GenerateCyberbosDebitCreditNote(ByVal v_dtBizDate As Date)

End Interface

End Namespace
