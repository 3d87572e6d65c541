' Declares the client-side contract for a SOAP service. Each operation pairs one request object
' with one response object. A channel or client built on this interface turns a call into a
' message whose action header is the operation's Action string, then waits for the reply carrying
' the matching ReplyAction. Every operation declares ServiceFault as its fault detail and uses
' XmlSerializer, with fault support, for message bodies. No state is shared between operations and
' no call order is enforced here. Option Strict forbids implicit narrowing and late binding, and
' Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On

Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint's contract setting in configuration must
    ''' match exactly, including the namespace prefix, for the endpoint to be found; renaming the
    ''' interface alone does not change it. No Namespace is set on the contract, so WCF uses its
    ''' default contract namespace, which is the same base every explicit Action string below starts
    ''' with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFGeneralService")>  _
    Public Interface ISDFGeneralService
        
        ''' <summary>
        ''' Action is what the service dispatches on and ReplyAction labels the reply; both are
        ''' plain literals, so a typo compiles but fails only at run time. The fault Action follows
        ''' a fixed pattern: the operation Action, then the detail type name, then Fault, so
        ''' Update_RptWidget becomes Update_RptWidgetServiceFaultFault. SupportFaults:=True makes
        ''' XmlSerializer, not DataContractSerializer, read the ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidget(ByVal request As Update_RptWidgetRequest) As Update_RptWidgetResponse
        
        ''' <summary>
        ''' Because no IsOneWay setting appears, this and every other operation is request-reply:
        ''' the calling thread blocks until the response message or a fault arrives, or until the
        ''' binding's send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetByUserID(ByVal request As Get_RptWidgetByUserIDRequest) As Get_RptWidgetByUserIDResponse
        
        ''' <summary>
        ''' When the service returns a fault whose action and detail match the FaultContract above,
        ''' the client surfaces it as FaultException(Of ServiceFault), so callers can catch that
        ''' type and read its Detail; any undeclared fault arrives as a plain FaultException
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As GetEmailSettingRequest) As GetEmailSettingResponse
        
        ''' <summary>
        ''' Each Action must be unique within the contract. WCF checks this when it builds the
        ''' contract description, so copying an attribute block for a new operation without changing
        ''' its Action makes channel creation throw rather than misrouting the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUser", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidgetUser(ByVal request As Update_RptWidgetUserRequest) As Update_RptWidgetUserResponse
        
        ''' <summary>
        ''' The fault Name and Namespace give the XML element name and namespace the ServiceFault
        ''' detail is expected under; the namespace has the DataContract default form of a fixed
        ''' base plus a CLR namespace, so the service must keep producing exactly that element for
        ''' the typed fault to be recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetUserByUserID(ByVal request As Get_RptWidgetUserByUserIDRequest) As Get_RptWidgetUserByUserIDResponse
        
        ''' <summary>
        ''' All inputs and outputs travel inside the request and response types. Since the signature
        ''' is one object in and one object out, adding a parameter means changing those types and
        ''' what the service expects of them, not this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidation", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidation(ByVal request As GetGroupValidationRequest) As GetGroupValidationResponse
        
        ''' <summary>
        ''' Only the Action and ReplyAction strings and the message bodies identify a call on the
        ''' wire; the order in which operations are declared in this interface has no effect on
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidationByFieldName(ByVal request As GetGroupValidationByFieldNameRequest) As GetGroupValidationByFieldNameResponse
        
        ''' <summary>
        ''' With XmlSerializer in use, the shape of the request and response bodies follows
        ''' XmlSerializer rules applied to those types, so serialization attributes on them, not
        ''' anything on this interface, control element names and order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavo(ByVal request As GetaaDORDAVIOManagerCalsavoRequest) As GetaaDORDAVIOManagerCalsavoResponse
        
        ''' <summary>
        ''' This is distinct from GetaaDORDAVIOManagerCalsavo by Action and by request type. The filter
        ''' travels in the request message, not in the operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExt", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As GetaaDORDAVIOManagerCalsavoByIntExtRequest) As GetaaDORDAVIOManagerCalsavoByIntExtResponse
        
        ''' <summary>
        ''' This and the three Get operations after it share a name stem and differ in their By
        ''' suffix and in their request and response types. Each has its own Action, so the caller
        ''' picks the filter by choosing the method, and each is a separate operation on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As GetaaDORDAVIOMngExtMapCashCPPdfRequest) As GetaaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' Request types are distinct per operation even where names overlap, so the compiler
        ''' rejects passing a GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest to the unfiltered
        ''' GetaaDORDAVIOMngExtMapCashCPPdf or the other way round.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse
        
        ''' <summary>
        ''' Like its siblings, this operation differs only in its Action and message pair. The fault
        ''' contract is identical across the whole interface, so error handling written against
        ''' FaultException(Of ServiceFault) covers every call here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse
        
        ''' <summary>
        ''' The fault Action literal is split across two lines with &amp; _, which VB joins at
        ''' compile time: the piece ending in ServiceF and the piece aultFault give
        ''' ...ServiceFaultFault. The split point carries no meaning, but any re-wrapping must keep
        ''' every character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse
        
        ''' <summary>
        ''' Update operations are request-reply exactly like the Get ones, so the caller always
        ''' receives a response message or a fault back and never gets fire-and-forget behaviour
        ''' from this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As Update_aaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' AddEventLog is request-reply as well, so each call through it costs a full round trip
        ''' and blocks the caller; a fault raised here propagates to the caller like any other
        ''' operation's fault unless it is caught.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddEventLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddEventLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEventLog(ByVal request As AddEventLogRequest) As AddEventLogResponse
        
        ''' <summary>
        ''' Every member carries the same three attributes. A new operation needs all three,
        ''' including SupportFaults:=True, because XmlSerializerFormat is set per operation here,
        ''' and without it that one operation would fall back to DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRptAttributeCalsavo(ByVal request As UpdateRptAttributeCalsavoRequest) As UpdateRptAttributeCalsavoResponse
        
        ''' <summary>
        ''' GetFundRptAttributeByAttribute and the next operation have separate request and response
        ''' types even though their Action paths differ only in the leading word, so the two cannot
        ''' be merged on the client without a matching change on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptAttributeByAttribute(ByVal request As GetFundRptAttributeByAttributeRequest) As GetFundRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' Its Action differs from the previous operation's only by Stock versus Fund. Each Action
        ''' must be unique and is matched only as a string, so both must stay exactly as the service
        ''' publishes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockRptAttributeByAttribute(ByVal request As GetStockRptAttributeByAttributeRequest) As GetStockRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' In every operation here the ReplyAction is the Action with Response appended; for
        ''' example, GetReportAttributeByStockCode pairs with GetReportAttributeByStockCodeResponse.
        ''' Keep the pair in step when either one changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByStockCode(ByVal request As GetReportAttributeByStockCodeRequest) As GetReportAttributeByStockCodeResponse
        
        ''' <summary>
        ''' Fault detail for this and every other operation is read by XmlSerializer because of
        ''' SupportFaults:=True, so ServiceFault must be a type XmlSerializer can handle: public,
        ''' with a public parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As GetReportAttributeByRptAttGrpNAttributeRequest) As GetReportAttributeByRptAttGrpNAttributeResponse
        
        ''' <summary>
        ''' If the service raises a fault not declared here, or the ServiceFault detail cannot be
        ''' deserialized, the client sees a plain FaultException without typed detail. Callers that
        ''' catch only FaultException(Of ServiceFault) will let it pass through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse
        
        ''' <summary>
        ''' Transport failures, such as an unreachable endpoint or an expired timeout, are not
        ''' faults; they surface from the channel as CommunicationException or TimeoutException, so
        ''' callers need handlers beyond the declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_Budget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_BudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_BudgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Budget(ByVal request As Update_BudgetRequest) As Update_BudgetResponse
        
        ''' <summary>
        ''' Get_BudgetDataByID and GetBudget further down are separate operations with separate
        ''' Actions and message types; nothing in the contract ties their results together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_BudgetDataByID(ByVal request As Get_BudgetDataByIDRequest) As Get_BudgetDataByIDResponse
        
        ''' <summary>
        ''' The mixed casing in names such as Stockcode and CPcode is part of the Action string.
        ''' SOAP action matching is an exact, case-sensitive string comparison, so the casing must
        ''' be kept character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStockcodeProductTypeCPcode(ByVal request As GetDataByStockcodeProductTypeCPcodeRequest) As GetDataByStockcodeProductTypeCPcodeResponse
        
        ''' <summary>
        ''' The lower-case q in GetDataByqQuotationID appears in the method name, the Action, the
        ''' ReplyAction and the fault Action; all four need to stay in step if the service changes
        ''' any one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByqQuotationID(ByVal request As GetDataByqQuotationIDRequest) As GetDataByqQuotationIDResponse
        
        ''' <summary>
        ''' No operation here depends on another having been called first. Any ordering, such as
        ''' reading data before updating it, has to be enforced by callers or by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrn", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOQuotationTrn(ByVal request As UpdateFoDORDAVIOQuotationTrnRequest) As UpdateFoDORDAVIOQuotationTrnResponse
        
        ''' <summary>
        ''' As with every operation here, the call returns only when the reply arrives. Any work the
        ''' service does before replying therefore adds directly to the caller's wait and counts
        ''' against the send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As SendMailWithAttachmentsRequest) As SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' Despite the name, this is still request-reply: the caller blocks until a reply message
        ''' arrives. Its ReplyAction and fault Action are both split with &amp; _; joined,
        ''' ...InBackg and roundResponse give ...InBackgroundResponse, which is the Action plus
        ''' Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackground", ReplyAction:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackg"& _ 
            "roundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackgroundServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As GenerateReportAttachmentAndSendMailInBackgroundRequest) As GenerateReportAttachmentAndSendMailInBackgroundResponse
        
        ''' <summary>
        ''' EmailNoticeNreceipt keeps its capital N mid-name in every string. The next operation
        ''' spells its name differently, and the two are unrelated operations on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailNoticeNreceipt(ByVal request As EmailNoticeNreceiptRequest) As EmailNoticeNreceiptResponse
        
        ''' <summary>
        ''' SendMailListWithNoticeAndReceipt and the next operation share a prefix but have distinct
        ''' Actions and message types, so each can change independently on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithNoticeAndReceipt(ByVal request As SendMailListWithNoticeAndReceiptRequest) As SendMailListWithNoticeAndReceiptResponse
        
        ''' <summary>
        ''' The fault contract here is the same ServiceFault as everywhere else, so any failure the
        ''' service reports as a declared fault reaches the caller with the same detail type,
        ''' whatever the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReport", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As SendMailListWithGenerateCrystalReportRequest) As SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' Email_GetLog and Email_RefreshEmailStatus use the underscore style in all their strings.
        ''' The underscore is part of each Action, so it must be preserved exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_GetLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_GetLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_GetLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_GetLog(ByVal request As Email_GetLogRequest) As Email_GetLogResponse
        
        ''' <summary>
        ''' The contract declares no SessionMode, so nothing in it guarantees that successive calls
        ''' through one channel reach the same service instance. Each call should be treated as
        ''' independent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatus", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_RefreshEmailStatus(ByVal request As Email_RefreshEmailStatusRequest) As Email_RefreshEmailStatusResponse
        
        ''' <summary>
        ''' AddGeneralStaticCalsavo and UpdateGeneralStaticCalsavo are two separate operations, and
        ''' the contract has no combined call, so callers must choose the right one themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralStaticCalsavo(ByVal request As AddGeneralStaticCalsavoRequest) As AddGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' After a FaultException the client channel remains usable for further calls. After a
        ''' communication error it enters the Faulted state and must be aborted and replaced, not
        ''' reused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticCalsavo(ByVal request As UpdateGeneralStaticCalsavoRequest) As UpdateGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' GetaaDORDAVIOGeneralStaticCalsavoData and the OneRow operation next are distinct
        ''' operations. Which rows each returns is decided by the service and by their request
        ''' types, so callers should not assume one result is a subset of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As GetaaDORDAVIOGeneralStaticCalsavoDataResponse
        
        ''' <summary>
        ''' The OneRow operation has its own response type, so code that reads the previous
        ''' operation's response cannot be reused on this one without adapting it to the different
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse
        
        ''' <summary>
        ''' Sdfbyq in this name, with its lower-case q, is part of the Action and must stay exactly
        ''' as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTable", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As GetaaDORDAVIOGeneralStaticSdfbyqTableResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split: ...ColumnR and esponse join to
        ''' ...ColumnResponse, and ...ServiceF and aultFault join to ...ServiceFaultFault. The
        ''' joined strings are what the service sees, so a text search for a full Action may miss
        ''' these lines.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse
        
        ''' <summary>
        ''' The same splitting applies here: ...FieldNam and eResponse join to ...FieldNameResponse,
        ''' and ...FieldNameService and FaultFault join to ...FieldNameServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNam"& _ 
            "eResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse
        
        ''' <summary>
        ''' UpdateGeneralStaticSdHst and InsertGeneralStaticSdHst below are separate Actions with
        ''' separate message types. Nothing in this contract decides which one a given change needs;
        ''' that choice rests with callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticSdHst(ByVal request As UpdateGeneralStaticSdHstRequest) As UpdateGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' The ReplyAction and fault Action are both split here. Joined, they read
        ''' ...FieldNamenIDCodeResponse and ...FieldNamenIDCodeServiceFaultFault, each exactly the
        ''' unsplit Action with its usual suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenF"& _ 
            "ieldNamenIDCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDC"& _ 
            "odeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse
        
        ''' <summary>
        ''' The attributes on every operation are read when the channel factory builds the contract
        ''' description. An error in any of them, such as a duplicate Action, therefore surfaces
        ''' when the first channel is created, not when this particular method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertGeneralStaticSdHst(ByVal request As InsertGeneralStaticSdHstRequest) As InsertGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' GetBudget and Get_BudgetDataByID differ in naming style as well as in message types;
        ''' each spelling is fixed by its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetBudget", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetBudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetBudgetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBudget(ByVal request As GetBudgetRequest) As GetBudgetResponse
        
        ''' <summary>
        ''' The interface is public and its members carry no bodies, so a test double can implement
        ''' it directly and return prepared response objects without any WCF channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFileUploadOptionCalsavo(ByVal request As GetFileUploadOptionCalsavoRequest) As GetFileUploadOptionCalsavoResponse
        
        ''' <summary>
        ''' GetEmailSettingbyID, with lower-case by, is a separate operation from GetEmailSetting
        ''' near the top. Their Actions differ only by the suffix, and the casing of that suffix
        ''' must match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As GetEmailSettingbyIDRequest) As GetEmailSettingbyIDResponse
        
        ''' <summary>
        ''' A new operation added after this last one needs its own unique Action, a ReplyAction and
        ''' fault Action following the same pattern, the same three attributes, and its own request
        ''' and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValue", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetspGetCRExportDistinctValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetspGetCRExportDistinctValue(ByVal request As GetspGetCRExportDistinctValueRequest) As GetspGetCRExportDistinctValueResponse
        
    End Interface
    
End Namespace
