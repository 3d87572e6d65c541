' Declares the WCF service contract through which a client calls the report service. Each
' operation is bound to a fixed SOAP action and reply action under the tempuri.org namespace, and
' the server must use the same strings for the calls to be dispatched. Most operations take one
' request message object and return a matching response object. RemoveReportGroup and
' DeleteCollateParam take a bare Integer instead. DeleteCollateParam returns nothing, but because
' IsOneWay is not set, the caller still waits for its reply. Every operation uses XmlSerializer
' rather than DataContractSerializer and declares ServiceFault as its typed fault, so a
' server-side failure reaches the caller as FaultException(Of ServiceFault).
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Runtime.Serialization
Imports PelnoVik.RS_Compliance
Imports PelnoVik.RS_Globals
Imports PelnoVik.RS_Setting

Namespace RS_Setting
    ''' <summary>
    ''' ConfigurationName ties this contract to the contract attribute of a client endpoint in
    ''' configuration, so the endpoint entry must use exactly "RS_Setting.IRadarReportService" even
    ''' if the interface is renamed or moved. When adding or changing an operation, repeat the same
    ''' three attributes and keep the Action, ReplyAction and fault Name/Namespace identical to the
    ''' server's. A mismatched Action makes the server reject the message as an unsupported action.
    ''' A mismatched fault name or namespace stops WCF from mapping the fault to ServiceFault, so it
    ''' surfaces as an untyped FaultException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
    <ServiceContract(ConfigurationName:="RS_Setting.IRadarReportService")>
    Public Interface IRadarReportService

        ''' <summary>
        ''' Get Report Wizard Record
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardRecordResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportWizardRecord(ByVal request As GetReportWizardRecordRequest) As GetReportWizardRecordResponse

        ''' <summary>
        ''' Get GetConnectionInfo
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IRadarReportService/GetConnectionInfoResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetConnectionInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetConnectionInfo(ByVal request As GetConnectionInfoRequest) As GetConnectionInfoResponse

        ''' <summary>
        ''' Get Insert Report Wizard Record
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function InsertReportWizardRecord(ByVal request As InsertReportWizardRecordRequest) As InsertReportWizardRecordResponse

        ''' <summary>
        ''' Get Delete Report Wizard Record
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteReportWizardRecord(ByVal request As DeleteReportWizardRecordRequest) As DeleteReportWizardRecordResponse

        ''' <summary>
        ''' Get Report Wizard Lookup
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUp", ReplyAction:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetRepWizardLookUp(ByVal request As GetRepWizardLookUpRequest) As GetRepWizardLookUpResponse

        ''' <summary>
        ''' Get GetReportWizardTree
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTree", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportWizardTree(ByVal request As GetReportWizardTreeRequest) As GetReportWizardTreeResponse

        ''' <summary>
        ''' GetReportWizardTreeWithPermission
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermissionResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeWithPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportWizardTreeWithPermission(ByVal request As GetReportWizardTreeWithPermissionRequest) As GetReportWizardTreeWithPermissionResponse

        ''' <summary>
        ''' GetDynamicReportData
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetDynamicReportData", ReplyAction:="http://tempuri.org/IRadarReportService/GetDynamicReportDataResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDynamicReportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetDynamicReportData(ByVal request As GetDynamicReportDataRequest) As GetDynamicReportDataResponse

        ''' <summary>
        ''' Get GetUnGroupedReport
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReport", ReplyAction:="http://tempuri.org/IRadarReportService/GetUnGroupedReportResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetUnGroupedReport(ByVal request As GetUnGroupedReportRequest) As GetUnGroupedReportResponse

        ''' <summary>
        ''' Get Remove Report Group
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/RemoveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/RemoveReportGroupResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/RemoveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function RemoveReportGroup(ByVal v_iRptID As Integer) As Boolean

        ''' <summary>
        ''' Get Save Report Group
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/SaveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/SaveReportGroupResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function SaveReportGroup(ByVal request As SaveReportGroupRequest) As SaveReportGroupResponse


        ''' <summary>
        ''' GetColumnList
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetColumnList", ReplyAction:="http://tempuri.org/IRadarReportService/GetColumnListResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetColumnListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetColumnList(request As GetColumnListRequest) As GetColumnListResponse


        ''' <summary>
        ''' Get Report Type
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportType", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTypeResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportType(request As GetReportTypeRequest) As GetReportTypeResponse


        ''' <summary>
        ''' Update Report Type
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/UpdateRptType", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateRptTypeResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function UpdateRptType(request As UpdateRptTypeRequest) As UpdateRptTypeResponse


        ''' <summary>
        ''' Create RptTemplate
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/CreateRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/CreateRptTemplateResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/CreateRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function CreateRptTemplate(request As CreateRptTemplateRequest) As CreateRptTemplateResponse


        ''' <summary>
        ''' Delete RptTemplate
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTemplateResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteRptTemplate(request As DeleteRptTemplateRequest) As DeleteRptTemplateResponse


        ''' <summary>
        ''' Get Report Template By Name
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByName", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportTemplateByName(request As GetReportTemplateByNameRequest) As GetReportTemplateByNameResponse


        ''' <summary>
        ''' Save UserDefinedRptFile
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFile", ReplyAction:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function SaveUserDefinedRptFile(request As SaveUserDefinedRptFileRequest) As SaveUserDefinedRptFileResponse


        ''' <summary>
        ''' Create UserReportParamTag
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/UserReportParamTag", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportParamTagResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportParamTagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function UserReportParamTag(request As UserReportParamTagRequest) As UserReportParamTagResponse


        ''' <summary>
        ''' Create UserReportSecurityAssign
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssign", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function UserReportSecurityAssign(request As UserReportSecurityAssignRequest) As UserReportSecurityAssignResponse


        ''' <summary>
        ''' Get User Defined Report List USE VIEW   REvmtuserreport
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetUserDefinedReportList(request As GetUserDefinedReportListRequest) As GetUserDefinedReportListResponse
        ''' <summary>
        ''' Get ProcSetting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/GetProcSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetProcSetting(request As GetProcSettingRequest) As GetProcSettingResponse


        ''' <summary>
        ''' Save ProcSetting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/SaveProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/SaveProcSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function SaveProcSetting(request As SaveProcSettingRequest) As SaveProcSettingResponse


        ''' <summary>
        ''' Remove Report Type
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteRptType", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTypeResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteRptType(request As DeleteRptTypeRequest) As DeleteRptTypeResponse


        ''' <summary>
        ''' Delete Proc Setting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteProcSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteProcSetting(request As DeleteProcSettingRequest) As DeleteProcSettingResponse


        ''' <summary>
        ''' Report Track
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/ReportTrack", ReplyAction:="http://tempuri.org/IRadarReportService/ReportTrackResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/ReportTrackServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function ReportTrack(request As ReportTrackRequest) As ReportTrackResponse

        ''' <summary>
        ''' Get Report Data Dependency List
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyList", ReplyAction:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetRptDataDependencyList(request As GetRptDataDependencyListRequest) As GetRptDataDependencyListResponse

        ''' <summary>
        ''' Get CollateParamSetting By TaskID
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetCollateParamSettingbyTaskID(request As GetCollateParamSettingbyTaskIDRequest) As GetCollateParamSettingbyTaskIDResponse


        ''' <summary>
        ''' Get CollateParam By TaskID
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetCollateParambyTaskID(request As GetCollateParambyTaskIDRequest) As GetCollateParambyTaskIDResponse


        ''' <summary>
        ''' Get Collate Email By MailGroup
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroup", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetCollateEmailByMailGroup(request As GetCollateEmailByMailGroupRequest) As GetCollateEmailByMailGroupResponse

        ''' <summary>
        ''' Insert Collate Param Setting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function InsertCollateParamSetting(request As InsertCollateParamSettingRequest) As InsertCollateParamSettingResponse

        ''' <summary>
        ''' Insert Collate Param
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/InsertCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function InsertCollateParam(request As InsertCollateParamRequest) As InsertCollateParamResponse

        ''' <summary>
        ''' Insert Collate Email
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/InsertCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateEmailResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function InsertCollateEmail(request As InsertCollateEmailRequest) As InsertCollateEmailResponse

        ''' <summary>
        ''' Update Collate Email
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateEmailResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function UpdateCollateEmail(request As UpdateCollateEmailRequest) As UpdateCollateEmailResponse


        ''' <summary>
        ''' Delete Collate Param Setting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteCollateParamSetting(request As DeleteCollateParamSettingRequest) As DeleteCollateParamSettingResponse

        ''' <summary>
        ''' Delete Collate Param
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Sub DeleteCollateParam(ByVal v_iTaskID As Integer)


        ''' <summary>
        ''' Delete Collate Email
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateEmailResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteCollateEmail(request As DeleteCollateEmailRequest) As DeleteCollateEmailResponse


        ''' <summary>
        ''' Update Collate Param Setting
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function UpdateCollateParamSetting(request As UpdateCollateParamSettingRequest) As UpdateCollateParamSettingResponse

        ''' <summary>
        ''' Collate ParamUpdate Insert
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function CollateParamUpdateInsert(request As CollateParamUpdateInsertRequest) As CollateParamUpdateInsertResponse


        ''' <summary>
        ''' GET User List
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetUserList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserListResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetUserList(ByVal request As GetUserListRequest) As GetUserListResponse


        ''' <summary>
        ''' Portfolio TrnDetails
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function PortfolioTrnDetails(ByVal request As PortfolioTrnDetailsRequest) As PortfolioTrnDetailsResponse


        ''' <summary>
        ''' GET Report Query Data
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepIDResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetaaDORDAVIORptQueryCalsavoByRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetaaDORDAVIORptQueryCalsavoByRepID(ByVal request As GetaaDORDAVIORptQueryCalsavoByRepIDRequest) As GetaaDORDAVIORptQueryCalsavoByRepIDResponse


        ''' <summary>
        ''' Insert ReportTable Record
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportTableRecordResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function InsertReportTableRecord(ByVal request As InsertReportTableRecordRequest) As InsertReportTableRecordResponse


        ''' <summary>
        ''' Delete ReportTable Record
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function DeleteReportTableRecord(ByVal request As DeleteReportTableRecordRequest) As DeleteReportTableRecordResponse

        ''' <summary>
        ''' Get Report Query Data
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportQueryData", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportQueryDataResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportQueryDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportQueryData(ByVal request As GetReportQueryDataRequest) As GetReportQueryDataResponse


        ''' <summary>
        ''' Get Report Path by iRepID
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetReportPathByRepID(ByVal request As GetReportPathByRepIDRequest) As GetReportPathByRepIDResponse

        ''' <summary>
        ''' Get DxReport Tree List
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeList", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetDxReportTreeList(ByVal request As GetDxReportTreeListRequest) As GetDxReportTreeListResponse

        ''' <summary>
        ''' Get Report Tree List With Permission
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermission", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermissionResponse")>
        <FaultContract(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListWithPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>
        <XmlSerializerFormat(SupportFaults:=True)>
        Function GetDxReportTreeListWithPermission(ByVal request As GetDxReportTreeListWithPermissionRequest) As GetDxReportTreeListWithPermissionResponse
    End Interface
End Namespace
