' Declares the service contract a WCF client uses to call a remote SOAP service. Each method is
' bound to a fixed request Action URI and a matching ReplyAction, so a channel built on this
' interface turns each call into one request message and waits for the reply. Message bodies and
' declared faults are serialized with XmlSerializer rather than the data contract serializer.
' Every operation declares the same ServiceFault detail type, so failures the service reports that
' way reach the caller the same way whichever operation failed.
Namespace RS_OmgeoAdapter
    
    ''' <summary>
    ''' ConfigurationName is the value that endpoint configuration must give in its contract setting
    ''' to bind an endpoint to this interface. If it is changed here and not in configuration,
    ''' creating a channel fails because no endpoint matches the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_OmgeoAdapter.ICommonService")>  _
    Public Interface ICommonService
        
        ''' <summary>
        ''' WCF routes messages by Action, so Action and ReplyAction must match the service's
        ''' strings character for character. With a mismatch the service does not dispatch the
        ''' request, or the client rejects the reply. Each Function operation takes one request
        ''' object and returns one response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/RunQueryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunQuery(ByVal request As PelnoVik.RS_OmgeoAdapter.RunQueryRequest) As PelnoVik.RS_OmgeoAdapter.RunQueryResponse
        
        ''' <summary>
        ''' If the service returns a fault whose detail element is named ServiceFault in the
        ''' declared data contract namespace, the client throws FaultException(Of ServiceFault)
        ''' carrying the deserialized detail. A fault with any other name or namespace arrives as a
        ''' plain FaultException, so callers that catch only the typed form will miss it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/RunActionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunAction(ByVal request As PelnoVik.RS_OmgeoAdapter.RunActionRequest) As PelnoVik.RS_OmgeoAdapter.RunActionResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer read the ServiceFault detail as well as the
        ''' body. Without it, the fault detail would go through the data contract serializer while
        ''' the body still used XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GetStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetString(ByVal request As PelnoVik.RS_OmgeoAdapter.GetStringRequest) As PelnoVik.RS_OmgeoAdapter.GetStringResponse
        
        ''' <summary>
        ''' Each fault Action is the operation name followed by ServiceFaultFault, so it differs per
        ''' operation. A new operation copied from this block needs every Action string renamed. Two
        ''' operations in one contract with the same Action make WCF reject the contract when the
        ''' channel is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteSPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteSP(ByVal request As PelnoVik.RS_OmgeoAdapter.ExecuteSPRequest) As PelnoVik.RS_OmgeoAdapter.ExecuteSPResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/AuditLogManualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AuditLogManual(ByVal request As PelnoVik.RS_OmgeoAdapter.AuditLogManualRequest) As PelnoVik.RS_OmgeoAdapter.AuditLogManualResponse
        
        ''' <summary>
        ''' The fault Action is written as two literals joined with &amp;, which only wraps a long
        ''' line. The joined value is one constant and must still equal, in full, the Action the
        ''' service uses for this fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuditLogLastBloombergImport(ByVal request As PelnoVik.RS_OmgeoAdapter.GetAuditLogLastBloombergImportRequest) As PelnoVik.RS_OmgeoAdapter.GetAuditLogLastBloombergImportResponse
        
        ''' <summary>
        ''' This fault Action is also split across two literals. Only the joined string counts, so
        ''' an edit to either half changes the Action the client expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOS", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastAladdinExportPOSServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuditLogLastAladdinExportPOS(ByVal request As PelnoVik.RS_OmgeoAdapter.GetAuditLogLastAladdinExportPOSRequest) As PelnoVik.RS_OmgeoAdapter.GetAuditLogLastAladdinExportPOSResponse
        
        ''' <summary>
        ''' As with the other Function operations, the response object is returned only after the
        ''' full reply message has arrived and been deserialized. A ServiceFault reply never
        ''' produces a response object and is thrown instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AddProcessLog", ReplyAction:="http://tempuri.org/ICommonService/AddProcessLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/AddProcessLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddProcessLog(ByVal request As PelnoVik.RS_OmgeoAdapter.AddProcessLogRequest) As PelnoVik.RS_OmgeoAdapter.AddProcessLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateBPAM_IncFile(ByVal request As PelnoVik.RS_OmgeoAdapter.GenerateBPAM_IncFileRequest) As PelnoVik.RS_OmgeoAdapter.GenerateBPAM_IncFileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNAV_IncFile(ByVal request As PelnoVik.RS_OmgeoAdapter.GenerateNAV_IncFileRequest) As PelnoVik.RS_OmgeoAdapter.GenerateNAV_IncFileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateINJWTD_IncFile(ByVal request As PelnoVik.RS_OmgeoAdapter.GenerateINJWTD_IncFileRequest) As PelnoVik.RS_OmgeoAdapter.GenerateINJWTD_IncFileResponse
        
        ''' <summary>
        ''' The request object is serialized by XmlSerializer, so its public members and any XML
        ''' attributes on them decide the element names and order the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ImportTranXMLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTranXML(ByVal request As PelnoVik.RS_OmgeoAdapter.ImportTranXMLRequest) As PelnoVik.RS_OmgeoAdapter.ImportTranXMLResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateConsolidatedZALRORENFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateConsolidatedZALRORENFile(ByVal request As PelnoVik.RS_OmgeoAdapter.GenerateConsolidatedZALRORENFileRequest) As PelnoVik.RS_OmgeoAdapter.GenerateConsolidatedZALRORENFileResponse
        
        ''' <summary>
        ''' Another fault Action split in two. The break falls inside the word Fault, which does not
        ''' change the joined value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoIntBloombergAIMTrnByDate(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoIntBloombergAIMTrnByDateRequest) As PelnoVik.RS_OmgeoAdapter.GetFoIntBloombergAIMTrnByDateResponse
        
        ''' <summary>
        ''' Unlike the Function operations, this takes a bare Boolean rather than a request object.
        ''' Under XmlSerializer it is written as an element named after v_bCleanTable inside the
        ''' operation wrapper, so renaming the parameter changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportXenosStatic", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosStaticResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosStaticServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean)
        
        ''' <summary>
        ''' These Sub operations return nothing, but they set a ReplyAction and are not marked
        ''' IsOneWay. The caller therefore blocks until an empty reply arrives, and can still
        ''' receive a ServiceFault. As one-way calls they would return at once, and service errors
        ''' would no longer reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportXenosCycle1", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosCycle1Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosCycle1ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ImportXenosCycle1()
        
        ''' <summary>
        ''' No parameters are sent, so the request body holds only the empty operation wrapper, and
        ''' the service decides entirely on its own side what to process.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportXenosCycle2", ReplyAction:="http://tempuri.org/ICommonService/ImportXenosCycle2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ImportXenosCycle2ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ImportXenosCycle2()
        
        ''' <summary>
        ''' The call blocks until the service replies. If work on the service side runs longer than
        ''' the client binding's send timeout, the call throws TimeoutException, even though the
        ''' service may still finish the work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteXenosImport", ReplyAction:="http://tempuri.org/ICommonService/ExecuteXenosImportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteXenosImportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ExecuteXenosImport()
        
        ''' <summary>
        ''' The same blocking and fault rules as the other Sub operations apply. A failure surfaces
        ''' as an exception here, not as a return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteCommonProcessing", ReplyAction:="http://tempuri.org/ICommonService/ExecuteCommonProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteCommonProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ExecuteCommonProcessing()
        
        ''' <summary>
        ''' The fault Action is split into two literals here too. The concatenation is a
        ''' compile-time constant, and the joined text must equal what the service emits for this
        ''' operation's fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFile", ReplyAction:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/ProcessBloombergAIMUploadFileServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessBloombergAIMUploadFile(ByVal request As PelnoVik.RS_OmgeoAdapter.ProcessBloombergAIMUploadFileRequest) As PelnoVik.RS_OmgeoAdapter.ProcessBloombergAIMUploadFileResponse
        
        ''' <summary>
        ''' The fault Action is split into two literals again, and the request and response types
        ''' follow the same one-object-in, one-object-out pattern as every Function operation in the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_OmgeoAdapter.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateAladdinDailyPositionFileServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateAladdinDailyPositionFile(ByVal request As PelnoVik.RS_OmgeoAdapter.GenerateAladdinDailyPositionFileRequest) As PelnoVik.RS_OmgeoAdapter.GenerateAladdinDailyPositionFileResponse
        
    End Interface
    
End Namespace
