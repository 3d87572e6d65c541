' Declares a WCF service contract that callers use through a proxy to reach a remote SOAP service.
' Each function but one sends a single typed request object and waits for a single typed response
' object in a request-reply exchange. The proxy serializes messages with XmlSerializer, sends each
' request under its operation's Action string and matches the reply by ReplyAction. A failure
' raised by the service arrives as a fault with a ServiceFault detail, which the proxy surfaces as
' FaultException(Of ServiceFault). Only these Action texts and the fault name and namespace tie
' the contract to the service, so each one must match the service's text exactly.
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' Client endpoint configuration finds this contract by the ConfigurationName string, not by
    ''' the .NET type name. The interface can therefore be renamed without touching the config file,
    ''' but changing this string requires the same change in every endpoint's contract setting.
    ''' GeneratedCodeAttribute only marks the interface as tool-produced and has no effect at run
    ''' time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOTran.ISDFSystemService")>  _
    Public Interface ISDFSystemService
        
        ''' <summary>
        ''' This block sets the pattern that every operation below follows. Action is the text the
        ''' service dispatches on. ReplyAction is that text plus "Response". The fault Action is the
        ''' operation Action plus "ServiceFaultFault". Here that fault text is split across two
        ''' literals, "...ServiceFaultFaul" &amp; "t", which are joined as a constant at compile
        ''' time, so the runtime sees "...GetTranCodeByProductTypeServiceFaultFault".
        ''' SupportFaults:=True makes XmlSerializer read the ServiceFault detail too, so the fault
        ''' XML from the service must match ServiceFault's serialized shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductTypeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranCodeByProductType(ByVal request As GetTranCodeByProductTypeRequest) As GetTranCodeByProductTypeResponse
        
        ''' <summary>
        ''' The Action ends in "LookUp" with a capital U, while the next operation ends in "Lookup".
        ''' Action texts are matched exactly, so the casing must stay as written. A request whose
        ''' Action matches no operation on the service is not dispatched. This fault Action is one
        ''' unsplit literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTransactionLookUp", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTransactionLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTransactionLookUpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionLookUp(ByVal request As GetTransactionLookUpRequest) As GetTransactionLookUpResponse
        
        ''' <summary>
        ''' The fault Action is joined from "...ServiceFaultFaul" &amp; "t". The Action uses
        ''' "Lookup" in lower case, unlike GetTransactionLookUp above, and each form has to match
        ''' its service operation letter for letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookup", ReplyAction:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookupServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpTransactionLookup(ByVal request As GetCorpTransactionLookupRequest) As GetCorpTransactionLookupResponse
        
        ''' <summary>
        ''' The fault Action is split the same way, "...GetTransactionCodeDetailServiceFaultFaul"
        ''' &amp; "t". Because the join is a compile-time constant, the split has no effect on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetail", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetailServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionCodeDetail(ByVal request As GetTransactionCodeDetailRequest) As GetTransactionCodeDetailResponse
        
        ''' <summary>
        ''' GetChargeByFundCode and GetFundCharge, which follows, share words but are separate
        ''' Actions with separate request and response types. A request object from one cannot be
        ''' sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetChargeByFundCode", ReplyAction:="http://tempuri.org/ISDFSystemService/GetChargeByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetChargeByFundCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeByFundCode(ByVal request As GetChargeByFundCodeRequest) As GetChargeByFundCodeResponse
        
        ''' <summary>
        ''' The fault Action here is a single unsplit literal. It is the operation Action
        ''' "GetFundCharge" followed by "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/GetFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetFundChargeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCharge(ByVal request As GetFundChargeRequest) As GetFundChargeResponse
        
        ''' <summary>
        ''' Even though the operation is named as a change, it is request-reply. The caller blocks
        ''' until an AddFundChargeResponse arrives, or until the proxy throws on a ServiceFault or a
        ''' communication error. No attribute here stops the same request from being sent twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/AddFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/AddFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/AddFundChargeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundCharge(ByVal request As AddFundChargeRequest) As AddFundChargeResponse
        
        ''' <summary>
        ''' The Action spells the verb "Del", while the roll-pending-list operations below use
        ''' "Delete". Each spelling is fixed by the service's Action text, so neither form can be
        ''' changed to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DelFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/DelFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DelFundChargeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelFundCharge(ByVal request As DelFundChargeRequest) As DelFundChargeResponse
        
        ''' <summary>
        ''' "GetChargesCode" has a plural "Charges" in its Action, unlike the "Charge" in the
        ''' operations above. The exact text must be kept when the code is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetChargesCode", ReplyAction:="http://tempuri.org/ISDFSystemService/GetChargesCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetChargesCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargesCode(ByVal request As GetChargesCodeRequest) As GetChargesCodeResponse
        
        ''' <summary>
        ''' The Action, ReplyAction and fault Action follow the usual suffix pattern with no split
        ''' literals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetInvestmentType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetInvestmentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetInvestmentTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvestmentType(ByVal request As GetInvestmentTypeRequest) As GetInvestmentTypeResponse
        
        ''' <summary>
        ''' "GetProductType" is a prefix of "GetProductTypeLookUp", the next operation. Dispatch
        ''' compares the whole Action, so the two never collide, but a shortened Action would route
        ''' to the wrong operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetProductType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetProductTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductType(ByVal request As GetProductTypeRequest) As GetProductTypeResponse
        
        ''' <summary>
        ''' The Action is "GetProductTypeLookUp", with "LookUp" cased as in GetTransactionLookUp. It
        ''' has its own request and response types, separate from those of GetProductType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUp", ReplyAction:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductTypeLookUp(ByVal request As GetProductTypeLookUpRequest) As GetProductTypeLookUpResponse
        
        ''' <summary>
        ''' Despite its name, this operation is request-reply like the rest. The caller waits for a
        ''' DBEventLogResponse, and a failure on the service side comes back as a ServiceFault
        ''' rather than being dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DBEventLog", ReplyAction:="http://tempuri.org/ISDFSystemService/DBEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DBEventLogServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DBEventLog(ByVal request As DBEventLogRequest) As DBEventLogResponse
        
        ''' <summary>
        ''' The fault Action joins "...ByDateService" &amp; "FaultFault" to
        ''' "...GetLorvoVexDiminutionPctTrnByDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDate", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexDiminutionPctTrnByDate(ByVal request As GetLorvoVexDiminutionPctTrnByDateRequest) As GetLorvoVexDiminutionPctTrnByDateResponse
        
        ''' <summary>
        ''' The Action adds "Stock" to the end of the GetLorvoVexDiminutionPctTrnByDate Action. The
        ''' fault Action is joined from "...ByDateStockSe" &amp; "rviceFaultFault", which gives
        ''' "...GetLorvoVexDiminutionPctTrnByDateStockServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStock", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStockSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal request As GetLorvoVexDiminutionPctTrnByDateStockRequest) As GetLorvoVexDiminutionPctTrnByDateStockResponse
        
        ''' <summary>
        ''' The split falls inside "Fault": "...UpdateLorvoVexDiminutionPctTrnServiceF" &amp;
        ''' "aultFault" joins to "...UpdateLorvoVexDiminutionPctTrnServiceFaultFault". The reply
        ''' comes back as an UpdateLorvoVexDiminutionPctTrnResponse object, not a bare status value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrn", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrnServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexDiminutionPctTrn(ByVal request As UpdateLorvoVexDiminutionPctTrnRequest) As UpdateLorvoVexDiminutionPctTrnResponse
        
        ''' <summary>
        ''' The underscore in "U_ID" is part of the Action and ReplyAction text and must be kept.
        ''' The fault Action is joined from "...ServiceFaultFaul" &amp; "t".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetNotificationByU_ID", ReplyAction:="http://tempuri.org/ISDFSystemService/GetNotificationByU_IDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetNotificationByU_IDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNotificationByU_ID(ByVal request As GetNotificationByU_IDRequest) As GetNotificationByU_IDResponse
        
        ''' <summary>
        ''' The fault Action joins "...UpdateaaDORDAVIONotificationServiceFaultFa" &amp; "ult".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotificationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotificationServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIONotification(ByVal request As UpdateaaDORDAVIONotificationRequest) As UpdateaaDORDAVIONotificationResponse
        
        ''' <summary>
        ''' "GenerateNotification" is a prefix of the next Action, "GenerateNotificationGroup". Only
        ''' a match on the full text sends a request to this operation rather than the group one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GenerateNotification", ReplyAction:="http://tempuri.org/ISDFSystemService/GenerateNotificationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNotification(ByVal request As GenerateNotificationRequest) As GenerateNotificationResponse
        
        ''' <summary>
        ''' The fault Action is joined from "...GenerateNotificationGroupServiceFault" &amp;
        ''' "Fault", which gives the usual "ServiceFaultFault" ending. Its request and response
        ''' types are separate from GenerateNotification's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroup", ReplyAction:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroupServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNotificationGroup(ByVal request As GenerateNotificationGroupRequest) As GenerateNotificationGroupResponse
        
        ''' <summary>
        ''' This Action and the next share the prefix "GetaaDORDAVIONotification_FunctionRolePdf". Only
        ''' the full text keeps the two operations apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdf", ReplyAction:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIONotification_FunctionRolePdf(ByVal request As GetaaDORDAVIONotification_FunctionRolePdfRequest) As GetaaDORDAVIONotification_FunctionRolePdfResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split here. "...ByFunctionRoleRespons"
        ''' &amp; "e" gives "...ByFunctionRoleResponse". "...RolePdfBy" &amp;
        ''' "FunctionRoleServiceFaultFault" gives the fault Action. The reply from the service must
        ''' carry the joined ReplyAction text for the proxy to accept it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole", ReplyAction:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfBy"& _ 
            "FunctionRoleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal request As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest) As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse
        
        ''' <summary>
        ''' The fault Action is joined from "...UpdateaaDORDAVIONotification_FunctionRolePdf" &amp;
        ''' "ServiceFaultFault". This operation's Action differs from the Get operation two blocks
        ''' up only in its leading verb.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdf", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdf"& _ 
            "ServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal request As UpdateaaDORDAVIONotification_FunctionRolePdfRequest) As UpdateaaDORDAVIONotification_FunctionRolePdfResponse
        
        ''' <summary>
        ''' Several roll-pending-list operations share the "GetLorvoVexRollPendingList" prefix: the
        ''' list, its count, lookup by key and the view. Each one is a distinct Action, so they are
        ''' not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingList(ByVal request As GetLorvoVexRollPendingListRequest) As GetLorvoVexRollPendingListResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split. "...ByKeyStartDateRe" &amp;
        ''' "sponse" gives the ReplyAction. "...ByKeyStartDa" &amp; "teServiceFaultFault" gives the
        ''' fault Action. "ByKeyStartDate" is part of the fixed Action text, so any other delete
        ''' variant would need its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDate", ReplyAction:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDateRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDa"& _ 
            "teServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteLorvoVexRollPendingListByKeyStartDate(ByVal request As DeleteLorvoVexRollPendingListByKeyStartDateRequest) As DeleteLorvoVexRollPendingListByKeyStartDateResponse
        
        ''' <summary>
        ''' This is the only operation that takes no request object and returns a plain Integer
        ''' instead of a response type. WCF builds its message body by its default wrapping rules
        ''' for parameters and return values, so the service side must declare the same
        ''' parameterless signature for the reply to deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCount", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCountServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListCount() As Integer
        
        ''' <summary>
        ''' The request type carries whatever key the service expects. The response arrives as
        ''' GetLorvoVexRollPendingListByKeyResponse, and its fault Action is joined from
        ''' "...ByKeyServiceF" &amp; "aultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKey", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKeyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKeyServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListByKey(ByVal request As GetLorvoVexRollPendingListByKeyRequest) As GetLorvoVexRollPendingListByKeyResponse
        
        ''' <summary>
        ''' The fault Action joins "...AddLorvoVexRollPendingListServiceFault" &amp; "Fault". Nothing
        ''' in this contract prevents a caller from sending the same add twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingListServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddLorvoVexRollPendingList(ByVal request As AddLorvoVexRollPendingListRequest) As AddLorvoVexRollPendingListResponse
        
        ''' <summary>
        ''' The fault Action is joined from "...ListViewServiceFa" &amp; "ultFault". The View
        ''' operation has its own request and response types, so its results are not interchangeable
        ''' with those of GetLorvoVexRollPendingList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListView", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListViewServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListView(ByVal request As GetLorvoVexRollPendingListViewRequest) As GetLorvoVexRollPendingListViewResponse
        
        ''' <summary>
        ''' RollPendingList is its own Action, separate from the GetLorvoVexRollPendingList reads. Its
        ''' fault Action is a single unsplit string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/RollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/RollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/RollPendingListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollPendingList(ByVal request As RollPendingListRequest) As RollPendingListResponse
        
    End Interface
    
End Namespace
