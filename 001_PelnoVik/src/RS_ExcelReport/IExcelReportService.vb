' Declares the WCF request-reply contract that a client uses to call three operations. One takes a
' stored procedure name and returns a SqlParameter array. One sends two strings, a DataTable and a
' string array, and gets back a string and a DataTable. One sends a function name with a DataTable
' and returns nothing. Each operation declares ServiceFault as a typed fault, so a server error
' can reach the caller as FaultException(Of ServiceFault).
Option Strict On
Option Explicit On


Namespace RS_ExcelReport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ExcelReport.IExcelReportService")>  _
    Public Interface IExcelReportService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExcelReportService/GetParamList", ReplyAction:="http://tempuri.org/IExcelReportService/GetParamListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_ExcelReport.ServiceFault), Action:="http://tempuri.org/IExcelReportService/GetParamListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetParamList(ByVal v_sStoredProcName As String) As System.Data.SqlClient.SqlParameter()
        
        ''' <summary>
        ''' ov_DT is ByRef, so WCF sends the table in the request and again in the reply. The
        ''' caller's variable ends up holding the table the service returned, alongside the String
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExcelReportService/GetReportData", ReplyAction:="http://tempuri.org/IExcelReportService/GetReportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_ExcelReport.ServiceFault), Action:="http://tempuri.org/IExcelReportService/GetReportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetReportData(ByVal v_sStoreProcName As String, ByVal v_sReportName As String, ByRef ov_DT As System.Data.DataTable, ByVal ov_ObjParam() As String) As String
        
        ''' <summary>
        ''' This Sub returns nothing but still waits for a reply, because it sets a ReplyAction and
        ''' is not marked IsOneWay. A ServiceFault raised by the service therefore still reaches the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IExcelReportService/Multipurpose", ReplyAction:="http://tempuri.org/IExcelReportService/MultipurposeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_ExcelReport.ServiceFault), Action:="http://tempuri.org/IExcelReportService/MultipurposeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Sub Multipurpose(ByVal v_sFunction As String, ByVal v_DT As System.Data.DataTable)
        
    End Interface
End Namespace
