Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Common
    
    ''' <summary>
    ''' Proxy for the common service contract, built on WCF's ClientBase; every call goes out
    ''' through the inherited Channel property. Most operations have two members. One is an
    ''' interface implementation that forwards a whole request message. The other is a public
    ''' wrapper that packs plain arguments into that message and unpacks the reply. One instance
    ''' owns one channel, so a client that has faulted or been closed cannot carry further calls and
    ''' must be replaced by a new instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Common.ICommonService)
        Implements PelnoVik.RS_Common.ICommonService
        
        ''' <summary>
        ''' Takes binding and address from the endpoint for this contract in the application
        ''' configuration; construction throws if no matching endpoint element exists, or if more
        ''' than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration endpoint element whose name matches, taking both binding and
        ''' address from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration endpoint, but the address
        ''' given as a URI string replaces the one in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress object can also carry identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration section is read; the binding
        ''' must match what the service exposes at that address, or calls fail at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface-facing form of each operation: it hands the request message straight to the
        ''' channel and returns the reply message untouched. The public wrappers reach it through a
        ''' cast to the interface, not by its name, so this member's name can differ from the
        ''' contract member it implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_RunQuery(ByVal request As PelnoVik.RS_Common.RunQueryRequest) As PelnoVik.RS_Common.RunQueryResponse Implements PelnoVik.RS_Common.ICommonService.RunQuery
            Return MyBase.Channel.RunQuery(request)
        End Function
        
        ''' <summary>
        ''' Sends the SQL text exactly as given and returns the DataSet carried in the reply. No
        ''' exception is caught here, so service faults and transport errors reach the caller
        ''' unchanged.
        ''' </summary>
        Public Function RunQuery(ByVal SQL As String) As System.Data.DataSet
            Dim inValue As PelnoVik.RS_Common.RunQueryRequest = New PelnoVik.RS_Common.RunQueryRequest()
            inValue.SQL = SQL
            ' Casting Me to the interface routes the call through the interface implementation
            ' above, which is the only code that touches the channel.
            Dim retVal As PelnoVik.RS_Common.RunQueryResponse = CType(Me,PelnoVik.RS_Common.ICommonService).RunQuery(inValue)
            ' The DataSet is returned as deserialized from the reply, with no null check or copy
            ' made here.
            Return retVal.RunQueryResult
        End Function
        
        ''' <summary>
        ''' Shares its name with the Sub below and is told apart only by its parameter list; callers
        ''' that already hold a request object can use this overload directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RunAction(ByVal request As PelnoVik.RS_Common.RunActionRequest) As PelnoVik.RS_Common.RunActionResponse Implements PelnoVik.RS_Common.ICommonService.RunAction
            Return MyBase.Channel.RunAction(request)
        End Function
        
        ''' <summary>
        ''' The error message makes a round trip: the caller's current value is copied into the
        ''' request, and once the reply arrives the variable is overwritten with the value the
        ''' service sent back. Read it only after the call; whatever it held before is replaced.
        ''' </summary>
        Public Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String)
            Dim inValue As PelnoVik.RS_Common.RunActionRequest = New PelnoVik.RS_Common.RunActionRequest()
            inValue.SQL = SQL
            inValue.r_ErrMsg = r_ErrMsg
            Dim retVal As PelnoVik.RS_Common.RunActionResponse = CType(Me,PelnoVik.RS_Common.ICommonService).RunAction(inValue)
            ' Runs only if the call returned normally; if the call throws, the caller's variable
            ' keeps its old value.
            r_ErrMsg = retVal.r_ErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_GetString(ByVal request As PelnoVik.RS_Common.GetStringRequest) As PelnoVik.RS_Common.GetStringResponse Implements PelnoVik.RS_Common.ICommonService.GetString
            Return MyBase.Channel.GetString(request)
        End Function
        
        ''' <summary>
        ''' Sends one string in the request and returns the single string result from the reply,
        ''' unchanged.
        ''' </summary>
        Public Function GetString(ByVal connect As String) As String
            Dim inValue As PelnoVik.RS_Common.GetStringRequest = New PelnoVik.RS_Common.GetStringRequest()
            inValue.connect = connect
            Dim retVal As PelnoVik.RS_Common.GetStringResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GetString(inValue)
            Return retVal.GetStringResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ExecuteSP(ByVal request As PelnoVik.RS_Common.ExecuteSPRequest) As PelnoVik.RS_Common.ExecuteSPResponse Implements PelnoVik.RS_Common.ICommonService.ExecuteSP
            Return MyBase.Channel.ExecuteSP(request)
        End Function
        
        ''' <summary>
        ''' Procedure name and argument array travel together in one request. The array goes into
        ''' the request as given, so the element order and count are exactly what the caller built;
        ''' the DataSet from the reply is returned as is.
        ''' </summary>
        Public Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Data.DataSet
            Dim inValue As PelnoVik.RS_Common.ExecuteSPRequest = New PelnoVik.RS_Common.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            Dim retVal As PelnoVik.RS_Common.ExecuteSPResponse = CType(Me,PelnoVik.RS_Common.ICommonService).ExecuteSP(inValue)
            Return retVal.ExecuteSPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AuditLogManual(ByVal request As PelnoVik.RS_Common.AuditLogManualRequest) As PelnoVik.RS_Common.AuditLogManualResponse Implements PelnoVik.RS_Common.ICommonService.AuditLogManual
            Return MyBase.Channel.AuditLogManual(request)
        End Function
        
        ''' <summary>
        ''' The six strings map one-for-one onto request fields of the same names. Nothing from the
        ''' reply is handed back to the caller, so a failed call shows up only as an exception.
        ''' </summary>
        Public Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal v_Username As String, ByVal v_IDAddress As String)
            Dim inValue As PelnoVik.RS_Common.AuditLogManualRequest = New PelnoVik.RS_Common.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            inValue.v_Username = v_Username
            inValue.v_IDAddress = v_IDAddress
            Dim retVal As PelnoVik.RS_Common.AuditLogManualResponse = CType(Me,PelnoVik.RS_Common.ICommonService).AuditLogManual(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAuditLogLastBloombergImport(ByVal request As PelnoVik.RS_Common.GetAuditLogLastBloombergImportRequest) As PelnoVik.RS_Common.GetAuditLogLastBloombergImportResponse Implements PelnoVik.RS_Common.ICommonService.GetAuditLogLastBloombergImport
            Return MyBase.Channel.GetAuditLogLastBloombergImport(request)
        End Function
        
        ''' <summary>
        ''' Returns a strongly typed data table rather than a plain DataSet, so callers get typed
        ''' rows. Date is a value type, so a date is always sent, even one left at its default.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As PelnoVik.RS_Common.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Common.GetAuditLogLastBloombergImportRequest = New PelnoVik.RS_Common.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_Common.GetAuditLogLastBloombergImportResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GetAuditLogLastBloombergImport(inValue)
            Return retVal.GetAuditLogLastBloombergImportResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_GetAuditLogLastAladdinExportPOS(ByVal request As PelnoVik.RS_Common.GetAuditLogLastAladdinExportPOSRequest) As PelnoVik.RS_Common.GetAuditLogLastAladdinExportPOSResponse Implements PelnoVik.RS_Common.ICommonService.GetAuditLogLastAladdinExportPOS
            Return MyBase.Channel.GetAuditLogLastAladdinExportPOS(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the previous lookup, with only the start date as input and the same
        ''' typed table type returned.
        ''' </summary>
        Public Function GetAuditLogLastAladdinExportPOS(ByVal v_dtStartDate As Date) As PelnoVik.RS_Common.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Common.GetAuditLogLastAladdinExportPOSRequest = New PelnoVik.RS_Common.GetAuditLogLastAladdinExportPOSRequest()
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_Common.GetAuditLogLastAladdinExportPOSResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GetAuditLogLastAladdinExportPOS(inValue)
            Return retVal.GetAuditLogLastAladdinExportPOSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_GetAuditLogLastCyberBOS(ByVal request As PelnoVik.RS_Common.GetAuditLogLastCyberBOSRequest) As PelnoVik.RS_Common.GetAuditLogLastCyberBOSResponse Implements PelnoVik.RS_Common.ICommonService.GetAuditLogLastCyberBOS
            Return MyBase.Channel.GetAuditLogLastCyberBOS(request)
        End Function
        
        ''' <summary>
        ''' Identical shape to the one above: one date goes in, and the typed table from the reply
        ''' comes back unmodified.
        ''' </summary>
        Public Function GetAuditLogLastCyberBOS(ByVal v_dtStartDate As Date) As PelnoVik.RS_Common.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Common.GetAuditLogLastCyberBOSRequest = New PelnoVik.RS_Common.GetAuditLogLastCyberBOSRequest()
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_Common.GetAuditLogLastCyberBOSResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GetAuditLogLastCyberBOS(inValue)
            Return retVal.GetAuditLogLastCyberBOSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddProcessLog(ByVal request As PelnoVik.RS_Common.AddProcessLogRequest) As PelnoVik.RS_Common.AddProcessLogResponse Implements PelnoVik.RS_Common.ICommonService.AddProcessLog
            Return MyBase.Channel.AddProcessLog(request)
        End Function
        
        ''' <summary>
        ''' The integer type code and the process ID string are passed through unchecked; what
        ''' values they accept is decided on the service side.
        ''' </summary>
        Public Sub AddProcessLog(ByVal v_sSource As String, ByVal v_iType As Integer, ByVal v_sDescription As String, ByVal v_sProcessID As String)
            Dim inValue As PelnoVik.RS_Common.AddProcessLogRequest = New PelnoVik.RS_Common.AddProcessLogRequest()
            inValue.v_sSource = v_sSource
            inValue.v_iType = v_iType
            inValue.v_sDescription = v_sDescription
            inValue.v_sProcessID = v_sProcessID
            Dim retVal As PelnoVik.RS_Common.AddProcessLogResponse = CType(Me,PelnoVik.RS_Common.ICommonService).AddProcessLog(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_GenerateBPAM_IncFile(ByVal request As PelnoVik.RS_Common.GenerateBPAM_IncFileRequest) As PelnoVik.RS_Common.GenerateBPAM_IncFileResponse Implements PelnoVik.RS_Common.ICommonService.GenerateBPAM_IncFile
            Return MyBase.Channel.GenerateBPAM_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Returns two things: the Boolean result, and the service's message through the ByRef
        ''' argument. The message is also sent in the request, and the reply's value then overwrites
        ''' the caller's variable.
        ''' </summary>
        Public Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.GenerateBPAM_IncFileRequest = New PelnoVik.RS_Common.GenerateBPAM_IncFileRequest()
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Common.GenerateBPAM_IncFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GenerateBPAM_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateBPAM_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateNAV_IncFile(ByVal request As PelnoVik.RS_Common.GenerateNAV_IncFileRequest) As PelnoVik.RS_Common.GenerateNAV_IncFileResponse Implements PelnoVik.RS_Common.ICommonService.GenerateNAV_IncFile
            Return MyBase.Channel.GenerateNAV_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Same message round trip as above, with the business date as the only other input; check
        ''' the Boolean first, then read the message.
        ''' </summary>
        Public Function GenerateNAV_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.GenerateNAV_IncFileRequest = New PelnoVik.RS_Common.GenerateNAV_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Common.GenerateNAV_IncFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GenerateNAV_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateNAV_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateINJWTD_IncFile(ByVal request As PelnoVik.RS_Common.GenerateINJWTD_IncFileRequest) As PelnoVik.RS_Common.GenerateINJWTD_IncFileResponse Implements PelnoVik.RS_Common.ICommonService.GenerateINJWTD_IncFile
            Return MyBase.Channel.GenerateINJWTD_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the previous generator: date in, Boolean back, and the message variable
        ''' overwritten from the reply.
        ''' </summary>
        Public Function GenerateINJWTD_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.GenerateINJWTD_IncFileRequest = New PelnoVik.RS_Common.GenerateINJWTD_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Common.GenerateINJWTD_IncFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GenerateINJWTD_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateINJWTD_IncFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportTranXML(ByVal request As PelnoVik.RS_Common.ImportTranXMLRequest) As PelnoVik.RS_Common.ImportTranXMLResponse Implements PelnoVik.RS_Common.ICommonService.ImportTranXML
            Return MyBase.Channel.ImportTranXML(request)
        End Function
        
        ''' <summary>
        ''' The message parameter has a v_ prefix, but it is ByRef and behaves like the r_ ones: its
        ''' value is sent in the request, then replaced with the reply's value on return.
        ''' </summary>
        Public Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.ImportTranXMLRequest = New PelnoVik.RS_Common.ImportTranXMLRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_Common.ImportTranXMLResponse = CType(Me,PelnoVik.RS_Common.ICommonService).ImportTranXML(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.ImportTranXMLResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateConsolidatedZALRORENFile(ByVal request As PelnoVik.RS_Common.GenerateConsolidatedZALRORENFileRequest) As PelnoVik.RS_Common.GenerateConsolidatedZALRORENFileResponse Implements PelnoVik.RS_Common.ICommonService.GenerateConsolidatedZALRORENFile
            Return MyBase.Channel.GenerateConsolidatedZALRORENFile(request)
        End Function
        
        ''' <summary>
        ''' Follows the same date-plus-message pattern; the caller's message variable is overwritten
        ''' only if the call returns without throwing.
        ''' </summary>
        Public Function GenerateConsolidatedZALRORENFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.GenerateConsolidatedZALRORENFileRequest = New PelnoVik.RS_Common.GenerateConsolidatedZALRORENFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Common.GenerateConsolidatedZALRORENFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GenerateConsolidatedZALRORENFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateConsolidatedZALRORENFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Common_ICommonService_GetFoIntBloombergAIMTrnByDate(ByVal request As PelnoVik.RS_Common.GetFoIntBloombergAIMTrnByDateRequest) As PelnoVik.RS_Common.GetFoIntBloombergAIMTrnByDateResponse Implements PelnoVik.RS_Common.ICommonService.GetFoIntBloombergAIMTrnByDate
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a typed data table from the reply for the given business date, with no filtering
        ''' or copying done client-side.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As PelnoVik.RS_Common.DsProGenFo.FoIntBloombergAIMTrnDataTable
            Dim inValue As PelnoVik.RS_Common.GetFoIntBloombergAIMTrnByDateRequest = New PelnoVik.RS_Common.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_Common.GetFoIntBloombergAIMTrnByDateResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GetFoIntBloombergAIMTrnByDate(inValue)
            Return retVal.GetFoIntBloombergAIMTrnByDateResult
        End Function
        
        ''' <summary>
        ''' Operations that have no wrapped request or reply types are implemented directly as
        ''' public members that pass plain arguments to the channel, with no separate wrapper.
        ''' </summary>
        Public Sub ImportXenosStatic(ByVal v_bCleanTable As Boolean) Implements PelnoVik.RS_Common.ICommonService.ImportXenosStatic
            MyBase.Channel.ImportXenosStatic(v_bCleanTable)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns nothing, so completion is signalled only by the absence
        ''' of an exception.
        ''' </summary>
        Public Sub ImportXenosCycle1() Implements PelnoVik.RS_Common.ICommonService.ImportXenosCycle1
            MyBase.Channel.ImportXenosCycle1
        End Sub
        
        ''' <summary>
        ''' Same shape as the previous member: nothing goes in, nothing comes back, and errors
        ''' arrive only as exceptions.
        ''' </summary>
        Public Sub ImportXenosCycle2() Implements PelnoVik.RS_Common.ICommonService.ImportXenosCycle2
            MyBase.Channel.ImportXenosCycle2
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessBloombergAIMUploadFile(ByVal request As PelnoVik.RS_Common.ProcessBloombergAIMUploadFileRequest) As PelnoVik.RS_Common.ProcessBloombergAIMUploadFileResponse Implements PelnoVik.RS_Common.ICommonService.ProcessBloombergAIMUploadFile
            Return MyBase.Channel.ProcessBloombergAIMUploadFile(request)
        End Function
        
        ''' <summary>
        ''' The file name is sent as given; alongside the Boolean result, the ByRef message is sent
        ''' and then replaced from the reply.
        ''' </summary>
        Public Function ProcessBloombergAIMUploadFile(ByVal v_sFileName As String, ByRef r_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.ProcessBloombergAIMUploadFileRequest = New PelnoVik.RS_Common.ProcessBloombergAIMUploadFileRequest()
            inValue.v_sFileName = v_sFileName
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_Common.ProcessBloombergAIMUploadFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).ProcessBloombergAIMUploadFile(inValue)
            r_sMsg = retVal.r_sMsg
            Return retVal.ProcessBloombergAIMUploadFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateAladdinDailyPositionFile(ByVal request As PelnoVik.RS_Common.GenerateAladdinDailyPositionFileRequest) As PelnoVik.RS_Common.GenerateAladdinDailyPositionFileResponse Implements PelnoVik.RS_Common.ICommonService.GenerateAladdinDailyPositionFile
            Return MyBase.Channel.GenerateAladdinDailyPositionFile(request)
        End Function
        
        ''' <summary>
        ''' Date in, Boolean back; the caller's message variable ends up holding whatever text the
        ''' service returned.
        ''' </summary>
        Public Function GenerateAladdinDailyPositionFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Common.GenerateAladdinDailyPositionFileRequest = New PelnoVik.RS_Common.GenerateAladdinDailyPositionFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Common.GenerateAladdinDailyPositionFileResponse = CType(Me,PelnoVik.RS_Common.ICommonService).GenerateAladdinDailyPositionFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateAladdinDailyPositionFileResult
        End Function
        
        ''' <summary>
        ''' Calls the channel directly with the date; there is no reply value, so only an exception
        ''' reports a failure.
        ''' </summary>
        Public Sub GenerateCyberbosDebitCreditNote(ByVal v_dtBizDate As Date) Implements PelnoVik.RS_Common.ICommonService.GenerateCyberbosDebitCreditNote
            MyBase.Channel.GenerateCyberbosDebitCreditNote(v_dtBizDate)
        End Sub
    End Class
End Namespace
