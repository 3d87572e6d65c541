' Exposes a remote report-settings service as a client proxy built on ClientBase. Each operation
' is offered twice: once as an interface member that takes a request message object and passes it
' to the base client's channel, and once as a flat overload that copies its arguments into a new
' request object, calls back through the interface, and returns the reply's single result field or
' writes it back through a ByRef argument. The only state shared between calls is the channel held
' by the base class, so one instance serves a sequence of calls until it is closed or faults. Two
' operations, RemoveReportGroup and DeleteCollateParam, skip the request wrapper and pass plain
' values straight to the channel.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports FendarenCommonLib

Namespace RS_Setting
    
    ''' <summary>
    ''' With DebuggerStepThrough applied, Step Into in the debugger passes over these members. To
    ''' see what is sent, inspect the arguments at the caller or the request object on the service
    ''' side. GeneratedCodeAttribute only tags the type for tools and has no effect at run time.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Setting.IRadarReportService)
        Implements PelnoVik.RS_Setting.IRadarReportService
        
        ''' <summary>
        ''' The endpoint for the contract is taken from the application configuration. ClientBase
        ''' throws at construction if it cannot settle on one endpoint for the contract, so this
        ''' overload suits a configuration that declares exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name matches. The binding and
        ''' behaviours come from that element, and a name that does not exist fails here rather than
        ''' on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration element for the binding and settings but replaces its
        ''' address with the given string. The string must parse as an absolute URI, or the base
        ''' constructor rejects it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes a prepared EndpointAddress. That object can carry
        ''' identity and headers that a plain address string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address are supplied in code, so nothing from
        ''' the config file affects this instance.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface-side member for the report-wizard lookup. EditorBrowsable Advanced hides it
        ''' from default IntelliSense lists. It is reached from the flat overload below through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportWizardRecord(ByVal request As GetReportWizardRecordRequest) As GetReportWizardRecordResponse Implements IRadarReportService.GetReportWizardRecord
            ' The request goes to the channel unchanged. A fault or communication error reaches
            ' the caller as an exception, since nothing in this class catches it. After a
            ' communication failure the base client's channel is faulted, and the instance has to
            ' be aborted and replaced rather than reused.
            Return MyBase.Channel.GetReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Packs the report ID into a request, calls through the interface, and returns the typed
        ''' table from the reply. The result is not checked, so a reply without a table reaches the
        ''' caller as Nothing.
        ''' </summary>
        Public Function GetReportWizardRecord(ByVal qRepID As String) As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
            Dim inValue As GetReportWizardRecordRequest = New GetReportWizardRecordRequest()
            inValue.qRepID = qRepID
            ' Casting Me to IRadarReportService sends the call to whichever member implements the
            ' interface method, whatever its public name. Here that is the prefixed member above,
            ' which a plain call on Me with this argument type would not resolve to.
            Dim retVal As GetReportWizardRecordResponse = CType(Me, IRadarReportService).GetReportWizardRecord(inValue)
            Return retVal.GetReportWizardRecordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetConnectionInfo(ByVal request As GetConnectionInfoRequest) As GetConnectionInfoResponse Implements IRadarReportService.GetConnectionInfo
            Return MyBase.Channel.GetConnectionInfo(request)
        End Function
        
        ''' <summary>
        ''' The request object carries no fields here. It is still created because the contract
        ''' takes a message object for every wrapped operation. The reply's string array is returned
        ''' as is, including Nothing or an empty array.
        ''' </summary>
        Public Function GetConnectionInfo() As String()
            Dim inValue As GetConnectionInfoRequest = New GetConnectionInfoRequest()
            Dim retVal As GetConnectionInfoResponse = CType(Me, IRadarReportService).GetConnectionInfo(inValue)
            Return retVal.GetConnectionInfoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportWizardRecord(ByVal request As InsertReportWizardRecordRequest) As InsertReportWizardRecordResponse Implements IRadarReportService.InsertReportWizardRecord
            Return MyBase.Channel.InsertReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' sRepPath is the only argument passed ByRef. Its incoming value is sent with the other
        ''' ten fields, and afterwards the caller's variable is overwritten with the reply's value.
        ''' For example, a variable holding "a" ends up holding "b" if the service answers with "b".
        ''' If the call throws, the assignment at the end never runs and the variable keeps "a".
        ''' </summary>
        Public Sub InsertReportWizardRecord(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByRef sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Dim inValue As InsertReportWizardRecordRequest = New InsertReportWizardRecordRequest()
            inValue.sRepID = sRepID
            inValue.sRepDesc = sRepDesc
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            inValue.sRepPath = sRepPath
            inValue.sSubSearch = sSubSearch
            inValue.sVisible = sVisible
            ' KeyinDate is a Date value, so it can never be Nothing. Passing Nothing from VB
            ' yields the minimum Date value, and that is what gets sent.
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            Dim retVal As InsertReportWizardRecordResponse = CType(Me, IRadarReportService).InsertReportWizardRecord(inValue)
            sRepPath = retVal.sRepPath
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteReportWizardRecord(ByVal request As DeleteReportWizardRecordRequest) As DeleteReportWizardRecordResponse Implements IRadarReportService.DeleteReportWizardRecord
            Return MyBase.Channel.DeleteReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' The reply object from the interface call is discarded. Success shows only as the absence
        ''' of an exception, so a delete that matches nothing cannot be told apart from one that
        ''' removed a record.
        ''' </summary>
        Public Sub DeleteReportWizardRecord(ByVal sRepID As String)
            Dim inValue As DeleteReportWizardRecordRequest = New DeleteReportWizardRecordRequest()
            inValue.sRepID = sRepID
            CType(Me, IRadarReportService).DeleteReportWizardRecord(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepWizardLookUp(ByVal request As GetRepWizardLookUpRequest) As GetRepWizardLookUpResponse Implements IRadarReportService.GetRepWizardLookUp
            Return MyBase.Channel.GetRepWizardLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop stays a String and is forwarded without parsing. A non-numeric or empty
        ''' value reaches the service exactly as passed.
        ''' </summary>
        Public Function GetRepWizardLookUp(ByVal qRepID As String, ByVal v_sSelectTop As String) As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable
            Dim inValue As GetRepWizardLookUpRequest = New GetRepWizardLookUpRequest()
            inValue.qRepID = qRepID
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As GetRepWizardLookUpResponse = CType(Me, IRadarReportService).GetRepWizardLookUp(inValue)
            Return retVal.GetRepWizardLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportWizardTree(ByVal request As GetReportWizardTreeRequest) As GetReportWizardTreeResponse Implements IRadarReportService.GetReportWizardTree
            Return MyBase.Channel.GetReportWizardTree(request)
        End Function
        
        ''' <summary>
        ''' Takes no input and sends an empty request. The tree table type returned here is also
        ''' returned by GetReportWizardTreeWithPermission and by the two DxReportTree methods, so
        ''' callers can treat their results alike.
        ''' </summary>
        Public Function GetReportWizardTree() As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As GetReportWizardTreeRequest = New GetReportWizardTreeRequest()
            Dim retVal As GetReportWizardTreeResponse = CType(Me, IRadarReportService).GetReportWizardTree(inValue)
            Return retVal.GetReportWizardTreeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportWizardTreeWithPermission(ByVal request As GetReportWizardTreeWithPermissionRequest) As GetReportWizardTreeWithPermissionResponse Implements IRadarReportService.GetReportWizardTreeWithPermission
            Return MyBase.Channel.GetReportWizardTreeWithPermission(request)
        End Function
        
        ''' <summary>
        ''' The user ID is the only field of the request and is sent without validation. Nothing or
        ''' an empty string goes to the service as is, and any effect it has on the returned rows is
        ''' decided remotely.
        ''' </summary>
        Public Function GetReportWizardTreeWithPermission(ByVal userId As String) As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As GetReportWizardTreeWithPermissionRequest = New GetReportWizardTreeWithPermissionRequest()
            inValue.userId = userId
            Dim retVal As GetReportWizardTreeWithPermissionResponse = CType(Me, IRadarReportService).GetReportWizardTreeWithPermission(inValue)
            Return retVal.GetReportWizardTreeWithPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDynamicReportData(ByVal request As GetDynamicReportDataRequest) As GetDynamicReportDataResponse Implements IRadarReportService.GetDynamicReportData
            Return MyBase.Channel.GetDynamicReportData(request)
        End Function
        
        ''' <summary>
        ''' All eight values are copied into the request one to one. The client does not check that
        ''' the column, parameter, value and operator list strings have matching lengths or a
        ''' particular separator; only the service interprets how they line up. The result is an
        ''' untyped DataTable, so column names and types are known only at run time.
        ''' </summary>
        Public Function GetDynamicReportData(ByVal v_iType As Integer, ByVal v_sTableName As String, ByVal v_sColList As String, ByVal v_sParamList As String, ByVal v_sParamValList As String, ByVal v_sOperatorList As String, ByVal v_sGroupByList As String, ByVal v_sOrderList As String) As System.Data.DataTable
            Dim inValue As GetDynamicReportDataRequest = New GetDynamicReportDataRequest()
            inValue.v_iType = v_iType
            inValue.v_sTableName = v_sTableName
            inValue.v_sColList = v_sColList
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamValList = v_sParamValList
            inValue.v_sOperatorList = v_sOperatorList
            inValue.v_sGroupByList = v_sGroupByList
            inValue.v_sOrderList = v_sOrderList
            Dim retVal As GetDynamicReportDataResponse = CType(Me, IRadarReportService).GetDynamicReportData(inValue)
            Return retVal.GetDynamicReportDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnGroupedReport(ByVal request As GetUnGroupedReportRequest) As GetUnGroupedReportResponse Implements IRadarReportService.GetUnGroupedReport
            Return MyBase.Channel.GetUnGroupedReport(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the typed table from the reply, unchecked.
        ''' </summary>
        Public Function GetUnGroupedReport() As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Dim inValue As GetUnGroupedReportRequest = New GetUnGroupedReportRequest()
            Dim retVal As GetUnGroupedReportResponse = CType(Me, IRadarReportService).GetUnGroupedReport(inValue)
            Return retVal.GetUnGroupedReportResult
        End Function
        
        ''' <summary>
        ''' One of the two operations whose contract takes plain values instead of a message object.
        ''' The integer goes straight to the channel and the Boolean comes straight back, so this
        ''' single member is both the interface implementation and the public method.
        ''' </summary>
        Public Function RemoveReportGroup(ByVal v_iRptID As Integer) As Boolean Implements IRadarReportService.RemoveReportGroup
            Return MyBase.Channel.RemoveReportGroup(v_iRptID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveReportGroup(ByVal request As SaveReportGroupRequest) As SaveReportGroupResponse Implements IRadarReportService.SaveReportGroup
            Return MyBase.Channel.SaveReportGroup(request)
        End Function
        
        ''' <summary>
        ''' Both tables travel in one request, so their combined serialized size must fit the
        ''' binding's message size limits. A DataTable without a TableName cannot be serialized by
        ''' the framework, so both need a name before this call.
        ''' </summary>
        Public Sub SaveReportGroup(ByVal v_DT As System.Data.DataTable, ByVal v_DT_ReportList As System.Data.DataTable)
            Dim inValue As SaveReportGroupRequest = New SaveReportGroupRequest()
            inValue.v_DT = v_DT
            inValue.v_DT_ReportList = v_DT_ReportList
            CType(Me, IRadarReportService).SaveReportGroup(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetColumnList(ByVal request As GetColumnListRequest) As GetColumnListResponse Implements IRadarReportService.GetColumnList
            Return MyBase.Channel.GetColumnList(request)
        End Function
        
        ''' <summary>
        ''' The name is forwarded untouched. The reply is an untyped DataTable whose columns are
        ''' fixed only by the service.
        ''' </summary>
        Public Function GetColumnList(ByVal v_sName As String) As System.Data.DataTable
            Dim inValue As GetColumnListRequest = New GetColumnListRequest()
            inValue.v_sName = v_sName
            Dim retVal As GetColumnListResponse = CType(Me, IRadarReportService).GetColumnList(inValue)
            Return retVal.GetColumnListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportType(ByVal request As GetReportTypeRequest) As GetReportTypeResponse Implements IRadarReportService.GetReportType
            Return MyBase.Channel.GetReportType(request)
        End Function
        
        ''' <summary>
        ''' Looks up by report type string and returns the typed table carried in the reply.
        ''' </summary>
        Public Function GetReportType(ByVal v_sRptType As String) As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Dim inValue As GetReportTypeRequest = New GetReportTypeRequest()
            inValue.v_sRptType = v_sRptType
            Dim retVal As GetReportTypeResponse = CType(Me, IRadarReportService).GetReportType(inValue)
            Return retVal.GetReportTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRptType(ByVal request As UpdateRptTypeRequest) As UpdateRptTypeResponse Implements IRadarReportService.UpdateRptType
            Return MyBase.Channel.UpdateRptType(request)
        End Function
        
        ''' <summary>
        ''' All three arguments are Strings copied positionally into the request. Swapping v_sDesc
        ''' and v_sAssociate at the call site still compiles and sends the wrong fields.
        ''' </summary>
        Public Sub UpdateRptType(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            Dim inValue As UpdateRptTypeRequest = New UpdateRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            inValue.v_sDesc = v_sDesc
            inValue.v_sAssociate = v_sAssociate
            CType(Me, IRadarReportService).UpdateRptType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateRptTemplate(ByVal request As CreateRptTemplateRequest) As CreateRptTemplateResponse Implements IRadarReportService.CreateRptTemplate
            Return MyBase.Channel.CreateRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Eleven String arguments are mapped by position, so a reordered call compiles silently
        ''' and stores values under the wrong fields. v_sFileStream carries file content as text
        ''' inside the message, so large content is bound by the binding's message size quotas from
        ''' configuration.
        ''' </summary>
        Public Sub CreateRptTemplate(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            Dim inValue As CreateRptTemplateRequest = New CreateRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sRptType = v_sRptType
            inValue.v_sRptTitle = v_sRptTitle
            inValue.v_sTableName = v_sTableName
            inValue.v_sProc = v_sProc
            inValue.v_sParam = v_sParam
            inValue.v_sDisplay = v_sDisplay
            inValue.v_sOperator = v_sOperator
            inValue.v_sVal = v_sVal
            inValue.v_sLink = v_sLink
            inValue.v_sFileStream = v_sFileStream
            CType(Me, IRadarReportService).CreateRptTemplate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteRptTemplate(ByVal request As DeleteRptTemplateRequest) As DeleteRptTemplateResponse Implements IRadarReportService.DeleteRptTemplate
            Return MyBase.Channel.DeleteRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Deletes by report name. The reply is discarded, as with the other void wrappers.
        ''' </summary>
        Public Sub DeleteRptTemplate(ByVal v_sRptName As String)
            Dim inValue As DeleteRptTemplateRequest = New DeleteRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            CType(Me, IRadarReportService).DeleteRptTemplate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportTemplateByName(ByVal request As GetReportTemplateByNameRequest) As GetReportTemplateByNameResponse Implements IRadarReportService.GetReportTemplateByName
            Return MyBase.Channel.GetReportTemplateByName(request)
        End Function
        
        ''' <summary>
        ''' Retrieves the saved template record for one report name. The typed table in the reply is
        ''' returned without checks.
        ''' </summary>
        Public Function GetReportTemplateByName(ByVal v_sRptName As String) As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            Dim inValue As GetReportTemplateByNameRequest = New GetReportTemplateByNameRequest()
            inValue.v_sRptName = v_sRptName
            Dim retVal As GetReportTemplateByNameResponse = CType(Me, IRadarReportService).GetReportTemplateByName(inValue)
            Return retVal.GetReportTemplateByNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUserDefinedRptFile(ByVal request As SaveUserDefinedRptFileRequest) As SaveUserDefinedRptFileResponse Implements IRadarReportService.SaveUserDefinedRptFile
            Return MyBase.Channel.SaveUserDefinedRptFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the name and the file content string together in one request. Like
        ''' CreateRptTemplate, the content size is limited only by the binding, not by this method.
        ''' </summary>
        Public Sub SaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            Dim inValue As SaveUserDefinedRptFileRequest = New SaveUserDefinedRptFileRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sFileStream = v_sFileStream
            CType(Me, IRadarReportService).SaveUserDefinedRptFile(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportParamTag(ByVal request As UserReportParamTagRequest) As UserReportParamTagResponse Implements IRadarReportService.UserReportParamTag
            Return MyBase.Channel.UserReportParamTag(request)
        End Function
        
        ''' <summary>
        ''' Five String values are sent in declaration order. The parameter list and tag strings are
        ''' passed whole, with no splitting or count check on the client side.
        ''' </summary>
        Public Sub UserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            Dim inValue As UserReportParamTagRequest = New UserReportParamTagRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamTag = v_sParamTag
            inValue.v_sControl = v_sControl
            inValue.v_sDefVal = v_sDefVal
            CType(Me, IRadarReportService).UserReportParamTag(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportSecurityAssign(ByVal request As UserReportSecurityAssignRequest) As UserReportSecurityAssignResponse Implements IRadarReportService.UserReportSecurityAssign
            Return MyBase.Channel.UserReportSecurityAssign(request)
        End Function
        
        ''' <summary>
        ''' The editor and viewer lists each travel as one String. Any format inside them is left to
        ''' the service.
        ''' </summary>
        Public Sub UserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            Dim inValue As UserReportSecurityAssignRequest = New UserReportSecurityAssignRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sEditorList = v_sEditorList
            inValue.v_sViewerList = v_sViewerList
            CType(Me, IRadarReportService).UserReportSecurityAssign(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetUserDefinedReportList(ByVal request As GetUserDefinedReportListRequest) As GetUserDefinedReportListResponse Implements IRadarReportService.GetUserDefinedReportList
            Return MyBase.Channel.GetUserDefinedReportList(request)
        End Function
        
        ''' <summary>
        ''' v_sListType selects which list the service returns. No allowed values are enforced here,
        ''' and the string is sent as given.
        ''' </summary>
        Public Function GetUserDefinedReportList(ByVal v_sListType As String) As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Dim inValue As GetUserDefinedReportListRequest = New GetUserDefinedReportListRequest()
            inValue.v_sListType = v_sListType
            Dim retVal As GetUserDefinedReportListResponse = CType(Me, IRadarReportService).GetUserDefinedReportList(inValue)
            Return retVal.GetUserDefinedReportListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetProcSetting(ByVal request As GetProcSettingRequest) As GetProcSettingResponse Implements IRadarReportService.GetProcSetting
            Return MyBase.Channel.GetProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Looks up the setting for one procedure name and returns the typed table from the reply.
        ''' </summary>
        Public Function GetProcSetting(ByVal v_sProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Dim inValue As GetProcSettingRequest = New GetProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            Dim retVal As GetProcSettingResponse = CType(Me, IRadarReportService).GetProcSetting(inValue)
            Return retVal.GetProcSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveProcSetting(ByVal request As SaveProcSettingRequest) As SaveProcSettingResponse Implements IRadarReportService.SaveProcSetting
            Return MyBase.Channel.SaveProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Ten String arguments are copied positionally into the request, with no client-side
        ''' defaulting. Nothing for any of them is sent as Nothing. Changing the parameter order
        ''' here would change which request field each caller value lands in, without a compile
        ''' error.
        ''' </summary>
        Public Sub SaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            Dim inValue As SaveProcSettingRequest = New SaveProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            inValue.v_sType = v_sType
            inValue.v_sExternalLink = v_sExternalLink
            inValue.v_sParam = v_sParam
            inValue.v_sAutoValue = v_sAutoValue
            inValue.v_sPath = v_sPath
            inValue.v_sTemplate = v_sTemplate
            inValue.v_sFileFormat = v_sFileFormat
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            CType(Me, IRadarReportService).SaveProcSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteRptType(ByVal request As DeleteRptTypeRequest) As DeleteRptTypeResponse Implements IRadarReportService.DeleteRptType
            Return MyBase.Channel.DeleteRptType(request)
        End Function
        
        ''' <summary>
        ''' Removes a report type by its string key. Only an exception reports failure.
        ''' </summary>
        Public Sub DeleteRptType(ByVal v_sRptType As String)
            Dim inValue As DeleteRptTypeRequest = New DeleteRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            CType(Me, IRadarReportService).DeleteRptType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteProcSetting(ByVal request As DeleteProcSettingRequest) As DeleteProcSettingResponse Implements IRadarReportService.DeleteProcSetting
            Return MyBase.Channel.DeleteProcSetting(request)
        End Function
        
        ''' <summary>
        ''' The argument is named v_sProc here but is sent in the request field of the same name.
        ''' The reply is discarded.
        ''' </summary>
        Public Sub DeleteProcSetting(ByVal v_sProc As String)
            Dim inValue As DeleteProcSettingRequest = New DeleteProcSettingRequest()
            inValue.v_sProc = v_sProc
            CType(Me, IRadarReportService).DeleteProcSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReportTrack(ByVal request As ReportTrackRequest) As ReportTrackResponse Implements IRadarReportService.ReportTrack
            Return MyBase.Channel.ReportTrack(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef and works like sRepPath above. The table passed in is placed in the
        ''' request, and afterwards the caller's variable is reassigned to the table carried by the
        ''' reply. References to the original table held elsewhere are not updated by that
        ''' assignment. If the call throws, the variable still points at the original table.
        ''' </summary>
        Public Sub ReportTrack(ByVal v_sFunction As String, ByRef r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            Dim inValue As ReportTrackRequest = New ReportTrackRequest()
            inValue.v_sFunction = v_sFunction
            inValue.r_DT = r_DT
            Dim retVal As ReportTrackResponse = CType(Me, IRadarReportService).ReportTrack(inValue)
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptDataDependencyList(ByVal request As GetRptDataDependencyListRequest) As GetRptDataDependencyListResponse Implements IRadarReportService.GetRptDataDependencyList
            Return MyBase.Channel.GetRptDataDependencyList(request)
        End Function
        
        ''' <summary>
        ''' Returns the same typed table type that ReportTrack exchanges, so a table read here can
        ''' be handed to ReportTrack as its r_DT.
        ''' </summary>
        Public Function GetRptDataDependencyList(ByVal v_sRptName As String, ByVal v_sSPName As String) As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Dim inValue As GetRptDataDependencyListRequest = New GetRptDataDependencyListRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sSPName = v_sSPName
            Dim retVal As GetRptDataDependencyListResponse = CType(Me, IRadarReportService).GetRptDataDependencyList(inValue)
            Return retVal.GetRptDataDependencyListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetCollateParamSettingbyTaskID(ByVal request As GetCollateParamSettingbyTaskIDRequest) As GetCollateParamSettingbyTaskIDResponse Implements IRadarReportService.GetCollateParamSettingbyTaskID
            Return MyBase.Channel.GetCollateParamSettingbyTaskID(request)
        End Function
        
        ''' <summary>
        ''' Task ID is an Integer. A value of 0 is sent like any other, since Integer has no Nothing
        ''' state.
        ''' </summary>
        Public Function GetCollateParamSettingbyTaskID(ByVal v_iTaskID As Integer) As dsCALSAVOGeneral._CollateParamSettingDataTable
            Dim inValue As GetCollateParamSettingbyTaskIDRequest = New GetCollateParamSettingbyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As GetCollateParamSettingbyTaskIDResponse = CType(Me, IRadarReportService).GetCollateParamSettingbyTaskID(inValue)
            Return retVal.GetCollateParamSettingbyTaskIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetCollateParambyTaskID(ByVal request As GetCollateParambyTaskIDRequest) As GetCollateParambyTaskIDResponse Implements IRadarReportService.GetCollateParambyTaskID
            Return MyBase.Channel.GetCollateParambyTaskID(request)
        End Function
        
        ''' <summary>
        ''' Same key and pattern as the setting lookup above, but reads the collate parameter rows
        ''' into their own typed table.
        ''' </summary>
        Public Function GetCollateParambyTaskID(ByVal v_iTaskID As Integer) As dsCALSAVOGeneral._CollateParamDataTable
            Dim inValue As GetCollateParambyTaskIDRequest = New GetCollateParambyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As GetCollateParambyTaskIDResponse = CType(Me, IRadarReportService).GetCollateParambyTaskID(inValue)
            Return retVal.GetCollateParambyTaskIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetCollateEmailByMailGroup(ByVal request As GetCollateEmailByMailGroupRequest) As GetCollateEmailByMailGroupResponse Implements IRadarReportService.GetCollateEmailByMailGroup
            Return MyBase.Channel.GetCollateEmailByMailGroup(request)
        End Function
        
        ''' <summary>
        ''' Although v_iMailGroup is declared String, it is forwarded as text with no numeric
        ''' conversion. Under Option Strict Off, an Integer passed by a caller is converted to
        ''' String implicitly before the call.
        ''' </summary>
        Public Function GetCollateEmailByMailGroup(ByVal v_iMailGroup As String) As dsCALSAVOGeneral._RptMailListDataTable
            Dim inValue As GetCollateEmailByMailGroupRequest = New GetCollateEmailByMailGroupRequest()
            inValue.v_iMailGroup = v_iMailGroup
            Dim retVal As GetCollateEmailByMailGroupResponse = CType(Me, IRadarReportService).GetCollateEmailByMailGroup(inValue)
            Return retVal.GetCollateEmailByMailGroupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParamSetting(ByVal request As InsertCollateParamSettingRequest) As InsertCollateParamSettingResponse Implements IRadarReportService.InsertCollateParamSetting
            Return MyBase.Channel.InsertCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Eight Strings are sent by position. Note that v_sUserID comes first here but ninth in
        ''' CollateParamUpdateInsert, so argument lists cannot be copied between the two.
        ''' </summary>
        Public Sub InsertCollateParamSetting(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            Dim inValue As InsertCollateParamSettingRequest = New InsertCollateParamSettingRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            CType(Me, IRadarReportService).InsertCollateParamSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParam(ByVal request As InsertCollateParamRequest) As InsertCollateParamResponse Implements IRadarReportService.InsertCollateParam
            Return MyBase.Channel.InsertCollateParam(request)
        End Function
        
        ''' <summary>
        ''' Sends the task ID, report ID, parameter text and the sequence Integer in one request. No
        ''' ordering or duplicate check on the sequence happens on the client.
        ''' </summary>
        Public Sub InsertCollateParam(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            Dim inValue As InsertCollateParamRequest = New InsertCollateParamRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            CType(Me, IRadarReportService).InsertCollateParam(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateEmail(ByVal request As InsertCollateEmailRequest) As InsertCollateEmailResponse Implements IRadarReportService.InsertCollateEmail
            Return MyBase.Channel.InsertCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Adds one mail-group entry. The four Strings are copied in order and the reply is
        ''' discarded.
        ''' </summary>
        Public Sub InsertCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            Dim inValue As InsertCollateEmailRequest = New InsertCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sType = v_sType
            CType(Me, IRadarReportService).InsertCollateEmail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateEmail(ByVal request As UpdateCollateEmailRequest) As UpdateCollateEmailResponse Implements IRadarReportService.UpdateCollateEmail
            Return MyBase.Channel.UpdateCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' v_sOriginalMailGroup sits before v_sType, unlike InsertCollateEmail where v_sType is
        ''' fourth. A positional call adapted from the insert would shift v_sType into the
        ''' original-group slot without a compile error.
        ''' </summary>
        Public Sub UpdateCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            Dim inValue As UpdateCollateEmailRequest = New UpdateCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sOriginalMailGroup = v_sOriginalMailGroup
            inValue.v_sType = v_sType
            CType(Me, IRadarReportService).UpdateCollateEmail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteCollateParamSetting(ByVal request As DeleteCollateParamSettingRequest) As DeleteCollateParamSettingResponse Implements IRadarReportService.DeleteCollateParamSetting
            Return MyBase.Channel.DeleteCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Sends both the task ID and the task name. The client does not check that they refer to
        ''' the same task; the service sees whatever pair is given.
        ''' </summary>
        Public Sub DeleteCollateParamSetting(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            Dim inValue As DeleteCollateParamSettingRequest = New DeleteCollateParamSettingRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            CType(Me, IRadarReportService).DeleteCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' The second operation without a message wrapper. The Integer goes straight to the
        ''' channel, and there is no reply value to check.
        ''' </summary>
        Public Sub DeleteCollateParam(ByVal v_iTaskID As Integer) Implements IRadarReportService.DeleteCollateParam
            MyBase.Channel.DeleteCollateParam(v_iTaskID)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteCollateEmail(ByVal request As DeleteCollateEmailRequest) As DeleteCollateEmailResponse Implements IRadarReportService.DeleteCollateEmail
            Return MyBase.Channel.DeleteCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Deletes by mail group, using the String field named as in GetCollateEmailByMailGroup.
        ''' </summary>
        Public Sub DeleteCollateEmail(ByVal v_iMailGroup As String)
            Dim inValue As DeleteCollateEmailRequest = New DeleteCollateEmailRequest()
            inValue.v_iMailGroup = v_iMailGroup
            CType(Me, IRadarReportService).DeleteCollateEmail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateParamSetting(ByVal request As UpdateCollateParamSettingRequest) As UpdateCollateParamSettingResponse Implements IRadarReportService.UpdateCollateParamSetting
            Return MyBase.Channel.UpdateCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' The task ID is the last argument here, while the insert and delete methods put it first
        ''' or omit it. Callers need to match this order.
        ''' </summary>
        Public Sub UpdateCollateParamSetting(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            Dim inValue As UpdateCollateParamSettingRequest = New UpdateCollateParamSettingRequest()
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sParameter = v_sParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_iTaskID = v_iTaskID
            CType(Me, IRadarReportService).UpdateCollateParamSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CollateParamUpdateInsert(ByVal request As CollateParamUpdateInsertRequest) As CollateParamUpdateInsertResponse Implements IRadarReportService.CollateParamUpdateInsert
            Return MyBase.Channel.CollateParamUpdateInsert(request)
        End Function
        
        ''' <summary>
        ''' Fifteen values are copied field by field into one request, so the service receives
        ''' setting, parameter and mode data together in a single call. v_sFunction and v_iDelete
        ''' are forwarded as given; the client neither validates them nor chooses a branch from
        ''' them. Reordering any of the thirteen String arguments compiles silently.
        ''' </summary>
        Public Sub CollateParamUpdateInsert(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            Dim inValue As CollateParamUpdateInsertRequest = New CollateParamUpdateInsertRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sUserID = v_sUserID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            inValue.v_sFunction = v_sFunction
            inValue.v_iDelete = v_iDelete
            inValue.v_sOriginalTaskName = v_sOriginalTaskName
            CType(Me, IRadarReportService).CollateParamUpdateInsert(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserList(ByVal request As GetUserListRequest) As GetUserListResponse Implements IRadarReportService.GetUserList
            Return MyBase.Channel.GetUserList(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns an untyped DataTable, so its columns are defined only
        ''' by the service reply.
        ''' </summary>
        Public Function GetUserList() As System.Data.DataTable
            Dim inValue As GetUserListRequest = New GetUserListRequest()
            Dim retVal As GetUserListResponse = CType(Me, IRadarReportService).GetUserList(inValue)
            Return retVal.GetUserListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PortfolioTrnDetails(ByVal request As PortfolioTrnDetailsRequest) As PortfolioTrnDetailsResponse Implements IRadarReportService.PortfolioTrnDetails
            Return MyBase.Channel.PortfolioTrnDetails(request)
        End Function
        
        ''' <summary>
        ''' v_dtValDate is a Date value, so a caller's Nothing becomes the minimum Date rather than
        ''' an absent value. The fund group and product type Strings are sent unchanged.
        ''' </summary>
        Public Function PortfolioTrnDetails(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String) As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
            Dim inValue As PortfolioTrnDetailsRequest = New PortfolioTrnDetailsRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            Dim retVal As PortfolioTrnDetailsResponse = CType(Me, IRadarReportService).PortfolioTrnDetails(inValue)
            Return retVal.PortfolioTrnDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As GetaaDORDAVIORptQueryCalsavoByRepIDRequest) As GetaaDORDAVIORptQueryCalsavoByRepIDResponse Implements IRadarReportService.GetaaDORDAVIORptQueryCalsavoByRepID
            Return MyBase.Channel.GetaaDORDAVIORptQueryCalsavoByRepID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by report ID and returns the typed table from the reply without checks.
        ''' </summary>
        Public Function GetaaDORDAVIORptQueryCalsavoByRepID(ByVal v_sRepID As String) As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable
            Dim inValue As GetaaDORDAVIORptQueryCalsavoByRepIDRequest = New GetaaDORDAVIORptQueryCalsavoByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As GetaaDORDAVIORptQueryCalsavoByRepIDResponse = CType(Me, IRadarReportService).GetaaDORDAVIORptQueryCalsavoByRepID(inValue)
            Return retVal.GetaaDORDAVIORptQueryCalsavoByRepIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportTableRecord(ByVal request As InsertReportTableRecordRequest) As InsertReportTableRecordResponse Implements IRadarReportService.InsertReportTableRecord
            Return MyBase.Channel.InsertReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' sQuery is sent as plain text inside the request with no escaping or checks here.
        ''' KeyinDate follows the same value-type rule as in InsertReportWizardRecord.
        ''' </summary>
        Public Sub InsertReportTableRecord(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Dim inValue As InsertReportTableRecordRequest = New InsertReportTableRecordRequest()
            inValue.sRepID = sRepID
            inValue.sTableName = sTableName
            inValue.sQuery = sQuery
            inValue.sType = sType
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            CType(Me, IRadarReportService).InsertReportTableRecord(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_DeleteReportTableRecord(ByVal request As DeleteReportTableRecordRequest) As DeleteReportTableRecordResponse Implements IRadarReportService.DeleteReportTableRecord
            Return MyBase.Channel.DeleteReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' Deletes by report ID. As with the other void wrappers, only an exception signals
        ''' failure.
        ''' </summary>
        Public Sub DeleteReportTableRecord(ByVal sRepID As String)
            Dim inValue As DeleteReportTableRecordRequest = New DeleteReportTableRecordRequest()
            inValue.sRepID = sRepID
            CType(Me, IRadarReportService).DeleteReportTableRecord(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportQueryData(ByVal request As GetReportQueryDataRequest) As GetReportQueryDataResponse Implements IRadarReportService.GetReportQueryData
            Return MyBase.Channel.GetReportQueryData(request)
        End Function
        
        ''' <summary>
        ''' The query string is forwarded verbatim. Whatever it contains is executed or interpreted
        ''' by the service, not by this client.
        ''' </summary>
        Public Function GetReportQueryData(ByVal v_sQuery As String) As dsClReportWizard.RepQueryDataTable
            Dim inValue As GetReportQueryDataRequest = New GetReportQueryDataRequest()
            inValue.v_sQuery = v_sQuery
            Dim retVal As GetReportQueryDataResponse = CType(Me, IRadarReportService).GetReportQueryData(inValue)
            Return retVal.GetReportQueryDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetReportPathByRepID(ByVal request As GetReportPathByRepIDRequest) As GetReportPathByRepIDResponse Implements IRadarReportService.GetReportPathByRepID
            Return MyBase.Channel.GetReportPathByRepID(request)
        End Function
        
        ''' <summary>
        ''' Returns the single String result from the reply. Nothing comes back unchanged if the
        ''' reply carries no path.
        ''' </summary>
        Public Function GetReportPathByRepID(ByVal v_sRepID As String) As String
            Dim inValue As GetReportPathByRepIDRequest = New GetReportPathByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As GetReportPathByRepIDResponse = CType(Me, IRadarReportService).GetReportPathByRepID(inValue)
            Return retVal.GetReportPathByRepIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDxReportTreeList(ByVal request As GetDxReportTreeListRequest) As GetDxReportTreeListResponse Implements IRadarReportService.GetDxReportTreeList
            Return MyBase.Channel.GetDxReportTreeList(request)
        End Function
        
        ''' <summary>
        ''' Uses the same empty-request pattern and tree table type as GetReportWizardTree, but
        ''' calls a separate service operation.
        ''' </summary>
        Public Function GetDxReportTreeList() As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As GetDxReportTreeListRequest = New GetDxReportTreeListRequest()
            Dim retVal As GetDxReportTreeListResponse = CType(Me, IRadarReportService).GetDxReportTreeList(inValue)
            Return retVal.GetDxReportTreeListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_IRadarReportService_GetDxReportTreeListWithPermission(ByVal request As GetDxReportTreeListWithPermissionRequest) As GetDxReportTreeListWithPermissionResponse Implements IRadarReportService.GetDxReportTreeListWithPermission
            Return MyBase.Channel.GetDxReportTreeListWithPermission(request)
        End Function
        
        ''' <summary>
        ''' The argument and request field are spelled UserId here, unlike the userId used by
        ''' GetReportWizardTreeWithPermission. The value is forwarded unchecked, with the same table
        ''' type returned.
        ''' </summary>
        Public Function GetDxReportTreeListWithPermission(ByVal UserId As String) As dsClReportWizard._ReportWizardTreeDataTable
            Dim inValue As GetDxReportTreeListWithPermissionRequest = New GetDxReportTreeListWithPermissionRequest()
            inValue.UserId = UserId
            Dim retVal As GetDxReportTreeListWithPermissionResponse = CType(Me, IRadarReportService).GetDxReportTreeListWithPermission(inValue)
            Return retVal.GetDxReportTreeListWithPermissionResult
        End Function
    End Class
End Namespace
