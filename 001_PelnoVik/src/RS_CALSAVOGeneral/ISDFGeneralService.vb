' Declares the client side of a remote WCF service contract. Each function stands for one service
' operation that takes a single request wrapper and returns a response wrapper, and WCF builds the
' proxy that implements the interface. A call serializes the request with XmlSerializer, sends it
' under the operation's Action, and either deserializes the reply into the response object or
' turns a declared ServiceFault into FaultException(Of ServiceFault). The contract sets no
' SessionMode and marks no operation as initiating or terminating, so WCF enforces no call order
' between them; any connection state lives in the proxy or channel the caller creates.
Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports GZipEncoder
Imports RiskkCommonLib
Imports RiskkCommonLib.Controllers
Imports RiskkCommonLib.Model
Imports RiskkCommonLib.Utilities
Imports PelnoVik.RS_CALSAVOGeneral

Namespace RS_CALSAVOGeneral
    
    ''' <summary>
    ''' This interface is the client's view of the service contract, and the shown methods use it
    ''' only through the attributes below. ConfigurationName must match the contract name in the
    ''' client endpoint configuration, which is "RS_CALSAVOGeneral.ISDFGeneralService". Renaming the VB
    ''' interface or namespace therefore leaves configuration alone, but changing this string breaks
    ''' the endpoint lookup. Every operation is synchronous request-reply. The calling thread waits
    ''' for the reply or for the binding's send timeout, so a call made on a Windows Forms UI thread
    ''' freezes the form until it returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOGeneral.ISDFGeneralService")>  _
    Public Interface ISDFGeneralService
        
        ''' <summary>
        ''' The rules here hold for every operation in the contract. Action and ReplyAction are
        ''' written out, so the wire name does not follow the VB method name, and renaming a method
        ''' is safe while editing an Action string is not. The service dispatches on Action, and any
        ''' spelling difference makes the service reject the message. The fault Action is the
        ''' operation Action plus "ServiceFaultFault", so ".../Update_RptWidget" becomes
        ''' ".../Update_RptWidgetServiceFaultFault". The fault Name and Namespace must match what
        ''' the service sends. If they don't, the caller gets a plain FaultException instead of
        ''' FaultException(Of ServiceFault). SupportFaults:=True makes the XmlSerializer read the
        ''' fault detail as well as the messages. VB names are case-insensitive, so Rs_CALSAVOGeneral
        ''' binds to the same namespace as RS_CALSAVOGeneral.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidget(ByVal request As Rs_CALSAVOGeneral.Update_RptWidgetRequest) As RS_CALSAVOGeneral.Update_RptWidgetResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetByUserID(ByVal request As RS_CALSAVOGeneral.Get_RptWidgetByUserIDRequest) As RS_CALSAVOGeneral.Get_RptWidgetByUserIDResponse
        
        ''' <summary>
        ''' GetEmailSetting and GetEmailSettingbyID are separate operations whose Actions differ
        ''' only by the trailing "byID". The service matches the whole string, not a prefix, so each
        ''' request reaches only its own operation. The lowercase "by" in the second name is part of
        ''' its Action and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As RS_CALSAVOGeneral.GetEmailSettingRequest) As RS_CALSAVOGeneral.GetEmailSettingResponse
        
        ''' <summary>
        ''' Update_RptWidget and Update_RptWidgetUser share a prefix but not an Action. Each
        ''' function's parameter is typed to its own wrapper, so passing one operation's request to
        ''' the other does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUser", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidgetUser(ByVal request As RS_CALSAVOGeneral.Update_RptWidgetUserRequest) As RS_CALSAVOGeneral.Update_RptWidgetUserResponse
        
        ''' <summary>
        ''' Get_RptWidgetUserByUserID returns its own response wrapper, distinct from the one
        ''' Get_RptWidgetByUserID returns. Code that reads one cannot be pointed at the other
        ''' without changing the types it unpacks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetUserByUserID(ByVal request As RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDRequest) As RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDResponse
        
        ''' <summary>
        ''' VB allows overloads, but a WCF contract rejects two operations with the same name unless
        ''' OperationContract Name sets them apart. Keep a variant such as the field-name lookup
        ''' below as a separately named function, not an overload of this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidation", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidation(ByVal request As RS_CALSAVOGeneral.GetGroupValidationRequest) As RS_CALSAVOGeneral.GetGroupValidationResponse
        
        ''' <summary>
        ''' GetGroupValidationByFieldName has its own request wrapper. Whatever the caller wants the
        ''' service to use reaches it only through that one parameter and its serialized members;
        ''' nothing else in the function signature travels in the message body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidationByFieldName(ByVal request As RS_CALSAVOGeneral.GetGroupValidationByFieldNameRequest) As RS_CALSAVOGeneral.GetGroupValidationByFieldNameResponse
        
        ''' <summary>
        ''' GetaaDORDAVIOManagerCalsavo and GetaaDORDAVIOManagerCalsavoByIntExt are distinct operations. A change to
        ''' the request shape of one does not carry over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavo(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoResponse
        
        ''' <summary>
        ''' GetaaDORDAVIOManagerCalsavoByIntExt also returns a different response type from
        ''' GetaaDORDAVIOManagerCalsavo. Code that switches from one to the other must change both
        ''' the request it builds and the way it reads the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExt", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtResponse
        
        ''' <summary>
        ''' The GetaaDORDAVIOMngExtMapCashCPPdf stem starts here. The base operation and three By
        ''' variants each keep a distinct name and Action, and Update_aaDORDAVIOMngExtMapCashCPPdf
        ''' further down is a separate operation under the same stem. Adding another variant means a
        ''' new function with new Action, ReplyAction and fault Action strings that the service must
        ''' also recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' ByStockCode and ByStockCodeExtMgrCPCode share a prefix. Dispatch uses the full Action
        ''' string, not the longest match, so ".../GetaaDORDAVIOMngExtMapCashCPPdfByStockCode" never
        ''' reaches the longer variant and the longer one never falls back to this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines and joins into one constant,
        ''' ".../GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeServiceFaultFault". Any re-wrapping must
        ''' keep the two pieces adjacent with no added characters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse
        
        ''' <summary>
        ''' The fault Action joins as "...ByStockCodeExtMgrCPCodeServiceFaultF" &amp; "ault", which
        ''' gives ".../GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse
        
        ''' <summary>
        ''' Update_aaDORDAVIOMngExtMapCashCPPdf keeps an underscore after Update in both the VB name
        ''' and the Action, unlike UpdateaaDORDAVIOPriceChangeLimitCalsavo below. The underscore is
        ''' part of the wire name, so any edit to the Action string must keep it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' AddEventLog declares the same ServiceFault contract as the others, so a ServiceFault the
        ''' service sends surfaces as FaultException(Of ServiceFault). A caller that catches both
        ''' this and FaultException must list the generic type first. It derives from
        ''' FaultException, and VB runs the first Catch whose type matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddEventLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddEventLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEventLog(ByVal request As RS_CALSAVOGeneral.AddEventLogRequest) As RS_CALSAVOGeneral.AddEventLogResponse
        
        ''' <summary>
        ''' UpdateRptAttributeCalsavo is the only write among the report-attribute operations. The four
        ''' that follow are reads with their own Actions and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRptAttributeCalsavo(ByVal request As RS_CALSAVOGeneral.UpdateRptAttributeCalsavoRequest) As RS_CALSAVOGeneral.UpdateRptAttributeCalsavoResponse
        
        ''' <summary>
        ''' GetFundRptAttributeByAttribute and GetStockRptAttributeByAttribute below have parallel
        ''' names but separate request and response types. One wrapper cannot be reused for the
        ''' other, so code that serves both must build and read each type separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptAttributeByAttribute(ByVal request As RS_CALSAVOGeneral.GetFundRptAttributeByAttributeRequest) As RS_CALSAVOGeneral.GetFundRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' XmlSerializerFormat gives no Style, so these operations use document-literal messages.
        ''' The request wrapper's public members and any XML attributes on them decide the element
        ''' names the service reads. Renaming a member there changes the wire format even though
        ''' nothing in this interface changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockRptAttributeByAttribute(ByVal request As RS_CALSAVOGeneral.GetStockRptAttributeByAttributeRequest) As RS_CALSAVOGeneral.GetStockRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' GetReportAttributeByStockCode and GetReportAttributeByRptAttGrpNAttribute drop the Fund
        ''' and Stock prefixes of the two operations above. Each name is matched literally, so
        ''' "ByRptAttGrpNAttribute" must keep its capital N and its exact letters in all three of
        ''' its strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByStockCode(ByVal request As RS_CALSAVOGeneral.GetReportAttributeByStockCodeRequest) As RS_CALSAVOGeneral.GetReportAttributeByStockCodeResponse
        
        ''' <summary>
        ''' XmlSerializer prepares its serializers for each request and response type when the proxy
        ''' first needs them. The first call through a new client can therefore take noticeably
        ''' longer than later calls, which reuse the prepared serializers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeRequest) As RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeResponse
        
        ''' <summary>
        ''' UpdateaaDORDAVIOPriceChangeLimitCalsavo has no underscore after Update, and its Action
        ''' follows the VB name letter for letter. The lowercase "aa" after Update is likewise part
        ''' of the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse
        
        ''' <summary>
        ''' Update_Budget, Get_BudgetDataByID below and GetBudget near the end are three independent
        ''' operations. The interface puts them in no order and the proxy does not link them, so any
        ''' sequence a caller relies on, such as calling one after another, is the caller's to keep.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_Budget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_BudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_BudgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Budget(ByVal request As RS_CALSAVOGeneral.Update_BudgetRequest) As RS_CALSAVOGeneral.Update_BudgetResponse
        
        ''' <summary>
        ''' Get_BudgetDataByID and GetBudget differ by an underscore as well as a suffix, and each
        ''' underscore carries into its Action. The two names can't be brought to one style without
        ''' changing the strings the service matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_BudgetDataByID(ByVal request As RS_CALSAVOGeneral.Get_BudgetDataByIDRequest) As RS_CALSAVOGeneral.Get_BudgetDataByIDResponse
        
        ''' <summary>
        ''' This Action spells "Stockcode" and "CPcode" with a lowercase c, while other operations
        ''' here use "StockCode" and "CPCode". Copy the spelling exactly, because the service
        ''' matches the Action string as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStockcodeProductTypeCPcode(ByVal request As RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeRequest) As RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeResponse
        
        ''' <summary>
        ''' GetDataByqQuotationID keeps the lowercase q before Quotation in both the VB name and the
        ''' Action; that letter is part of the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByqQuotationID(ByVal request As RS_CALSAVOGeneral.GetDataByqQuotationIDRequest) As RS_CALSAVOGeneral.GetDataByqQuotationIDResponse
        
        ''' <summary>
        ''' UpdateFoDORDAVIOQuotationTrn waits for the service's reply like every other write here. A
        ''' timeout on the client does not tell the caller whether the service applied the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrn", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOQuotationTrn(ByVal request As RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnRequest) As RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnResponse
        
        ''' <summary>
        ''' Whatever the request wrapper holds travels inside this single SOAP message. The
        ''' binding's message size and reader quota limits apply to the whole request, and a request
        ''' over those limits fails before the operation runs on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As RS_CALSAVOGeneral.SendMailWithAttachmentsRequest) As RS_CALSAVOGeneral.SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' All three strings are split after "InBackg" and continue with "round", so the Action
        ''' joins into ".../GenerateReportAttachmentAndSendMailInBackground". The operation is not
        ''' marked IsOneWay and returns a response type, so the call waits for that reply whatever
        ''' the name says about background work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackg"& _ 
            "round", ReplyAction:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackg"& _ 
            "roundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackg"& _ 
            "roundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundRequest) As RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundResponse
        
        ''' <summary>
        ''' EmailNoticeNreceipt and SendMailListWithNoticeAndReceipt below have separate Actions and
        ''' separate wrappers. The lowercase "receipt" after the capital N is part of this
        ''' operation's wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailNoticeNreceipt(ByVal request As RS_CALSAVOGeneral.EmailNoticeNreceiptRequest) As RS_CALSAVOGeneral.EmailNoticeNreceiptResponse
        
        ''' <summary>
        ''' A declared ServiceFault does not fault the client channel, but a TimeoutException or
        ''' CommunicationException does. After one of those, the proxy's channel has to be aborted
        ''' and replaced before the next call to this or any other operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithNoticeAndReceipt(ByVal request As RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptRequest) As RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptResponse
        
        ''' <summary>
        ''' Only the fault Action is split here, at "...CrystalReportServiceFaultFau" and "lt". The
        ''' Action and ReplyAction are single literals, giving
        ''' ".../SendMailListWithGenerateCrystalReport" and the same string with "Response"
        ''' appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReport", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportRequest) As RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' Email_GetLog and Email_RefreshEmailStatus carry the "Email_" prefix in both the VB name
        ''' and the Action, unlike EmailNoticeNreceipt. These prefixes are wire names only; the
        ''' interface enforces no grouping by them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_GetLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_GetLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_GetLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_GetLog(ByVal request As RS_CALSAVOGeneral.Email_GetLogRequest) As RS_CALSAVOGeneral.Email_GetLogResponse
        
        ''' <summary>
        ''' A new operation needs the same three attributes as this one, with its own Action
        ''' strings. If XmlSerializerFormat is left out, that operation uses DataContractSerializer
        ''' while the rest use XmlSerializer, and the two serializers can produce different XML for
        ''' the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatus", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_RefreshEmailStatus(ByVal request As RS_CALSAVOGeneral.Email_RefreshEmailStatusRequest) As RS_CALSAVOGeneral.Email_RefreshEmailStatusResponse
        
        ''' <summary>
        ''' AddGeneralStaticCalsavo and UpdateGeneralStaticCalsavo take different request wrappers.
        ''' The caller picks the operation and builds its matching type; the interface offers no
        ''' combined add-or-update call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralStaticCalsavo(ByVal request As RS_CALSAVOGeneral.AddGeneralStaticCalsavoRequest) As RS_CALSAVOGeneral.AddGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' UpdateGeneralStaticCalsavo, like every operation here, is a Function that returns a
        ''' typed response. A caller that needs the outcome reads it from that response, while a
        ''' ServiceFault arrives as an exception instead of a return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticCalsavo(ByVal request As RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoRequest) As RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' ServiceFault is written unqualified in every FaultContract, so it resolves through the
        ''' enclosing namespace or the Imports. If two imported namespaces each defined a
        ''' ServiceFault, these GetType references would become ambiguous and stop compiling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataResponse
        
        ''' <summary>
        ''' GetaaDORDAVIOGeneralStaticCalsavoOneRowData has its own response type, separate from
        ''' GetaaDORDAVIOGeneralStaticCalsavoData above. Switching a caller between the two changes
        ''' both the wrapper it sends and the way it unpacks the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse
        
        ''' <summary>
        ''' The lowercase "by" and "q" in GetaaDORDAVIOGeneralStaticSdfbyqTable carry unchanged into
        ''' its Action, ReplyAction and fault Action. All three must agree letter for letter with
        ''' the names the service exposes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTable", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse
        
        ''' <summary>
        ''' The Action strings join as ".../GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn", with
        ''' "Response" or "ServiceFaultFault" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColu"& _ 
            "mn", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColu"& _ 
            "mnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColu"& _ 
            "mnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse
        
        ''' <summary>
        ''' The Action strings join as ".../GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName", with
        ''' "Response" or "ServiceFaultFault" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFiel"& _ 
            "dName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFiel"& _ 
            "dNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFiel"& _ 
            "dNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse
        
        ''' <summary>
        ''' UpdateGeneralStaticSdHst and InsertGeneralStaticSdHst further down are distinct Actions.
        ''' The interface does not choose between them, so the caller decides which of the two
        ''' operations to call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticSdHst(ByVal request As RS_CALSAVOGeneral.UpdateGeneralStaticSdHstRequest) As RS_CALSAVOGeneral.UpdateGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' The Action strings join as
        ''' ".../GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode", with "Response" or
        ''' "ServiceFaultFault" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamen"& _ 
            "FieldNamenIDCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamen"& _ 
            "FieldNamenIDCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamen"& _ 
            "FieldNamenIDCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse
        
        ''' <summary>
        ''' InsertGeneralStaticSdHst comes after the date-based read, but the order of functions in
        ''' the interface has no effect on dispatch. The service routes by Action, so functions can
        ''' be reordered here without changing anything on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertGeneralStaticSdHst(ByVal request As RS_CALSAVOGeneral.InsertGeneralStaticSdHstRequest) As RS_CALSAVOGeneral.InsertGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' GetBudget takes a GetBudgetRequest, not the Get_BudgetDataByIDRequest used earlier. The
        ''' wrapper is a reference passed ByVal, so the proxy serializes the caller's own object,
        ''' and that object should not be changed from another thread while the call is in progress.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetBudget", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetBudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetBudgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBudget(ByVal request As RS_CALSAVOGeneral.GetBudgetRequest) As RS_CALSAVOGeneral.GetBudgetResponse
        
        ''' <summary>
        ''' GetFileUploadOptionCalsavo declares the same ServiceFault detail type, under the same
        ''' XML name and namespace, as every other operation in the contract. One Catch block for
        ''' FaultException(Of ServiceFault) therefore covers a declared fault from any of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFileUploadOptionCalsavo(ByVal request As RS_CALSAVOGeneral.GetFileUploadOptionCalsavoRequest) As RS_CALSAVOGeneral.GetFileUploadOptionCalsavoResponse
        
        ''' <summary>
        ''' GetEmailSettingbyID returns GetEmailSettingbyIDResponse, not GetEmailSettingResponse.
        ''' Code written against GetEmailSetting's result has to be changed to read this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As RS_CALSAVOGeneral.GetEmailSettingbyIDRequest) As RS_CALSAVOGeneral.GetEmailSettingbyIDResponse
        
        ''' <summary>
        ''' GetspGetCRExportDistinctValue is the last operation in the contract. Its three strings
        ''' are single literals built by the same pattern as the others:
        ''' ".../GetspGetCRExportDistinctValue", then the same with "Response", then the same with
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValue", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetspGetCRExportDistinctValue(ByVal request As RS_CALSAVOGeneral.GetspGetCRExportDistinctValueRequest) As RS_CALSAVOGeneral.GetspGetCRExportDistinctValueResponse
        
    End Interface
    
End Namespace
