Option Strict On
Option Explicit On

Imports System
Imports System.Data


Namespace RS_Security
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Security.ICommonService)
        Implements PelnoVik.RS_Security.ICommonService
        
        ''' <summary>
        ''' Uses the single client endpoint in the configuration whose contract is ICommonService.
        ''' ClientBase throws if the configuration has none or several such endpoints.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by its name attribute, for configurations that have several
        ''' endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but overrides its address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload, but the address is supplied as an EndpointAddress, so
        ''' identity or headers can travel with it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, without reading any endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member under a different name and marks it Advanced so editors
        ''' may hide it. This lets the public RunQuery below take plain arguments, while this member
        ''' only forwards the wrapped request over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Security_ICommonService_RunQuery(ByVal request As PelnoVik.RS_Security.RunQueryRequest) As PelnoVik.RS_Security.RunQueryResponse Implements PelnoVik.RS_Security.ICommonService.RunQuery
            ' Channel is created and opened on first use. Once it is faulted, for example after a
            ' communication error, every later call through this client throws, so callers must
            ' create a new client.
            Return MyBase.Channel.RunQuery(request)
        End Function
        
        ''' <summary>
        ''' Wraps the SQL text in a request message, sends it and unwraps the DataSet result. A
        ''' Nothing result from the service is returned as Nothing.
        ''' </summary>
        Public Function RunQuery(ByVal SQL As String) As System.Data.DataSet
            Dim inValue As PelnoVik.RS_Security.RunQueryRequest = New PelnoVik.RS_Security.RunQueryRequest()
            inValue.SQL = SQL
            ' The cast to the interface is needed because the implementing method has a different
            ' name; calling through ICommonService reaches it regardless of that name.
            Dim retVal As PelnoVik.RS_Security.RunQueryResponse = CType(Me,PelnoVik.RS_Security.ICommonService).RunQuery(inValue)
            Return retVal.RunQueryResult
        End Function
        
        ''' <summary>
        ''' This interface implementation shares the name RunAction and is told apart from the
        ''' public overload only by its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RunAction(ByVal request As PelnoVik.RS_Security.RunActionRequest) As PelnoVik.RS_Security.RunActionResponse Implements PelnoVik.RS_Security.ICommonService.RunAction
            Return MyBase.Channel.RunAction(request)
        End Function
        
        ''' <summary>
        ''' Sends the SQL together with the caller's current message. Whatever message the response
        ''' holds then replaces the caller's variable, even an empty one, so the old value never
        ''' survives a completed call.
        ''' </summary>
        Public Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String)
            Dim inValue As PelnoVik.RS_Security.RunActionRequest = New PelnoVik.RS_Security.RunActionRequest()
            inValue.SQL = SQL
            inValue.r_ErrMsg = r_ErrMsg
            Dim retVal As PelnoVik.RS_Security.RunActionResponse = CType(Me,PelnoVik.RS_Security.ICommonService).RunAction(inValue)
            ' Because this assignment comes after the call, an exception during the call leaves
            ' r_ErrMsg unchanged.
            r_ErrMsg = retVal.r_ErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Security_ICommonService_GetString(ByVal request As PelnoVik.RS_Security.GetStringRequest) As PelnoVik.RS_Security.GetStringResponse Implements PelnoVik.RS_Security.ICommonService.GetString
            Return MyBase.Channel.GetString(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's string result for the given connect value, unwrapped from its
        ''' response message.
        ''' </summary>
        Public Function GetString(ByVal connect As String) As String
            Dim inValue As PelnoVik.RS_Security.GetStringRequest = New PelnoVik.RS_Security.GetStringRequest()
            inValue.connect = connect
            Dim retVal As PelnoVik.RS_Security.GetStringResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GetString(inValue)
            Return retVal.GetStringResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ExecuteSP(ByVal request As PelnoVik.RS_Security.ExecuteSPRequest) As PelnoVik.RS_Security.ExecuteSPResponse Implements PelnoVik.RS_Security.ICommonService.ExecuteSP
            Return MyBase.Channel.ExecuteSP(request)
        End Function
        
        ''' <summary>
        ''' Puts the stored procedure name and the string array into the request as given, and
        ''' returns the DataSet from the reply without checks.
        ''' </summary>
        Public Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Data.DataSet
            Dim inValue As PelnoVik.RS_Security.ExecuteSPRequest = New PelnoVik.RS_Security.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            Dim retVal As PelnoVik.RS_Security.ExecuteSPResponse = CType(Me,PelnoVik.RS_Security.ICommonService).ExecuteSP(inValue)
            Return retVal.ExecuteSPResult
        End Function
        
        ''' <summary>
        ''' The public wrapper below discards this response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AuditLogManual(ByVal request As PelnoVik.RS_Security.AuditLogManualRequest) As PelnoVik.RS_Security.AuditLogManualResponse Implements PelnoVik.RS_Security.ICommonService.AuditLogManual
            Return MyBase.Channel.AuditLogManual(request)
        End Function
        
        ''' <summary>
        ''' Sends the four audit values in one request and ignores the response, so a caller learns
        ''' of a failure only through an exception.
        ''' </summary>
        Public Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
            Dim inValue As PelnoVik.RS_Security.AuditLogManualRequest = New PelnoVik.RS_Security.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            ' The call goes through the interface so that the request-taking overload runs rather
            ' than this Sub.
            CType(Me,PelnoVik.RS_Security.ICommonService).AuditLogManual(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAuditLogLastBloombergImport(ByVal request As PelnoVik.RS_Security.GetAuditLogLastBloombergImportRequest) As PelnoVik.RS_Security.GetAuditLogLastBloombergImportResponse Implements PelnoVik.RS_Security.ICommonService.GetAuditLogLastBloombergImport
            Return MyBase.Channel.GetAuditLogLastBloombergImport(request)
        End Function
        
        ''' <summary>
        ''' Sends the product type and start date, and returns the typed aaDORDAVIOAuditLog table
        ''' from the response, so callers get typed rows rather than a plain DataTable.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Security.GetAuditLogLastBloombergImportRequest = New PelnoVik.RS_Security.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_Security.GetAuditLogLastBloombergImportResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GetAuditLogLastBloombergImport(inValue)
            Return retVal.GetAuditLogLastBloombergImportResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Security_ICommonService_GetAuditLogLastAladdinExportPOS(ByVal request As PelnoVik.RS_Security.GetAuditLogLastAladdinExportPOSRequest) As PelnoVik.RS_Security.GetAuditLogLastAladdinExportPOSResponse Implements PelnoVik.RS_Security.ICommonService.GetAuditLogLastAladdinExportPOS
            Return MyBase.Channel.GetAuditLogLastAladdinExportPOS(request)
        End Function
        
        ''' <summary>
        ''' Works like the previous lookup but puts only a start date in the request, and returns
        ''' the same typed table type.
        ''' </summary>
        Public Function GetAuditLogLastAladdinExportPOS(ByVal v_dtStartDate As Date) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Security.GetAuditLogLastAladdinExportPOSRequest = New PelnoVik.RS_Security.GetAuditLogLastAladdinExportPOSRequest()
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_Security.GetAuditLogLastAladdinExportPOSResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GetAuditLogLastAladdinExportPOS(inValue)
            Return retVal.GetAuditLogLastAladdinExportPOSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddProcessLog(ByVal request As PelnoVik.RS_Security.AddProcessLogRequest) As PelnoVik.RS_Security.AddProcessLogResponse Implements PelnoVik.RS_Security.ICommonService.AddProcessLog
            Return MyBase.Channel.AddProcessLog(request)
        End Function
        
        ''' <summary>
        ''' Sends four log values in one request and drops the response, as AuditLogManual does.
        ''' </summary>
        Public Sub AddProcessLog(ByVal v_sSource As String, ByVal v_iType As Integer, ByVal v_sDescription As String, ByVal v_sProcessID As String)
            Dim inValue As PelnoVik.RS_Security.AddProcessLogRequest = New PelnoVik.RS_Security.AddProcessLogRequest()
            inValue.v_sSource = v_sSource
            inValue.v_iType = v_iType
            inValue.v_sDescription = v_sDescription
            inValue.v_sProcessID = v_sProcessID
            ' Dispatched through the interface so that the request-taking AddProcessLog overload
            ' is chosen, not this Sub.
            CType(Me,PelnoVik.RS_Security.ICommonService).AddProcessLog(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Security_ICommonService_GenerateBPAM_IncFile(ByVal request As PelnoVik.RS_Security.GenerateBPAM_IncFileRequest) As PelnoVik.RS_Security.GenerateBPAM_IncFileResponse Implements PelnoVik.RS_Security.ICommonService.GenerateBPAM_IncFile
            Return MyBase.Channel.GenerateBPAM_IncFile(request)
        End Function
        
        ''' <summary>
        ''' The ByRef parameter goes both ways: the current message is sent and then replaced by the
        ''' response's. The Boolean result is returned separately, so callers should read both.
        ''' </summary>
        Public Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.GenerateBPAM_IncFileRequest = New PelnoVik.RS_Security.GenerateBPAM_IncFileRequest()
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Security.GenerateBPAM_IncFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GenerateBPAM_IncFile(inValue)
            ' The message is written back before the result is returned, so it is set even when
            ' the result is False; if the call throws, neither is set.
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateBPAM_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateNAV_IncFile(ByVal request As PelnoVik.RS_Security.GenerateNAV_IncFileRequest) As PelnoVik.RS_Security.GenerateNAV_IncFileResponse Implements PelnoVik.RS_Security.ICommonService.GenerateNAV_IncFile
            Return MyBase.Channel.GenerateNAV_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the business date together with the message. On return, the message variable is
        ''' overwritten from the response before the Boolean is returned.
        ''' </summary>
        Public Function GenerateNAV_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.GenerateNAV_IncFileRequest = New PelnoVik.RS_Security.GenerateNAV_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Security.GenerateNAV_IncFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GenerateNAV_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateNAV_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateINJWTD_IncFile(ByVal request As PelnoVik.RS_Security.GenerateINJWTD_IncFileRequest) As PelnoVik.RS_Security.GenerateINJWTD_IncFileResponse Implements PelnoVik.RS_Security.ICommonService.GenerateINJWTD_IncFile
            Return MyBase.Channel.GenerateINJWTD_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Uses the same round trip as GenerateNAV_IncFile: the date and message go out, and the
        ''' message and Boolean come back.
        ''' </summary>
        Public Function GenerateINJWTD_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.GenerateINJWTD_IncFileRequest = New PelnoVik.RS_Security.GenerateINJWTD_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Security.GenerateINJWTD_IncFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GenerateINJWTD_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateINJWTD_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportTranXML(ByVal request As PelnoVik.RS_Security.ImportTranXMLRequest) As PelnoVik.RS_Security.ImportTranXMLResponse Implements PelnoVik.RS_Security.ICommonService.ImportTranXML
            Return MyBase.Channel.ImportTranXML(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is ByRef and is replaced by the response's value, so the caller's variable
        ''' changes after every completed call.
        ''' </summary>
        Public Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.ImportTranXMLRequest = New PelnoVik.RS_Security.ImportTranXMLRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_Security.ImportTranXMLResponse = CType(Me,PelnoVik.RS_Security.ICommonService).ImportTranXML(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.ImportTranXMLResult
        End Function
        
        ''' <summary>
        ''' This forwarding member keeps the operation's own name, and the public wrapper overloads
        ''' it by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateConsolidatedZALRORENFile(ByVal request As PelnoVik.RS_Security.GenerateConsolidatedZALRORENFileRequest) As PelnoVik.RS_Security.GenerateConsolidatedZALRORENFileResponse Implements PelnoVik.RS_Security.ICommonService.GenerateConsolidatedZALRORENFile
            Return MyBase.Channel.GenerateConsolidatedZALRORENFile(request)
        End Function
        
        ''' <summary>
        ''' The date and message go out, and the message and Boolean come back. The message is
        ''' assigned before returning, so it is set even when the result is False.
        ''' </summary>
        Public Function GenerateConsolidatedZALRORENFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.GenerateConsolidatedZALRORENFileRequest = New PelnoVik.RS_Security.GenerateConsolidatedZALRORENFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Security.GenerateConsolidatedZALRORENFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GenerateConsolidatedZALRORENFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateConsolidatedZALRORENFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Security_ICommonService_GetFoIntBloombergAIMTrnByDate(ByVal request As PelnoVik.RS_Security.GetFoIntBloombergAIMTrnByDateRequest) As PelnoVik.RS_Security.GetFoIntBloombergAIMTrnByDateResponse Implements PelnoVik.RS_Security.ICommonService.GetFoIntBloombergAIMTrnByDate
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed FoIntBloombergAIMTrn table of DsProGenFo for the given business date,
        ''' taken directly from the response.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As DsProGenFo.FoIntBloombergAIMTrnDataTable
            Dim inValue As PelnoVik.RS_Security.GetFoIntBloombergAIMTrnByDateRequest = New PelnoVik.RS_Security.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_Security.GetFoIntBloombergAIMTrnByDateResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GetFoIntBloombergAIMTrnByDate(inValue)
            Return retVal.GetFoIntBloombergAIMTrnByDateResult
        End Function
        
        ''' <summary>
        ''' This operation takes its argument directly rather than through a request message. The
        ''' interface member is therefore implemented publicly and calls the channel without any
        ''' wrapping.
        ''' </summary>
        Public Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean) Implements PelnoVik.RS_Security.ICommonService.ImportXenosStatic
            MyBase.Channel.ImportXenosStatic(v_bCleanTable)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns nothing, so errors come back only as exceptions from the
        ''' channel.
        ''' </summary>
        Public Sub ImportXenosCycle1() Implements PelnoVik.RS_Security.ICommonService.ImportXenosCycle1
            MyBase.Channel.ImportXenosCycle1
        End Sub
        
        ''' <summary>
        ''' Has the same shape as ImportXenosCycle1; the two are separate operations, and this
        ''' client enforces no order between them.
        ''' </summary>
        Public Sub ImportXenosCycle2() Implements PelnoVik.RS_Security.ICommonService.ImportXenosCycle2
            MyBase.Channel.ImportXenosCycle2
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessBloombergAIMUploadFile(ByVal request As PelnoVik.RS_Security.ProcessBloombergAIMUploadFileRequest) As PelnoVik.RS_Security.ProcessBloombergAIMUploadFileResponse Implements PelnoVik.RS_Security.ICommonService.ProcessBloombergAIMUploadFile
            Return MyBase.Channel.ProcessBloombergAIMUploadFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the file name as given, and replaces r_sMsg with the response's message before
        ''' returning the Boolean outcome.
        ''' </summary>
        Public Function ProcessBloombergAIMUploadFile(ByVal v_sFileName As String, ByRef r_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.ProcessBloombergAIMUploadFileRequest = New PelnoVik.RS_Security.ProcessBloombergAIMUploadFileRequest()
            inValue.v_sFileName = v_sFileName
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_Security.ProcessBloombergAIMUploadFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).ProcessBloombergAIMUploadFile(inValue)
            r_sMsg = retVal.r_sMsg
            Return retVal.ProcessBloombergAIMUploadFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateAladdinDailyPositionFile(ByVal request As PelnoVik.RS_Security.GenerateAladdinDailyPositionFileRequest) As PelnoVik.RS_Security.GenerateAladdinDailyPositionFileResponse Implements PelnoVik.RS_Security.ICommonService.GenerateAladdinDailyPositionFile
            Return MyBase.Channel.GenerateAladdinDailyPositionFile(request)
        End Function
        
        ''' <summary>
        ''' Follows the same date-plus-message round trip as the other Generate members; the
        ''' returned Boolean and r_sErrMsg both come from the single response.
        ''' </summary>
        Public Function GenerateAladdinDailyPositionFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Security.GenerateAladdinDailyPositionFileRequest = New PelnoVik.RS_Security.GenerateAladdinDailyPositionFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Security.GenerateAladdinDailyPositionFileResponse = CType(Me,PelnoVik.RS_Security.ICommonService).GenerateAladdinDailyPositionFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateAladdinDailyPositionFileResult
        End Function
    End Class
End Namespace
