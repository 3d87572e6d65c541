Namespace RS_CALSAVOSystem
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the
    ''' application configuration. If the two differ, creating the client fails because no endpoint
    ''' is found for this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOSystem.ISDFSystemService")>  _
    Public Interface ISDFSystemService
        
        ''' <summary>
        ''' The Action and ReplyAction strings are what the service uses to route a request and to
        ''' label its reply. They must stay identical to the service's own strings, or the call
        ''' fails with an action-mismatch fault instead of reaching the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTranCodeByProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranCodeByProductType(ByVal request As PelnoVik.RS_CALSAVOSystem.GetTranCodeByProductTypeRequest) As PelnoVik.RS_CALSAVOSystem.GetTranCodeByProductTypeResponse
        
        ''' <summary>
        ''' Actions are matched exactly, case included. This one ends in "LookUp" while the
        ''' corporate lookup below ends in "Lookup". Making the two spellings agree would stop the
        ''' service from recognising one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTransactionLookUp", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTransactionLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTransactionLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionLookUp(ByVal request As PelnoVik.RS_CALSAVOSystem.GetTransactionLookUpRequest) As PelnoVik.RS_CALSAVOSystem.GetTransactionLookUpResponse
        
        ''' <summary>
        ''' The lower-case "up" here is deliberate to the wire contract; it must match the service's
        ''' Action string character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookup", ReplyAction:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetCorpTransactionLookupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpTransactionLookup(ByVal request As PelnoVik.RS_CALSAVOSystem.GetCorpTransactionLookupRequest) As PelnoVik.RS_CALSAVOSystem.GetCorpTransactionLookupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetail", ReplyAction:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetTransactionCodeDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionCodeDetail(ByVal request As PelnoVik.RS_CALSAVOSystem.GetTransactionCodeDetailRequest) As PelnoVik.RS_CALSAVOSystem.GetTransactionCodeDetailResponse
        
        ''' <summary>
        ''' The fault detail is matched by its element name "ServiceFault" and by the namespace
        ''' ending in "FendarenSvc". That namespace is separate from the tempuri.org namespace used
        ''' by the operation itself. If either value differs from what the service sends, the client
        ''' cannot map the detail. The error then surfaces as an untyped FaultException instead of
        ''' FaultException(Of ServiceFault), and handlers written for the typed form will not catch
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetChargeByFundCode", ReplyAction:="http://tempuri.org/ISDFSystemService/GetChargeByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetChargeByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeByFundCode(ByVal request As PelnoVik.RS_CALSAVOSystem.GetChargeByFundCodeRequest) As PelnoVik.RS_CALSAVOSystem.GetChargeByFundCodeResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes the XmlSerializer read the ServiceFault detail as well as the
        ''' request and the reply. Without the flag, fault details would go to the data contract
        ''' serializer while the messages still used XmlSerializer. Keeping the flag identical on
        ''' each operation means one ServiceFault shape is read the same way whichever call failed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/GetFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetFundChargeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCharge(ByVal request As PelnoVik.RS_CALSAVOSystem.GetFundChargeRequest) As PelnoVik.RS_CALSAVOSystem.GetFundChargeResponse
        
        ''' <summary>
        ''' No member sets IsOneWay, so this call is request-reply like the others. The caller
        ''' blocks until the AddFundCharge reply or a fault comes back. A service-side failure
        ''' therefore reaches the caller as a fault instead of being lost. If the service never
        ''' answers, the call ends with a TimeoutException once the binding's send timeout runs out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/AddFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/AddFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/AddFundChargeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundCharge(ByVal request As PelnoVik.RS_CALSAVOSystem.AddFundChargeRequest) As PelnoVik.RS_CALSAVOSystem.AddFundChargeResponse
        
        ''' <summary>
        ''' The interface offers only this synchronous form of DelFundCharge, with no Begin/End pair
        ''' and no Task-returning method. Calling it on a UI thread freezes that thread for the
        ''' whole round trip. Callers that need to stay responsive must move the call onto another
        ''' thread themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DelFundCharge", ReplyAction:="http://tempuri.org/ISDFSystemService/DelFundChargeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DelFundChargeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelFundCharge(ByVal request As PelnoVik.RS_CALSAVOSystem.DelFundChargeRequest) As PelnoVik.RS_CALSAVOSystem.DelFundChargeResponse
        
        ''' <summary>
        ''' Under XmlSerializerFormat, the XML for GetChargesCodeRequest and its response is built
        ''' from the public read/write fields and properties of those classes, or from any Xml
        ''' serialization attributes on them. Renaming or retyping such a member changes the element
        ''' the service receives, unless an attribute keeps the old name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetChargesCode", ReplyAction:="http://tempuri.org/ISDFSystemService/GetChargesCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetChargesCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargesCode(ByVal request As PelnoVik.RS_CALSAVOSystem.GetChargesCodeRequest) As PelnoVik.RS_CALSAVOSystem.GetChargesCodeResponse
        
        ''' <summary>
        ''' XmlSerializerFormat keeps its default document/literal style on this operation and on
        ''' each of the others. Switching one member to RPC style or encoded use would change its
        ''' body layout on the wire while its Action stayed the same. The service would still route
        ''' the call, so the mismatch would only show up at run time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetInvestmentType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetInvestmentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetInvestmentTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvestmentType(ByVal request As PelnoVik.RS_CALSAVOSystem.GetInvestmentTypeRequest) As PelnoVik.RS_CALSAVOSystem.GetInvestmentTypeResponse
        
        ''' <summary>
        ''' GetProductType and GetProductTypeLookUp below differ only by a suffix, yet their Actions
        ''' are separate keys. A message carrying one Action is not dispatched to the other. Mixing
        ''' up their inputs is caught at compile time, because each method accepts only its own
        ''' request class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetProductType", ReplyAction:="http://tempuri.org/ISDFSystemService/GetProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductType(ByVal request As PelnoVik.RS_CALSAVOSystem.GetProductTypeRequest) As PelnoVik.RS_CALSAVOSystem.GetProductTypeResponse
        
        ''' <summary>
        ''' Since the interface uses both "LookUp" and "Lookup", neither spelling can serve as a
        ''' pattern when new operations are added. Take each new Action from the service exactly as
        ''' the service spells it, not from a neighbouring operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUp", ReplyAction:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetProductTypeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductTypeLookUp(ByVal request As PelnoVik.RS_CALSAVOSystem.GetProductTypeLookUpRequest) As PelnoVik.RS_CALSAVOSystem.GetProductTypeLookUpResponse
        
        ''' <summary>
        ''' DBEventLog returns a response message, not nothing, so the caller learns of success only
        ''' when the reply arrives. If the call throws a timeout or communication error, the client
        ''' cannot tell whether the service completed the work. Nothing in the contract makes a
        ''' retry harmless.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DBEventLog", ReplyAction:="http://tempuri.org/ISDFSystemService/DBEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DBEventLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DBEventLog(ByVal request As PelnoVik.RS_CALSAVOSystem.DBEventLogRequest) As PelnoVik.RS_CALSAVOSystem.DBEventLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDate", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexDiminutionPctTrnByDate(ByVal request As PelnoVik.RS_CALSAVOSystem.GetLorvoVexDiminutionPctTrnByDateRequest) As PelnoVik.RS_CALSAVOSystem.GetLorvoVexDiminutionPctTrnByDateResponse
        
        ''' <summary>
        ''' The operation takes a single request object, so new inputs belong in
        ''' GetLorvoVexDiminutionPctTrnByDateStockRequest, not in the method signature. Adding a
        ''' second VB parameter would change the body layout the service expects for this Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStock", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexDiminutionPctTrnByDateStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal request As PelnoVik.RS_CALSAVOSystem.GetLorvoVexDiminutionPctTrnByDateStockRequest) As PelnoVik.RS_CALSAVOSystem.GetLorvoVexDiminutionPctTrnByDateStockResponse
        
        ''' <summary>
        ''' Trace for this update: the client sends its message with the Action ending
        ''' "UpdateLorvoVexDiminutionPctTrn". On success the service answers with that Action plus
        ''' "Response". On error it answers with that Action plus "ServiceFaultFault" and a
        ''' ServiceFault detail, which the client raises as FaultException(Of ServiceFault) carrying
        ''' that detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrn", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateLorvoVexDiminutionPctTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexDiminutionPctTrn(ByVal request As PelnoVik.RS_CALSAVOSystem.UpdateLorvoVexDiminutionPctTrnRequest) As PelnoVik.RS_CALSAVOSystem.UpdateLorvoVexDiminutionPctTrnResponse
        
        ''' <summary>
        ''' The name "GetNotificationByU_ID" is also the last segment of its Action, so the
        ''' underscore is part of the routing key and must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetNotificationByU_ID", ReplyAction:="http://tempuri.org/ISDFSystemService/GetNotificationByU_IDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetNotificationByU_IDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNotificationByU_ID(ByVal request As PelnoVik.RS_CALSAVOSystem.GetNotificationByU_IDRequest) As PelnoVik.RS_CALSAVOSystem.GetNotificationByU_IDResponse
        
        ''' <summary>
        ''' Action names are opaque keys, so unusual casing such as the lowercase "aa" in
        ''' UpdateaaDORDAVIONotification must be kept exactly. The VB method name matches the Action
        ''' here only by choice. The Action is given explicitly, so the two are not tied together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotificationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotificationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIONotification(ByVal request As PelnoVik.RS_CALSAVOSystem.UpdateaaDORDAVIONotificationRequest) As PelnoVik.RS_CALSAVOSystem.UpdateaaDORDAVIONotificationResponse
        
        ''' <summary>
        ''' GenerateNotification and GenerateNotificationGroup take different request classes, so
        ''' one cannot be called with the other's input. On the wire, the only thing they share is
        ''' the ServiceFault contract. Their Actions, replies and fault Actions are all distinct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GenerateNotification", ReplyAction:="http://tempuri.org/ISDFSystemService/GenerateNotificationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNotification(ByVal request As PelnoVik.RS_CALSAVOSystem.GenerateNotificationRequest) As PelnoVik.RS_CALSAVOSystem.GenerateNotificationResponse
        
        ''' <summary>
        ''' The contract sets no SessionMode, and no operation is marked as initiating or
        ''' terminating. The contract itself therefore imposes no call order: nothing here requires
        ''' GenerateNotificationGroup to follow GenerateNotification, or ties the two calls together
        ''' on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroup", ReplyAction:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GenerateNotificationGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNotificationGroup(ByVal request As PelnoVik.RS_CALSAVOSystem.GenerateNotificationGroupRequest) As PelnoVik.RS_CALSAVOSystem.GenerateNotificationGroupResponse
        
        ''' <summary>
        ''' This Action and the one for the "ByFunctionRole" variant below share a prefix. They are
        ''' still distinct keys, and each must appear in full on the service for its call to be
        ''' dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdf", ReplyAction:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIONotification_FunctionRolePdf(ByVal request As PelnoVik.RS_CALSAVOSystem.GetaaDORDAVIONotification_FunctionRolePdfRequest) As PelnoVik.RS_CALSAVOSystem.GetaaDORDAVIONotification_FunctionRolePdfResponse
        
        ''' <summary>
        ''' This variant has its own request class, separate from the one used by
        ''' GetaaDORDAVIONotification_FunctionRolePdf above. Switching between the two therefore
        ''' means building a different request object, not just calling another method with the same
        ''' input. The response types differ as well, so code that reads the replies cannot be
        ''' shared without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole", ReplyAction:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal request As PelnoVik.RS_CALSAVOSystem.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest) As PelnoVik.RS_CALSAVOSystem.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse
        
        ''' <summary>
        ''' A handler that catches only FaultException(Of ServiceFault) around this update will not
        ''' see transport failures or timeouts. Those arrive as CommunicationException or
        ''' TimeoutException, so each needs its own handling. Otherwise a failed update can escape
        ''' as an unhandled error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdf", ReplyAction:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/UpdateaaDORDAVIONotification_FunctionRolePdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal request As PelnoVik.RS_CALSAVOSystem.UpdateaaDORDAVIONotification_FunctionRolePdfRequest) As PelnoVik.RS_CALSAVOSystem.UpdateaaDORDAVIONotification_FunctionRolePdfResponse
        
        ''' <summary>
        ''' The whole list comes back inside one response message, so all of it is read into memory
        ''' in a single reply. A large list is limited by the binding's maximum received message
        ''' size. If the list exceeds that size, the call fails on the client instead of returning
        ''' partial data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingList(ByVal request As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListRequest) As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListResponse
        
        ''' <summary>
        ''' If the reply is lost after the service has acted on this delete, the caller sees a
        ''' timeout or communication error even though the deletion may already have happened.
        ''' Nothing in the contract lets the caller tell those two cases apart, so a retry may find
        ''' nothing left to remove.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDate", ReplyAction:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/DeleteLorvoVexRollPendingListByKeyStartDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteLorvoVexRollPendingListByKeyStartDate(ByVal request As PelnoVik.RS_CALSAVOSystem.DeleteLorvoVexRollPendingListByKeyStartDateRequest) As PelnoVik.RS_CALSAVOSystem.DeleteLorvoVexRollPendingListByKeyStartDateResponse
        
        ''' <summary>
        ''' Unlike every other member, this operation takes no request object and returns a bare
        ''' Integer instead of a request and response message pair. Its body and reply wrapping
        ''' therefore come from the operation itself and not from a message class, so it cannot be
        ''' changed to match its neighbours without changing what goes over the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCount", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListCountServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListCount() As Integer
        
        ''' <summary>
        ''' Every member declares the same ServiceFault contract. Callers can handle service-side
        ''' errors from all operations with one FaultException(Of ServiceFault) handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKey", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKeyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListByKeyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListByKey(ByVal request As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListByKeyRequest) As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListByKeyResponse
        
        ''' <summary>
        ''' XmlSerializer does not write read-only properties unless they are collections. A value
        ''' held only in such a member of AddLorvoVexRollPendingListRequest never reaches the
        ''' service. Inputs must sit in public read/write members, or in fields, to be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/AddLorvoVexRollPendingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddLorvoVexRollPendingList(ByVal request As PelnoVik.RS_CALSAVOSystem.AddLorvoVexRollPendingListRequest) As PelnoVik.RS_CALSAVOSystem.AddLorvoVexRollPendingListResponse
        
        ''' <summary>
        ''' The View operation has its own request and response classes, separate from those of
        ''' GetLorvoVexRollPendingList. The two calls can therefore return differently shaped data
        ''' even for similar inputs. Code written against one response type cannot read the other
        ''' without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListView", ReplyAction:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/GetLorvoVexRollPendingListViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexRollPendingListView(ByVal request As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListViewRequest) As PelnoVik.RS_CALSAVOSystem.GetLorvoVexRollPendingListViewResponse
        
        ''' <summary>
        ''' The order of operations inside this interface has no effect on dispatch, because each
        ''' call is matched by its Action alone. New operations can be added anywhere, but their
        ''' Actions must be unique within the contract. Two operations with the same Action make
        ''' building the contract description fail, so no channel can be created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFSystemService/RollPendingList", ReplyAction:="http://tempuri.org/ISDFSystemService/RollPendingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFSystemService/RollPendingListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollPendingList(ByVal request As PelnoVik.RS_CALSAVOSystem.RollPendingListRequest) As PelnoVik.RS_CALSAVOSystem.RollPendingListResponse
        
    End Interface
    
End Namespace
