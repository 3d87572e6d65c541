' Declares the client-side WCF contract for a remote settings service, where each function stands
' for one SOAP request-reply exchange named by its Action string. A caller gets an implementation
' by building a proxy or ChannelFactory channel over this interface, fills one request object,
' calls the matching function, and blocks until a response object or a fault comes back. No state
' is shared between operations; what ties them together is the Action naming pattern, the shared
' ServiceFault detail type, and XmlSerializer-based message formatting. The server matches these
' strings and types verbatim, so every edit must keep them identical to what the service
' publishes.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' GeneratedCode marks the interface as tool output. ConfigurationName replaces the interface's
    ''' full .NET name when WCF looks up the client endpoint in the application config. An endpoint
    ''' entry must therefore name the contract as "RS_Setting.ISDFGeneralService", without the
    ''' PelnoVik prefix that the parameter types carry. If it doesn't, building the proxy or
    ''' ChannelFactory fails to find a matching endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Setting.ISDFGeneralService")>  _
    Public Interface ISDFGeneralService
        
        ''' <summary>
        ''' Every operation in the contract has this same three-attribute shape. Action is the
        ''' header the server dispatches on, and ReplyAction is that Action with "Response"
        ''' appended. FaultContract registers ServiceFault as the typed fault detail under its own
        ''' action, Action plus "ServiceFaultFault", here …Update_RptWidgetServiceFaultFault. A
        ''' fault arriving with that action becomes FaultException(Of ServiceFault); a fault whose
        ''' action or detail doesn't match is raised as a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidget(ByVal request As PelnoVik.RS_Setting.Update_RptWidgetRequest) As PelnoVik.RS_Setting.Update_RptWidgetResponse
        
        ''' <summary>
        ''' XmlSerializerFormat moves the message bodies from DataContractSerializer to
        ''' XmlSerializer, so request and response types are read through their public members and
        ''' Xml attributes. SupportFaults:=true sends the ServiceFault detail through XmlSerializer
        ''' as well. For that reason the fault's Name and Namespace must equal the element the
        ''' server writes. Reading widget data is a separate action from Update_RptWidget, with its
        ''' own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetByUserID(ByVal request As PelnoVik.RS_Setting.Get_RptWidgetByUserIDRequest) As PelnoVik.RS_Setting.Get_RptWidgetByUserIDResponse
        
        ''' <summary>
        ''' The server receives only what this request object carries. GetEmailSettingbyID, at the
        ''' end of the contract, is a different action with a different request type. Choosing
        ''' between a general lookup and a lookup by ID therefore means calling a different method,
        ''' not filling another field.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As PelnoVik.RS_Setting.GetEmailSettingRequest) As PelnoVik.RS_Setting.GetEmailSettingResponse
        
        ''' <summary>
        ''' The Action is given explicitly, so renaming the .NET method leaves the wire contract
        ''' unchanged. Editing the string, however, changes what the server receives.
        ''' Update_RptWidgetUser and Update_RptWidget differ only by a suffix, yet they reach
        ''' different server operations. A typo in either string gives an action the server rejects,
        ''' rather than quietly calling the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUser", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_RptWidgetUserServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_RptWidgetUser(ByVal request As PelnoVik.RS_Setting.Update_RptWidgetUserRequest) As PelnoVik.RS_Setting.Update_RptWidgetUserResponse
        
        ''' <summary>
        ''' Calls are synchronous. The method returns only after the reply has been deserialized
        ''' into Get_RptWidgetUserByUserIDResponse. A timeout raises TimeoutException and a broken
        ''' connection raises a communication exception, so nothing is returned in either case.
        ''' Callers that need a fallback value must catch these around the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_RptWidgetUserByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_RptWidgetUserByUserID(ByVal request As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDRequest) As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDResponse
        
        ''' <summary>
        ''' The request and response wrapper types are specific to this operation. Reusing a
        ''' response type from another lookup, even one with similar fields, will not compile
        ''' against this signature. That keeps each call tied to the shape the server returns for
        ''' this Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidation", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidation(ByVal request As PelnoVik.RS_Setting.GetGroupValidationRequest) As PelnoVik.RS_Setting.GetGroupValidationResponse
        
        ''' <summary>
        ''' The fault Action is written as two literals joined with &amp;. Visual Basic folds
        ''' concatenated string constants into one constant at compile time, which attribute
        ''' arguments require. Joined, the text reads
        ''' …GetGroupValidationByFieldNameServiceFaultFault, the Action plus "ServiceFaultFault". If
        ''' a re-wrap drops or doubles a character, this operation's typed faults stop mapping to
        ''' ServiceFault and arrive untyped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetGroupValidationByFieldNameServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGroupValidationByFieldName(ByVal request As PelnoVik.RS_Setting.GetGroupValidationByFieldNameRequest) As PelnoVik.RS_Setting.GetGroupValidationByFieldNameResponse
        
        ''' <summary>
        ''' All three strings fit without a join here. The ByIntExt lookup that follows has its own
        ''' Action, reply and request type, so a GetaaDORDAVIOManagerCalsavoRequest cannot be passed
        ''' to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavo(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoResponse
        
        ''' <summary>
        ''' "ByIntExt" is part of the Action text, so the server treats this as an operation
        ''' separate from GetaaDORDAVIOManagerCalsavo. Its reply action is …ByIntExtResponse and its
        ''' fault action is …ByIntExtServiceFaultFault. Those three strings must change together if
        ''' the server ever renames the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExt", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOManagerCalsavoByIntExtServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtResponse
        
        ''' <summary>
        ''' The split falls inside a word: "...ServiceFaul" &amp; "t" joins to
        ''' "...GetaaDORDAVIOMngExtMapCashCPPdfServiceFaultFault". Re-wrapping the line must preserve
        ''' that exact result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' The four GetaaDORDAVIOMngExtMapCashCPPdf lookups and the plain one each have their own action
        ''' and request type, so the server sees them as distinct operations. Switching between them
        ''' means calling a different method, not reusing one request type with other fields filled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action splits "…ByExtMgrCPCodeSe" &amp; "rviceFaultFault", which joins to
        ''' …GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeServiceFaultFault. The request Action and
        ''' ReplyAction are written whole on the first line. Only the fault string has to be checked
        ''' after a re-wrap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse
        
        ''' <summary>
        ''' This lookup combines both keys in one operation. It is not the result of calling the
        ''' StockCode and ExtMgrCPCode lookups one after the other. The fault Action splits
        ''' "…ByStockCodeExtM" &amp; "grCPCodeServiceFaultFault" and joins to the Action plus
        ''' "ServiceFaultFault". The long request Action is written whole, because Visual Basic sets
        ''' no limit on line length.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtM"& _ 
            "grCPCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse
        
        ''' <summary>
        ''' The update for the same mapping is a separate action from the lookups above. A request
        ''' type built for a lookup cannot be sent here, because the method signature only accepts
        ''' Update_aaDORDAVIOMngExtMapCashCPPdfRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdf", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_aaDORDAVIOMngExtMapCashCPPdfServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' OperationContract sets no IsOneWay, so even this logging call is request-reply. The
        ''' caller waits for AddEventLogResponse, and a server failure reaches it as an exception.
        ''' Code that logs from inside its own error handler should be ready for this call to throw
        ''' as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddEventLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddEventLogServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEventLog(ByVal request As PelnoVik.RS_Setting.AddEventLogRequest) As PelnoVik.RS_Setting.AddEventLogResponse
        
        ''' <summary>
        ''' This name has no underscore after "Update", unlike Update_RptWidget and Update_Budget.
        ''' Both styles appear in the contract, and each Action must keep the exact spelling the
        ''' server publishes. Making the names consistent on the client side alone would break
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateRptAttributeCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRptAttributeCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoRequest) As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoResponse
        
        ''' <summary>
        ''' The fault Action splits "…ByAttributeServiceFault" &amp; "Fault" into
        ''' …GetFundRptAttributeByAttributeServiceFaultFault. The Fund and Stock lookups that follow
        ''' have the same shape but separate actions and request types, so one request object cannot
        ''' serve both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFundRptAttributeByAttributeServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptAttributeByAttribute(ByVal request As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeRequest) As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' Here the split falls inside a word, "…ServiceFaul" &amp; "tFault", which joins to
        ''' …GetStockRptAttributeByAttributeServiceFaultFault. Only the joined constant reaches WCF,
        ''' so the position of the break does not matter as long as no character is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetStockRptAttributeByAttributeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockRptAttributeByAttribute(ByVal request As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeRequest) As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeResponse
        
        ''' <summary>
        ''' The fault Action joins "…ByStockCodeServiceFault" &amp; "Fault". This lookup is keyed by
        ''' stock code. GetReportAttributeByRptAttGrpNAttribute, which follows, is a different
        ''' action with a different request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByStockCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByStockCode(ByVal request As PelnoVik.RS_Setting.GetReportAttributeByStockCodeRequest) As PelnoVik.RS_Setting.GetReportAttributeByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action splits mid-word, "…Ser" &amp; "viceFaultFault", and joins to
        ''' …GetReportAttributeByRptAttGrpNAttributeServiceFaultFault. The "N" inside the operation
        ''' name is part of the text the server matches and must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttribute", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetReportAttributeByRptAttGrpNAttributeSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeRequest) As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeResponse
        
        ''' <summary>
        ''' The fault Action joins "...LimitCalsavoServiceFaul" &amp; "tFault" into
        ''' "...UpdateaaDORDAVIOPriceChangeLimitCalsavoServiceFaultFault". Only that joined string is
        ''' compared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateaaDORDAVIOPriceChangeLimitCalsavoServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse
        
        ''' <summary>
        ''' Update_Budget, Get_BudgetDataByID and the later GetBudget are three separate actions
        ''' with three request types. Code that switches from one read to the other must build a
        ''' different request object and call a different method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Update_Budget", ReplyAction:="http://tempuri.org/ISDFGeneralService/Update_BudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Update_BudgetServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Budget(ByVal request As PelnoVik.RS_Setting.Update_BudgetRequest) As PelnoVik.RS_Setting.Update_BudgetResponse
        
        ''' <summary>
        ''' Like every operation here, this one returns its data wrapped in a response object
        ''' specific to this call. A fault declared as ServiceFault arrives as an exception, not as
        ''' an empty or partly filled Get_BudgetDataByIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByID", ReplyAction:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Get_BudgetDataByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_BudgetDataByID(ByVal request As PelnoVik.RS_Setting.Get_BudgetDataByIDRequest) As PelnoVik.RS_Setting.Get_BudgetDataByIDResponse
        
        ''' <summary>
        ''' "Stockcode" and "CPcode" are spelled with a lowercase c here, while other operations use
        ''' "StockCode" and "CPCode". Action matching is an exact string comparison, so this casing
        ''' must stay. The fault Action joins "…Service" &amp; "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcode", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByStockcodeProductTypeCPcodeService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStockcodeProductTypeCPcode(ByVal request As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeRequest) As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeResponse
        
        ''' <summary>
        ''' "qQuotationID" is part of the Action exactly as written, including the lowercase q. All
        ''' three strings for this operation are single literals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetDataByqQuotationIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByqQuotationID(ByVal request As PelnoVik.RS_Setting.GetDataByqQuotationIDRequest) As PelnoVik.RS_Setting.GetDataByqQuotationIDResponse
        
        ''' <summary>
        ''' This update is its own action, separate from GetDataByqQuotationID. Reading a record and
        ''' writing it back takes two round trips with two different request types, and nothing in
        ''' this contract ties the two calls together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrn", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateFoDORDAVIOQuotationTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOQuotationTrn(ByVal request As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnRequest) As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnResponse
        
        ''' <summary>
        ''' The whole request object travels in one SOAP message. Any content it carries counts
        ''' toward the binding's message size quota on the receiving side, and going over that quota
        ''' fails the call with an exception rather than a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As PelnoVik.RS_Setting.SendMailWithAttachmentsRequest) As PelnoVik.RS_Setting.SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' "InBackground" is only part of the name. The contract is still request-reply, so the
        ''' caller waits for a response message. Two strings are split mid-word: the ReplyAction
        ''' joins "…InBackgroundRes" &amp; "ponse", and the fault Action joins "…InBackgr" &amp;
        ''' "oundServiceFaultFault". A broken ReplyAction makes WCF reject every reply to this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackground", ReplyAction:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackgroundRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GenerateReportAttachmentAndSendMailInBackgr"& _ 
            "oundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundRequest) As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundResponse
        
        ''' <summary>
        ''' "Nreceipt" is part of the Action as written. This operation is distinct from
        ''' SendMailListWithNoticeAndReceipt below, which has its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/EmailNoticeNreceiptServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailNoticeNreceipt(ByVal request As PelnoVik.RS_Setting.EmailNoticeNreceiptRequest) As PelnoVik.RS_Setting.EmailNoticeNreceiptResponse
        
        ''' <summary>
        ''' The fault Action joins "…AndReceiptService" &amp; "FaultFault" into
        ''' …SendMailListWithNoticeAndReceiptServiceFaultFault. It keeps the
        ''' Action-plus-"ServiceFaultFault" pattern that all fault actions in this contract follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceipt", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithNoticeAndReceiptService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithNoticeAndReceipt(ByVal request As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptRequest) As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptResponse
        
        ''' <summary>
        ''' The fault Action splits inside "Service": "…ReportServ" &amp; "iceFaultFault". Joined,
        ''' it must read exactly as the Action followed by "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReport", ReplyAction:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/SendMailListWithGenerateCrystalReportServ"& _ 
            "iceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportRequest) As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' Email_GetLog and Email_RefreshEmailStatus are the only names here that use the "Email_"
        ''' prefix with an underscore. That form is part of their Actions and must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_GetLog", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_GetLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_GetLogServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_GetLog(ByVal request As PelnoVik.RS_Setting.Email_GetLogRequest) As PelnoVik.RS_Setting.Email_GetLogResponse
        
        ''' <summary>
        ''' The fault Action ends with a lone "t" on the continuation: "…ServiceFaultFaul" &amp;
        ''' "t". Re-wrapping must keep that last character, or typed faults from this call will not
        ''' map to ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatus", ReplyAction:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/Email_RefreshEmailStatusServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_RefreshEmailStatus(ByVal request As PelnoVik.RS_Setting.Email_RefreshEmailStatusRequest) As PelnoVik.RS_Setting.Email_RefreshEmailStatusResponse
        
        ''' <summary>
        ''' Adding and updating these records are two actions with two request types. Whether a
        ''' record is new is decided by the caller choosing which method to call; a single upsert
        ''' request is not available.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/AddGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralStaticCalsavo(ByVal request As PelnoVik.RS_Setting.AddGeneralStaticCalsavoRequest) As PelnoVik.RS_Setting.AddGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' Like the other operations, this update runs as one synchronous exchange. Its success is
        ''' signalled by returning UpdateGeneralStaticCalsavoResponse without an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoRequest) As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' The fault Action splits three characters from its end, "…ServiceFaultFau" &amp; "lt". It
        ''' joins to …GetaaDORDAVIOGeneralStaticCalsavoDataServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDataServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataResponse
        
        ''' <summary>
        ''' This OneRowData variant is a separate action from the Data lookup above. The fault
        ''' Action splits "…ServiceF" &amp; "aultFault" and joins to the Action plus
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowData", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoOneRowDataServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse
        
        ''' <summary>
        ''' This name uses "Sdf" where its neighbours use "Calsavo", and the server matches it as
        ''' written. The fault Action joins "…ServiceFa" &amp; "ultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTable", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticSdfbyqTableServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse
        
        ''' <summary>
        ''' The lowercase "byq" and "nq" pieces are part of the Action and must keep their case. The
        ''' fault Action splits inside "Column": "…nqColu" &amp; "mnServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColu"& _ 
            "mnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse
        
        ''' <summary>
        ''' Two strings are split here. The ReplyAction joins "…FieldNameRespons" &amp; "e", and the
        ''' fault Action joins "…FieldNa" &amp; "meServiceFaultFault". A lost character in the
        ''' ReplyAction makes WCF reject every reply, while one in the fault Action only affects how
        ''' faults are typed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNa"& _ 
            "meServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse
        
        ''' <summary>
        ''' The action text uses "SdHst" exactly as written, and the server matches it verbatim. It
        ''' must keep that spelling even though neighbouring operations use "Calsavo".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/UpdateGeneralStaticSdHstServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGeneralStaticSdHst(ByVal request As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstRequest) As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' The request Action itself is split here, as "...NamenIDCo" &amp; "de". It joins to
        ''' "...GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode". Because this is the
        ''' string the server dispatches on, a slip in the join makes every call to this operation
        ''' fail, not just the fault mapping. The fault Action below is split mid-word as well and
        ''' must also join back exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCo"& _ 
            "de", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetaaDORDAVIOGeneralStaticHstbyDatenTableNamen"& _ 
            "FieldNamenIDCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse
        
        ''' <summary>
        ''' Insert and Update for SdHst records are separate actions with separate request types, as
        ''' with the Add/Update pair for the Calsavo records above. The caller decides which one
        ''' applies before making the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHst", ReplyAction:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/InsertGeneralStaticSdHstServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertGeneralStaticSdHst(ByVal request As PelnoVik.RS_Setting.InsertGeneralStaticSdHstRequest) As PelnoVik.RS_Setting.InsertGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' GetBudget is a separate read from Get_BudgetDataByID, with no underscore in its name.
        ''' Its strings follow the same Action, Response and ServiceFaultFault pattern, all written
        ''' as single literals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetBudget", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetBudgetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetBudgetServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBudget(ByVal request As PelnoVik.RS_Setting.GetBudgetRequest) As PelnoVik.RS_Setting.GetBudgetResponse
        
        ''' <summary>
        ''' The fault action for this operation must still read
        ''' …GetFileUploadOptionCalsavoServiceFaultFault once the continuation is joined. Check the
        ''' full joined text, not just the first line, after any edit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavo", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetFileUploadOptionCalsavoServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFileUploadOptionCalsavo(ByVal request As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoRequest) As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoResponse
        
        ''' <summary>
        ''' "byID" is lowercase here, unlike "ByID" in Get_BudgetDataByID, and the server compares
        ''' Actions exactly. Any operation added after this one needs matching Action, ReplyAction
        ''' and fault strings. A call whose Action the server does not publish fails with an
        ''' action-not-supported fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISDFGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As PelnoVik.RS_Setting.GetEmailSettingbyIDRequest) As PelnoVik.RS_Setting.GetEmailSettingbyIDResponse
        
    End Interface
    
End Namespace
