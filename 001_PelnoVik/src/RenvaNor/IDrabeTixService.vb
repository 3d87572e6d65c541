Namespace RenvaNor
    
    ''' <summary>
    ''' Declares the client-side WCF contract for one remote service, in which each operation sends
    ''' a single request object and waits for a single response object, and any of them may instead
    ''' return a typed ServiceFault. ConfigurationName is the fixed string that an endpoint's
    ''' contract attribute in configuration must carry for a channel of this type to be built from
    ''' that endpoint. Each action string spells out the tempuri.org namespace, the contract name
    ''' and the operation name explicitly. Because of that, renaming the VB interface or its methods
    ''' does not change what goes on the wire. The interface holds no state and declares no order
    ''' between operations, so each method is one independent round trip.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RenvaNor.IDrabeTixService")>  _
    Public Interface IDrabeTixService
        
        ''' <summary>
        ''' Every operation in this contract follows the same pattern, described once here. The
        ''' service matches the Action and ReplyAction strings exactly, including case. A single
        ''' changed character means the message is rejected instead of reaching the operation. The
        ''' FaultContract lets the service reply with a ServiceFault detail, and its Name and
        ''' Namespace must equal the element the service writes. If they differ, the caller gets a
        ''' plain FaultException and the typed detail is lost. XmlSerializerFormat puts the message
        ''' bodies through XmlSerializer, and SupportFaults set to true does the same for the fault
        ''' detail. Without SupportFaults, the detail would go to the DataContractSerializer
        ''' instead. No operation sets IsOneWay, so each call blocks until a reply, a fault or the
        ''' send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByFundCodeNPayRefNo(ByVal request As RenvaNor.GetRSPByFundCodeNPayRefNoRequest) As RenvaNor.GetRSPByFundCodeNPayRefNoResponse
        
        ''' <summary>
        ''' All inputs and outputs travel as members of one request type and one response type.
        ''' Adding a value therefore changes GetDataByRSPNoRequest or GetDataByRSPNoResponse, and
        ''' this signature stays as it is. Both ends must agree on the new member for it to arrive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByRSPNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByRSPNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByRSPNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByRSPNo(ByVal request As RenvaNor.GetDataByRSPNoRequest) As RenvaNor.GetDataByRSPNoResponse
        
        ''' <summary>
        ''' The fault namespace is the default data contract namespace for the CLR namespace
        ''' RiskkSvc. If the service moves its ServiceFault type to another namespace, this value
        ''' changes, and every FaultContract in this interface needs the new one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPTable", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPTable(ByVal request As RenvaNor.GetRSPTableRequest) As RenvaNor.GetRSPTableResponse
        
        ''' <summary>
        ''' GetRSPOrderTable's reply is recognised by its ReplyAction, which here, as in each
        ''' operation of this contract, is the request action with "Response" appended. A reply
        ''' carrying any other action is not taken as the answer to this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPOrderTable", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPOrderTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPOrderTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPOrderTable(ByVal request As RenvaNor.GetRSPOrderTableRequest) As RenvaNor.GetRSPOrderTableResponse
        
        ''' <summary>
        ''' Update operations are request-reply like the reads. A failure on the service comes back
        ''' to the caller of this method as a fault. It does not pass unnoticed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHst", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRSPOrderHst(ByVal request As RenvaNor.UpdateRSPOrderHstRequest) As RenvaNor.UpdateRSPOrderHstResponse
        
        ''' <summary>
        ''' The fault action for UpdateRSPCalsavo has a fixed shape. It is the operation's action,
        ''' then the detail name ServiceFault, then "Fault", giving
        ''' UpdateRSPCalsavoServiceFaultFault at the end. The doubled word comes from that shape and
        ''' must not be shortened to one "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRSPCalsavo(ByVal request As RenvaNor.UpdateRSPCalsavoRequest) As RenvaNor.UpdateRSPCalsavoResponse
        
        ''' <summary>
        ''' The fault action is split across two lines only for length. The &amp; joins the pieces
        ''' into one constant at compile time, and only the joined text is sent. Any edit to either
        ''' piece must leave that joined text unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMapping", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMappingServiceFaultFa"& _
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStatusByImpFileGroupMapping(ByVal request As RenvaNor.UpdateStatusByImpFileGroupMappingRequest) As RenvaNor.UpdateStatusByImpFileGroupMappingResponse
        
        ''' <summary>
        ''' UpdateTrnImportFile and UpdateTrnImportFileMap, next, share a prefix but are separate
        ''' operations with separate request types. Their actions differ only by the "Map" suffix,
        ''' and each must match its own operation on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFile", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnImportFile(ByVal request As RenvaNor.UpdateTrnImportFileRequest) As RenvaNor.UpdateTrnImportFileResponse
        
        ''' <summary>
        ''' An operation added to this interface needs all three attributes. XmlSerializerFormat is
        ''' applied per operation, so a new operation declared without it would fall back to the
        ''' DataContractSerializer for its bodies. Its request and response types would then be
        ''' written under different rules from the rest of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMap", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMapResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMapServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnImportFileMap(ByVal request As RenvaNor.UpdateTrnImportFileMapRequest) As RenvaNor.UpdateTrnImportFileMapResponse
        
        ''' <summary>
        ''' XmlSerializer must be able to create GetDataByStatusNImportFileTypeRequest and its
        ''' response. That means both types need to be public and have a public parameterless
        ''' constructor. A type lacking either makes the serializer fail when it is built for this
        ''' contract, before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileType", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileTypeServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStatusNImportFileType(ByVal request As RenvaNor.GetDataByStatusNImportFileTypeRequest) As RenvaNor.GetDataByStatusNImportFileTypeResponse
        
        ''' <summary>
        ''' GetDataByImpFileGroupMapping and UpdateStatusByImpFileGroupMapping both use the
        ''' abbreviated "ImpFileGroupMapping". GetDataByImportFileGroupNType, next, spells "Import"
        ''' in full. Each form is part of its own action and must be kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMapping", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMappingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByImpFileGroupMapping(ByVal request As RenvaNor.GetDataByImpFileGroupMappingRequest) As RenvaNor.GetDataByImpFileGroupMappingResponse
        
        ''' <summary>
        ''' XmlSerializer writes only the public read/write fields and properties of the request and
        ''' response types. A member added to a request type as a read-only property, or marked
        ''' XmlIgnore, compiles and can be set locally but never reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNType", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByImportFileGroupNType(ByVal request As RenvaNor.GetDataByImportFileGroupNTypeRequest) As RenvaNor.GetDataByImportFileGroupNTypeResponse
        
        ''' <summary>
        ''' GetDataByClientBankNo and GetRSPByClientBankNo name the same key but are distinct
        ''' operations, each with its own request type. Filling one request never fills the other,
        ''' and a caller that wants both results makes two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByClientBankNo(ByVal request As RenvaNor.GetDataByClientBankNoRequest) As RenvaNor.GetDataByClientBankNoResponse
        
        ''' <summary>
        ''' FaultException(Of RenvaNor.ServiceFault) derives from CommunicationException. A Catch
        ''' for the typed fault must therefore come before any Catch for CommunicationException, or
        ''' the typed handler is never reached and the ServiceFault Detail goes unread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByClientBankNo(ByVal request As RenvaNor.GetRSPByClientBankNoRequest) As RenvaNor.GetRSPByClientBankNoResponse
        
        ''' <summary>
        ''' GetRSPByRSPNo differs from GetDataByRSPNo above only in its leading word. Two operations
        ''' in one contract may not share an action, and WCF rejects such a contract when it builds
        ''' the contract description. A copied declaration must therefore get its own Action,
        ''' ReplyAction and fault action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByRSPNo(ByVal request As RenvaNor.GetRSPByRSPNoRequest) As RenvaNor.GetRSPByRSPNoResponse
        
        ''' <summary>
        ''' UpdateTrnRSPCalsavo and UpdateRSPCalsavo differ only by "Trn". They are separate
        ''' actions, and each method is typed to its own request class. A request object built for
        ''' one cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnRSPCalsavo(ByVal request As RenvaNor.UpdateTrnRSPCalsavoRequest) As RenvaNor.UpdateTrnRSPCalsavoResponse
        
        ''' <summary>
        ''' The "Dt" ending of GetUTFOrderByFundHouseNTradeDt appears in the Action, the ReplyAction
        ''' and the fault action. If the service renames the operation, all three strings must
        ''' change together, or replies and faults stop being matched to this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDt", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFOrderByFundHouseNTradeDt(ByVal request As RenvaNor.GetUTFOrderByFundHouseNTradeDtRequest) As RenvaNor.GetUTFOrderByFundHouseNTradeDtResponse
        
        ''' <summary>
        ''' AddFeeAccrualToGrid is declared exactly like the Get and Update operations around it,
        ''' with a request type, a response type and a ServiceFault. Nothing in the contract marks
        ''' it as different from them, so the client treats it as one more blocking round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGrid", ReplyAction:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGridResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGridServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFeeAccrualToGrid(ByVal request As RenvaNor.AddFeeAccrualToGridRequest) As RenvaNor.AddFeeAccrualToGridResponse
        
        ''' <summary>
        ''' GetUTFFOListing writes "FO" in capitals, as the GetFOUTFTrn operations further down do.
        ''' GetFoUTFPositionTrnForTranApproval and SaveUTFFoTrn write "Fo". Both spellings sit side
        ''' by side in this contract, and each belongs to its own actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFFOListing", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFFOListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFFOListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFFOListing(ByVal request As RenvaNor.GetUTFFOListingRequest) As RenvaNor.GetUTFFOListingResponse
        
        ''' <summary>
        ''' The doubled "UTFGet" inside GetUTFGetInterSwitchView is part of the action. It must not
        ''' be collapsed into a single "Get", and the ReplyAction and fault action repeat it the
        ''' same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFGetInterSwitchView(ByVal request As RenvaNor.GetUTFGetInterSwitchViewRequest) As RenvaNor.GetUTFGetInterSwitchViewResponse
        
        ''' <summary>
        ''' SaveInterSwitch, UpdateInterSwitch and CancelInterSwitch are three separate actions,
        ''' each with its own request type. No one call in this contract stands in for another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveInterSwitch(ByVal request As RenvaNor.SaveInterSwitchRequest) As RenvaNor.SaveInterSwitchResponse
        
        ''' <summary>
        ''' The lower-case "q" in this name is part of the action string and must stay as written.
        ''' Case counts in the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEditingByqTrnCode(ByVal request As RenvaNor.GetUTFEditingByqTrnCodeRequest) As RenvaNor.GetUTFEditingByqTrnCodeResponse
        
        ''' <summary>
        ''' UpdateInterSwitchRequest appears in no other signature in this interface. On the client
        ''' side, a change to that type therefore affects only this operation, even though
        ''' SaveInterSwitch and CancelInterSwitch have similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInterSwitch(ByVal request As RenvaNor.UpdateInterSwitchRequest) As RenvaNor.UpdateInterSwitchResponse
        
        ''' <summary>
        ''' CancelInterSwitch is declared like an update: it waits for CancelInterSwitchResponse and
        ''' can return ServiceFault. Its response type is distinct from UpdateInterSwitchResponse,
        ''' so code written against one response class does not accept the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelInterSwitch(ByVal request As RenvaNor.CancelInterSwitchRequest) As RenvaNor.CancelInterSwitchResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is used here with its defaults, document style and literal use. The
        ''' XML on the wire is therefore shaped by the XmlSerializer attributes on the request and
        ''' response types. Setting Style or Use differently on one operation would change its wire
        ''' format and break the match with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderList", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFOrderListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFOrderList(ByVal request As RenvaNor.GetUTFOrderListRequest) As RenvaNor.GetUTFOrderListResponse
        
        ''' <summary>
        ''' "Fo" in this name is matched as written. Other operations in this interface spell it
        ''' "FO", and the two forms are distinct action strings. Making them consistent on this side
        ''' alone would break the operations that change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApproval", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApprovalServiceFaultF"& _
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoUTFPositionTrnForTranApproval(ByVal request As RenvaNor.GetFoUTFPositionTrnForTranApprovalRequest) As RenvaNor.GetFoUTFPositionTrnForTranApprovalResponse
        
        ''' <summary>
        ''' SaveUTFFoTrn uses "Fo" with a lower-case "o", matching
        ''' GetFoUTFPositionTrnForTranApproval rather than the "FO" of the GetFOUTFTrn operations.
        ''' That case is part of all three strings declared for this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFFoTrn(ByVal request As RenvaNor.SaveUTFFoTrnRequest) As RenvaNor.SaveUTFFoTrnResponse
        
        ''' <summary>
        ''' UpdateFoUTFPositionTrn and the two ByTrnID updates below are three separate actions, and
        ''' no request type is shared among them. Which operation the caller picks decides which
        ''' request class it must fill.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrn(ByVal request As RenvaNor.UpdateFoUTFPositionTrnRequest) As RenvaNor.UpdateFoUTFPositionTrnResponse
        
        ''' <summary>
        ''' GetFoUTFLoadDataOrder, like every method here, takes exactly one request object. The
        ''' caller builds a GetFoUTFLoadDataOrderRequest for each call, and the channel serialises
        ''' that object as the message body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrder", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrderServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoUTFLoadDataOrder(ByVal request As RenvaNor.GetFoUTFLoadDataOrderRequest) As RenvaNor.GetFoUTFLoadDataOrderResponse
        
        ''' <summary>
        ''' Status and OrderID are updated by TrnID through two separate operations. This contract
        ''' offers no single call that does both, so a caller needing both makes two round trips,
        ''' each able to fault on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnIDServiceFaultF"& _
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrnStatusByTrnID(ByVal request As RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDRequest) As RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDResponse
        
        ''' <summary>
        ''' This fault action is split as "...ServiceFaultF" and "ault". A text search for the full
        ''' fault action will not find this line, because the string is broken across two literals.
        ''' Search for the operation name instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnIDServiceFaultF"& _
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal request As RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest) As RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse
        
        ''' <summary>
        ''' GetFOUTFTrnByFundNDateNStatus starts a run of GetFOUTFTrnBy operations keyed by
        ''' different suffixes: FundNDateNStatus, OrderID, TrnID, BreachID and GrpID, with
        ''' TrnCodeStatusNUser further down. Each is its own action with its own request type, and
        ''' none falls back to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatus", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByFundNDateNStatus(ByVal request As RenvaNor.GetFOUTFTrnByFundNDateNStatusRequest) As RenvaNor.GetFOUTFTrnByFundNDateNStatusResponse
        
        ''' <summary>
        ''' GetFOUTFTrnByOrderID and UpdateFoUTFPositionTrnOrderIDByTrnID above both name OrderID,
        ''' but one uses the prefix "FO" and the other "Fo". Building one action by copying the
        ''' other would carry the wrong case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByOrderID(ByVal request As RenvaNor.GetFOUTFTrnByOrderIDRequest) As RenvaNor.GetFOUTFTrnByOrderIDResponse
        
        ''' <summary>
        ''' When the service answers GetFOUTFTrnByTrnID with a declared ServiceFault, the fault
        ''' arrives as a normal reply message. A communication failure, by contrast, can leave the
        ''' channel Faulted, and it must then be aborted and replaced before further calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByTrnID(ByVal request As RenvaNor.GetFOUTFTrnByTrnIDRequest) As RenvaNor.GetFOUTFTrnByTrnIDResponse
        
        ''' <summary>
        ''' The identifier for GetFOUTFTrnByBreachID travels as a member of
        ''' GetFOUTFTrnByBreachIDRequest, not as a parameter of this method. Changing the key's type
        ''' or name is done on that request type, and this signature stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByBreachID(ByVal request As RenvaNor.GetFOUTFTrnByBreachIDRequest) As RenvaNor.GetFOUTFTrnByBreachIDResponse
        
        ''' <summary>
        ''' GetFOUTFTrnByGrpID writes "Grp", while GetUnitTransferByGroupID further down spells
        ''' "Group" in full. The two spellings belong to different actions and must each stay as
        ''' they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByGrpID(ByVal request As RenvaNor.GetFOUTFTrnByGrpIDRequest) As RenvaNor.GetFOUTFTrnByGrpIDResponse
        
        ''' <summary>
        ''' CancelFOUTFTrn uses "FO", whereas UpdateFoUTFPositionTrn uses "Fo". Anyone pairing these
        ''' operations by name must keep each action's own letter case rather than making them
        ''' consistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelFOUTFTrn(ByVal request As RenvaNor.CancelFOUTFTrnRequest) As RenvaNor.CancelFOUTFTrnResponse
        
        ''' <summary>
        ''' The service dispatches on this action text letter for letter. The method may be renamed
        ''' for readability, but the Action and ReplyAction strings must stay exactly as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurentUTFHolding", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurentUTFHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurentUTFHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurentUTFHolding(ByVal request As RenvaNor.GetCurentUTFHoldingRequest) As RenvaNor.GetCurentUTFHoldingResponse
        
        ''' <summary>
        ''' This fault action breaks one letter before its end, as "...ServiceFaultFaul" and "t".
        ''' The "&amp; _" at the end of the first line joins it to the next. Removing the underscore
        ''' without also joining the lines leaves the attribute incomplete, and the file will not
        ''' compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUser", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUserServiceFaultFaul"& _
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal request As RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserRequest) As RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserResponse
        
        ''' <summary>
        ''' GetFOUTFSwitchTrnByUser and SaveUTFSwitchTrn below both contain "Switch" but have
        ''' different prefixes, "GetFOUTF" and "SaveUTF". They are unrelated actions, each typed to
        ''' its own request and response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUser", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFSwitchTrnByUser(ByVal request As RenvaNor.GetFOUTFSwitchTrnByUserRequest) As RenvaNor.GetFOUTFSwitchTrnByUserResponse
        
        ''' <summary>
        ''' The lower-case "for" is part of the action and must keep its case. Operations are found
        ''' by exact, case-sensitive text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemption", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemptionServiceFaultFau"& _
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentUnitsValueforRedemption(ByVal request As RenvaNor.GetCurrentUnitsValueforRedemptionRequest) As RenvaNor.GetCurrentUnitsValueforRedemptionResponse
        
        ''' <summary>
        ''' SaveUTFSwitchTrn is one of several operations beginning with "SaveUTF". Each takes its
        ''' own request type, so a request built for one Save cannot be sent through another, even
        ''' where their names are close.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFSwitchTrn(ByVal request As RenvaNor.SaveUTFSwitchTrnRequest) As RenvaNor.SaveUTFSwitchTrnResponse
        
        ''' <summary>
        ''' The IDrabeTixService segment inside each action is the contract name written out as
        ''' text. Renaming the interface in VB leaves GetUnitTransferByGroupID's action, and every
        ''' other action here, unchanged. ConfigurationName is likewise a fixed string, so
        ''' configuration keeps matching after such a rename.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTransferByGroupID(ByVal request As RenvaNor.GetUnitTransferByGroupIDRequest) As RenvaNor.GetUnitTransferByGroupIDResponse
        
        ''' <summary>
        ''' WCF does not allow two operations with the same name in one contract. An overload of
        ''' GetUTFSettDate added to this interface would need its own OperationContract Name and its
        ''' own action strings, or the contract fails to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFSettDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFSettDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFSettDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFSettDate(ByVal request As RenvaNor.GetUTFSettDateRequest) As RenvaNor.GetUTFSettDateResponse
        
        ''' <summary>
        ''' GetUTFEntryView and SaveUTFEntry below form a pair by name, but nothing in the contract
        ''' links them. Any data carried from one call to the other lives with the caller or the
        ''' service, not in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEntryView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEntryViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEntryViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEntryView(ByVal request As RenvaNor.GetUTFEntryViewRequest) As RenvaNor.GetUTFEntryViewResponse
        
        ''' <summary>
        ''' After a TimeoutException the client has no reply from SaveUTFEntry. Whether the service
        ''' applied that attempt cannot be known from this side, and a retry sends a second,
        ''' independent SaveUTFEntry message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFEntry", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFEntryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFEntryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFEntry(ByVal request As RenvaNor.SaveUTFEntryRequest) As RenvaNor.SaveUTFEntryResponse
        
        ''' <summary>
        ''' As with the other actions, this string is kept exactly as the service names its
        ''' operation. Altering a letter here stops the call from reaching it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAtiveCampaignCode(ByVal request As RenvaNor.GetAtiveCampaignCodeRequest) As RenvaNor.GetAtiveCampaignCodeResponse
        
        ''' <summary>
        ''' XmlSerializer builds GetCompanyIDByStockCodeResponse from the reply body. A member whose
        ''' element is absent from the reply keeps whatever value the type's constructor gave it, so
        ''' a default value can mean either "sent as default" or "not sent".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyIDByStockCode(ByVal request As RenvaNor.GetCompanyIDByStockCodeRequest) As RenvaNor.GetCompanyIDByStockCodeResponse
        
        ''' <summary>
        ''' XmlSerializer skips unknown elements in a reply rather than raising an error. If the
        ''' service adds new members to the XML of GetUnitRoundingResponse, this call keeps working,
        ''' but the new values are not read until the response type gains matching members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitRounding", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitRoundingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitRoundingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitRounding(ByVal request As RenvaNor.GetUnitRoundingRequest) As RenvaNor.GetUnitRoundingResponse
        
        ''' <summary>
        ''' The stem GetDefBankAccNo appears in the Action, the ReplyAction and the fault action.
        ''' These three strings share the same stem and must be changed together if the service's
        ''' operation name ever changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDefBankAccNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDefBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDefBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDefBankAccNo(ByVal request As RenvaNor.GetDefBankAccNoRequest) As RenvaNor.GetDefBankAccNoResponse
        
        ''' <summary>
        ''' The lower-case "get" here is part of the action. "GetUTFSecurity" with a capital would
        ''' not reach this operation, and the same applies to the two getUTFSecurity lookups further
        ''' down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurity", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurity(ByVal request As RenvaNor.getUTFSecurityRequest) As RenvaNor.getUTFSecurityResponse
        
        ''' <summary>
        ''' Here the fault Name is split as well. "Servic" and "eFault" join to ServiceFault, the
        ''' same detail name every other operation declares. A split that changed the joined text
        ''' would stop the typed fault from being recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/EmailOrderSlip", ReplyAction:="http://tempuri.org/IDrabeTixService/EmailOrderSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/EmailOrderSlipServiceFaultFault", Name:="Servic"& _
            "eFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailOrderSlip(ByVal request As RenvaNor.EmailOrderSlipRequest) As RenvaNor.EmailOrderSlipResponse
        
        ''' <summary>
        ''' GetUTFEvtDeclareIDLookUp writes "LookUp" with a capital U. Its "UTFEvtDeclare" stem also
        ''' appears in GetUTFEvtDeclareTrnListNStatus, but the two are independent actions with
        ''' separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUp", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEvtDeclareIDLookUp(ByVal request As RenvaNor.GetUTFEvtDeclareIDLookUpRequest) As RenvaNor.GetUTFEvtDeclareIDLookUpResponse
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so this interface could not declare both
        ''' getUTFSecurityByCompanyID and a GetUTFSecurityByCompanyID. The action strings are
        ''' case-sensitive on the wire, though, so only the lower-case form written here reaches the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyID", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurityByCompanyID(ByVal request As RenvaNor.getUTFSecurityByCompanyIDRequest) As RenvaNor.getUTFSecurityByCompanyIDResponse
        
        ''' <summary>
        ''' Several names here join their keys with N, but this one runs StockCode and FundHouse
        ''' together, and the action must keep that form. The fault action is split as
        ''' "...ServiceFaultFa" and "ult".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouse", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouseServiceFaultFa"& _
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurityByStockCodeFundHouse(ByVal request As RenvaNor.getUTFSecurityByStockCodeFundHouseRequest) As RenvaNor.getUTFSecurityByStockCodeFundHouseResponse
        
        ''' <summary>
        ''' The method has its own request and response types, as every operation here does. A
        ''' change to another income distribution request type never carries over to this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStock", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStockServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistMethodByFundByStock(ByVal request As RenvaNor.GetIncomeDistMethodByFundByStockRequest) As RenvaNor.GetIncomeDistMethodByFundByStockResponse
        
        ''' <summary>
        ''' GetDailyIncomeDistribution spells "Distribution" in full, while SaveDailyIncomeDist
        ''' below writes "Dist". Each spelling belongs to its own action and cannot be aligned on
        ''' this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDailyIncomeDistribution(ByVal request As RenvaNor.GetDailyIncomeDistributionRequest) As RenvaNor.GetDailyIncomeDistributionResponse
        
        ''' <summary>
        ''' UpdateIncomeDistMethodCalsavo shares the "IncomeDistMethod" stem with
        ''' GetIncomeDistMethodByFundByStock above, but the update is typed to its own request
        ''' class. A response object from the Get cannot be passed to it as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDistMethodCalsavo(ByVal request As RenvaNor.UpdateIncomeDistMethodCalsavoRequest) As RenvaNor.UpdateIncomeDistMethodCalsavoResponse
        
        ''' <summary>
        ''' DeleteIncomeDistMethodByStock returns a response like any other operation. The contract
        ''' has no separate signal for a delete that removed nothing, so such an outcome can reach
        ''' the caller only through DeleteIncomeDistMethodByStockResponse or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStock", ReplyAction:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStockServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteIncomeDistMethodByStock(ByVal request As RenvaNor.DeleteIncomeDistMethodByStockRequest) As RenvaNor.DeleteIncomeDistMethodByStockResponse
        
        ''' <summary>
        ''' GetIncomeDistEventByID, GetIncomeDistEventbyExDate and GetIncomeDistEventbyStockNCoID
        ''' each take a different key and are separate actions. Each is typed to its own response
        ''' class, so result handling written for one is not reused for the others as is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventByID(ByVal request As RenvaNor.GetIncomeDistEventByIDRequest) As RenvaNor.GetIncomeDistEventByIDResponse
        
        ''' <summary>
        ''' Nearby operations use "By", but this action uses a lower-case "by", and the match is
        ''' case-sensitive. It must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyExDate(ByVal request As RenvaNor.GetIncomeDistEventbyExDateRequest) As RenvaNor.GetIncomeDistEventbyExDateResponse
        
        ''' <summary>
        ''' GetIncomeDistEventbyStockNCoID also writes "by" in lower case. A bulk rename of "by" to
        ''' "By" across this file would break this action along with GetIncomeDistEventbyExDate and
        ''' GetIncomeDistUnitbyStock.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyStockNCoID(ByVal request As RenvaNor.GetIncomeDistEventbyStockNCoIDRequest) As RenvaNor.GetIncomeDistEventbyStockNCoIDResponse
        
        ''' <summary>
        ''' GetIncomeDistUnitbyStock puts "Unit" after "IncomeDist" and uses a lower-case "by".
        ''' GetDistUnitByFundAccDetails further down reverses that word order and capitalises "By".
        ''' Each form matches its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStock", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistUnitbyStock(ByVal request As RenvaNor.GetIncomeDistUnitbyStockRequest) As RenvaNor.GetIncomeDistUnitbyStockResponse
        
        ''' <summary>
        ''' UpdateIncomeDistEvent and CancelIncomeDistEvent are separate actions, and cancelling is
        ''' not expressed as an update through this contract. The caller picks one operation and
        ''' fills that operation's own request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDistEvent(ByVal request As RenvaNor.UpdateIncomeDistEventRequest) As RenvaNor.UpdateIncomeDistEventResponse
        
        ''' <summary>
        ''' Generate, Reset and Cancel of income distribution are separate actions with separate
        ''' request types. Calling one never invokes another through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateIncomeDistribution(ByVal request As RenvaNor.GenerateIncomeDistributionRequest) As RenvaNor.GenerateIncomeDistributionResponse
        
        ''' <summary>
        ''' If ResetIncomeDistribution faults, the method throws and no response object is produced,
        ''' so a variable assigned from the call stays Nothing. Code that reads
        ''' ResetIncomeDistributionResponse members belongs inside the Try after the call, not after
        ''' the Catch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/ResetIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/ResetIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/ResetIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ResetIncomeDistribution(ByVal request As RenvaNor.ResetIncomeDistributionRequest) As RenvaNor.ResetIncomeDistributionResponse
        
        ''' <summary>
        ''' The operations beginning with "Cancel" here are CancelInterSwitch, CancelFOUTFTrn and
        ''' CancelIncomeDistEvent. Each has its own action and request type, and none is routed
        ''' through an Update operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelIncomeDistEvent(ByVal request As RenvaNor.CancelIncomeDistEventRequest) As RenvaNor.CancelIncomeDistEventResponse
        
        ''' <summary>
        ''' The fault Name here joins "Se" and "rviceFault" into ServiceFault. Together with the
        ''' Namespace, it names the XML element of the fault detail. SaveDailyIncomeDist below also
        ''' splits this Name, at a different point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDist", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDistServiceFaultFault", Name:="Se"& _
            "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveManualIncomeDist(ByVal request As RenvaNor.SaveManualIncomeDistRequest) As RenvaNor.SaveManualIncomeDistResponse
        
        ''' <summary>
        ''' This fault Name is split as "Servi" and "ceFault". SaveManualIncomeDist and
        ''' SaveDailyIncomeDist are separate actions with different request types, and the contract
        ''' offers no combined call, so the choice between them rests with the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDist", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDistServiceFaultFault", Name:="Servi"& _
            "ceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveDailyIncomeDist(ByVal request As RenvaNor.SaveDailyIncomeDistRequest) As RenvaNor.SaveDailyIncomeDistResponse
        
        ''' <summary>
        ''' By default XmlSerializer omits a member that is Nothing rather than writing an empty
        ''' element, unless the member is marked IsNullable. A member left unset in
        ''' GetDistUnitByFundAccDetailsRequest therefore usually reaches the service as no element
        ''' at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetails", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDistUnitByFundAccDetails(ByVal request As RenvaNor.GetDistUnitByFundAccDetailsRequest) As RenvaNor.GetDistUnitByFundAccDetailsResponse
        
        ''' <summary>
        ''' GetDataByValueDateNStockCode names its keys in the opposite order from
        ''' GetUnitPricesTrnbyStockValuedate further down. It also writes "ValueDate" where that one
        ''' writes "Valuedate". Each form belongs to its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByValueDateNStockCode(ByVal request As RenvaNor.GetDataByValueDateNStockCodeRequest) As RenvaNor.GetDataByValueDateNStockCodeResponse
        
        ''' <summary>
        ''' The action keeps the service's own spelling of this operation name. It cannot be changed
        ''' on this side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFCommisionChargesRate(ByVal request As RenvaNor.GetUTFCommisionChargesRateRequest) As RenvaNor.GetUTFCommisionChargesRateResponse
        
        ''' <summary>
        ''' WCF attaches no meaning to a leading Get, Set, Update or Save in an action, and it
        ''' treats GetUTFSetProcessAccDate exactly like every other operation here. Whether a call
        ''' changes data is decided only by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFSetProcessAccDate(ByVal request As RenvaNor.GetUTFSetProcessAccDateRequest) As RenvaNor.GetUTFSetProcessAccDateResponse
        
        ''' <summary>
        ''' This name and GetAllProcessSequecebyRootScript differ only by the "All" prefix. Each
        ''' action is matched as a whole string, so one is never taken for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcessSequecebyRootScript(ByVal request As RenvaNor.GetProcessSequecebyRootScriptRequest) As RenvaNor.GetProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' GetNonSelectedScriptByRootScript sits between the two ProcessSequecebyRootScript
        ''' operations and writes "By" with a capital, while they write "by". All three are separate
        ''' actions with separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScriptServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNonSelectedScriptByRootScript(ByVal request As RenvaNor.GetNonSelectedScriptByRootScriptRequest) As RenvaNor.GetNonSelectedScriptByRootScriptResponse
        
        ''' <summary>
        ''' GetAllProcessSequecebyRootScript keeps the same stem as GetProcessSequecebyRootScript,
        ''' including "Sequece" and the lower-case "by". Changing either form in the action would
        ''' need the identical change on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScriptServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllProcessSequecebyRootScript(ByVal request As RenvaNor.GetAllProcessSequecebyRootScriptRequest) As RenvaNor.GetAllProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' This name spells "Sequence" in full, while the two reads above do not. Each string is
        ''' independent and must match its own operation on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As RenvaNor.UpdateProcessSequenceCalsavoRequest) As RenvaNor.UpdateProcessSequenceCalsavoResponse
        
        ''' <summary>
        ''' The call returns only when the service replies or the client's send timeout in the
        ''' binding configuration expires. Work that runs longer than that timeout ends in a timeout
        ''' on this side, whatever the service goes on to do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UTFBatchProcess", ReplyAction:="http://tempuri.org/IDrabeTixService/UTFBatchProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UTFBatchProcessServiceFaultFault", Name:="Servi"& _
            "ceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFBatchProcess(ByVal request As RenvaNor.UTFBatchProcessRequest) As RenvaNor.UTFBatchProcessResponse
        
        ''' <summary>
        ''' GetUTFProcessGrpByID and UpdateUTFProcessGrpData share the "UTFProcessGrp" stem but use
        ''' different request and response classes. The contract does not make one's output the
        ''' other's input, so values are copied between the two types member by member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFProcessGrpByID(ByVal request As RenvaNor.GetUTFProcessGrpByIDRequest) As RenvaNor.GetUTFProcessGrpByIDResponse
        
        ''' <summary>
        ''' UpdateUTFProcessGrpData names no key, unlike GetUTFProcessGrpByID. Whatever identifies
        ''' the record must travel as a member of UpdateUTFProcessGrpDataRequest, because WCF never
        ''' reads values out of the action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpData", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUTFProcessGrpData(ByVal request As RenvaNor.UpdateUTFProcessGrpDataRequest) As RenvaNor.UpdateUTFProcessGrpDataResponse
        
        ''' <summary>
        ''' The fault Name here is split after "Ser". VB joins "Ser" and "viceFault" before WCF
        ''' reads the attribute, so the declared detail name is still ServiceFault, as in the
        ''' unsplit declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetStockPriceView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetStockPriceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetStockPriceViewServiceFaultFault", Name:="Ser"& _
            "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockPriceView(ByVal request As RenvaNor.GetStockPriceViewRequest) As RenvaNor.GetStockPriceViewResponse
        
        ''' <summary>
        ''' GetUnitPricesTrnbyStockValuedate writes "by" and "date" in lower case. Both appear in
        ''' the Action, the ReplyAction and the fault action, and a case-correcting rename must
        ''' leave all three untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesTrnbyStockValuedate(ByVal request As RenvaNor.GetUnitPricesTrnbyStockValuedateRequest) As RenvaNor.GetUnitPricesTrnbyStockValuedateResponse
        
        ''' <summary>
        ''' The "Bo" with a lower-case "o" in UpdateBoUTFUnitPrices occurs in no other operation
        ''' here. It is part of this action's exact text and must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPrices", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPricesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPricesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoUTFUnitPrices(ByVal request As RenvaNor.UpdateBoUTFUnitPricesRequest) As RenvaNor.UpdateBoUTFUnitPricesResponse
        
        ''' <summary>
        ''' This action begins with the whole action of GetUnitPricesTrnbyStockValuedate. Matching
        ''' is on the complete string, so the two never collide. A search-and-replace on the shorter
        ''' name would also alter this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRange", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRangeServiceFaul"& _
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesTrnbyStockValuedateRange(ByVal request As RenvaNor.GetUnitPricesTrnbyStockValuedateRangeRequest) As RenvaNor.GetUnitPricesTrnbyStockValuedateRangeResponse
        
        ''' <summary>
        ''' The fault Name is split mid-word again. Only the joined value, ServiceFault, is compared
        ''' against the fault the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/PriceUpload", ReplyAction:="http://tempuri.org/IDrabeTixService/PriceUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/PriceUploadServiceFaultFault", Name:="ServiceFau"& _
            "lt", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PriceUpload(ByVal request As RenvaNor.PriceUploadRequest) As RenvaNor.PriceUploadResponse
        
        ''' <summary>
        ''' GetCrCnSummaryByValueDate writes "CrCn" in mixed case, while UploadCRCNToOP below writes
        ''' "CRCN" in capitals. They are separate actions, and each keeps its own case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCrCnSummaryByValueDate(ByVal request As RenvaNor.GetCrCnSummaryByValueDateRequest) As RenvaNor.GetCrCnSummaryByValueDateResponse
        
        ''' <summary>
        ''' UploadCRCNToOP and PriceUpload above both name an upload, but with the words in
        ''' different orders. They are unrelated actions with separate request types. The fault Name
        ''' here is joined from "Servic" and "eFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UploadCRCNToOP", ReplyAction:="http://tempuri.org/IDrabeTixService/UploadCRCNToOPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UploadCRCNToOPServiceFaultFault", Name:="Servic"& _
            "eFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCRCNToOP(ByVal request As RenvaNor.UploadCRCNToOPRequest) As RenvaNor.UploadCRCNToOPResponse
        
        ''' <summary>
        ''' GetEditnReversalView writes "Editn", while EditOrReverseUTFTran below writes "EditOr".
        ''' The two stems are distinct action text, and neither can be made to match the other on
        ''' this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetEditnReversalView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetEditnReversalViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetEditnReversalViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEditnReversalView(ByVal request As RenvaNor.GetEditnReversalViewRequest) As RenvaNor.GetEditnReversalViewResponse
        
        ''' <summary>
        ''' EditOrReverseUTFTran is a single operation whose name covers two outcomes. The contract
        ''' offers no separate Edit and Reverse actions, so any choice between them must be carried
        ''' inside EditOrReverseUTFTranRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTran", ReplyAction:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditOrReverseUTFTran(ByVal request As RenvaNor.EditOrReverseUTFTranRequest) As RenvaNor.EditOrReverseUTFTranResponse
        
        ''' <summary>
        ''' UTFDealEntry begins with "UTF" rather than a verb, like UTFBatchProcess. WCF compares
        ''' only the action string, so the name needs no verb. The fault Name is split as
        ''' "ServiceFa" and "ult".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UTFDealEntry", ReplyAction:="http://tempuri.org/IDrabeTixService/UTFDealEntryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UTFDealEntryServiceFaultFault", Name:="ServiceFa"& _
            "ult", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFDealEntry(ByVal request As RenvaNor.UTFDealEntryRequest) As RenvaNor.UTFDealEntryResponse
        
        ''' <summary>
        ''' GetDataAfterCorpEvt writes "Evt", as do UpdateUTFCorpEvt and TransferUTFCorpEvt, while
        ''' GenerateUTFCorpEvent further down spells "Event" in full. The fault Name here is joined
        ''' from "Se" and "rviceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvtServiceFaultFault", Name:="Se"& _
            "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataAfterCorpEvt(ByVal request As RenvaNor.GetDataAfterCorpEvtRequest) As RenvaNor.GetDataAfterCorpEvtResponse
        
        ''' <summary>
        ''' GetCurUTFCorpList writes "Cur". GetCurentUTFHolding and
        ''' GetCurrentUnitsValueforRedemption use two other spellings of the same start, so there
        ''' are three spellings for three actions. The fault Name is split as "Ser" and "viceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpList", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpListServiceFaultFault", Name:="Ser"& _
            "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurUTFCorpList(ByVal request As RenvaNor.GetCurUTFCorpListRequest) As RenvaNor.GetCurUTFCorpListResponse
        
        ''' <summary>
        ''' The action text must stay exactly as the service writes it. Correcting letters in the
        ''' method name is fine, but the Action and ReplyAction strings must not change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSatusByUTFEvtID(ByVal request As RenvaNor.UpdateSatusByUTFEvtIDRequest) As RenvaNor.UpdateSatusByUTFEvtIDResponse
        
        ''' <summary>
        ''' No transaction flows through this contract. When a caller runs UpdateUTFCorpEvt after
        ''' another update and the second call faults, the first has already been replied to and is
        ''' not undone by anything declared here. The fault Name joins "Servi" and "ceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvtServiceFaultFault", Name:="Servi"& _
            "ceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUTFCorpEvt(ByVal request As RenvaNor.UpdateUTFCorpEvtRequest) As RenvaNor.UpdateUTFCorpEvtResponse
        
        ''' <summary>
        ''' GetUTFMatchingData, GetUTFMatchingRetailData and GetUTFMatchingDataEdit are three
        ''' separate actions. "Retail" is inserted before "Data" and "Edit" is appended after it.
        ''' The word's position must match the service exactly, not just the words used. The fault
        ''' Name here joins "Se" and "rviceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingData", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataServiceFaultFault", Name:="Se"& _
            "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingData(ByVal request As RenvaNor.GetUTFMatchingDataRequest) As RenvaNor.GetUTFMatchingDataResponse
        
        ''' <summary>
        ''' GetUTFMatchingRetailDataRequest is used only by this method. Members added for this
        ''' operation therefore do not affect GetUTFMatchingData, even though the two names differ
        ''' by a single word.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailData", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingRetailData(ByVal request As RenvaNor.GetUTFMatchingRetailDataRequest) As RenvaNor.GetUTFMatchingRetailDataResponse
        
        ''' <summary>
        ''' GetUTFMatchingDataEdit appends "Edit" after "Data", while SaveUTFMatchingTrnEdit appends
        ''' it after "Trn". Each Edit action stands alone and is never reached through its non-Edit
        ''' neighbour.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEdit", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEditServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingDataEdit(ByVal request As RenvaNor.GetUTFMatchingDataEditRequest) As RenvaNor.GetUTFMatchingDataEditResponse
        
        ''' <summary>
        ''' SaveUTFMatchingTrn, SaveUTFMatchingRetailTrn and SaveUTFMatchingTrnEdit follow the three
        ''' GetUTFMatching names, with "Trn" in place of "Data". "Retail" comes before "Trn" and
        ''' "Edit" after it. This fault Name joins "Se" and "rviceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnServiceFaultFault", Name:="Se"& _
            "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingTrn(ByVal request As RenvaNor.SaveUTFMatchingTrnRequest) As RenvaNor.SaveUTFMatchingTrnResponse
        
        ''' <summary>
        ''' The contract does not require a GetUTFMatching call before a SaveUTFMatching call. Any
        ''' such order is a rule of the caller or the service, and the client sends
        ''' SaveUTFMatchingRetailTrn whenever it is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingRetailTrn(ByVal request As RenvaNor.SaveUTFMatchingRetailTrnRequest) As RenvaNor.SaveUTFMatchingRetailTrnResponse
        
        ''' <summary>
        ''' SaveUTFMatchingTrnEdit is a separate action from SaveUTFMatchingTrn, with its own
        ''' request type. An edit is not sent through the plain Save operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEdit", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEditServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingTrnEdit(ByVal request As RenvaNor.SaveUTFMatchingTrnEditRequest) As RenvaNor.SaveUTFMatchingTrnEditResponse
        
        ''' <summary>
        ''' TransferUTFCorpEvt is the only operation here beginning with "Transfer", and WCF gives
        ''' it no special handling: it blocks and faults like any other. Its fault Name joins
        ''' "Servi" and "ceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvtServiceFaultFault", Name:="Servi"& _
            "ceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferUTFCorpEvt(ByVal request As RenvaNor.TransferUTFCorpEvtRequest) As RenvaNor.TransferUTFCorpEvtResponse
        
        ''' <summary>
        ''' GetUTFEvtDeclareTrnListNStatus shares the "UTFEvtDeclare" stem with
        ''' GetUTFEvtDeclareIDLookUp. UpdateSettleCurrByDeclareID and DeleteByDeclareID below drop
        ''' the "UTFEvt" part. Each name is its own action and is matched only in full.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatus", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatusServiceFaultFault"& _
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEvtDeclareTrnListNStatus(ByVal request As RenvaNor.GetUTFEvtDeclareTrnListNStatusRequest) As RenvaNor.GetUTFEvtDeclareTrnListNStatusResponse
        
        ''' <summary>
        ''' UpdateSettleCurrByDeclareID names its key in the action, but the key's value travels
        ''' only inside UpdateSettleCurrByDeclareIDRequest. Leaving that member unset sends the
        ''' request without it; the action text does not supply it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleCurrByDeclareID(ByVal request As RenvaNor.UpdateSettleCurrByDeclareIDRequest) As RenvaNor.UpdateSettleCurrByDeclareIDResponse
        
        ''' <summary>
        ''' The fault Name breaks after its first letter, as "S" and "erviceFault", which is the
        ''' shortest split in this file. Like the others, it compiles to ServiceFault, so typed
        ''' faults from GenerateUTFCorpEvent are still recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEventServiceFaultFault", Name:="S"& _
            "erviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateUTFCorpEvent(ByVal request As RenvaNor.GenerateUTFCorpEventRequest) As RenvaNor.GenerateUTFCorpEventResponse
        
        ''' <summary>
        ''' DeleteByDeclareID and DeleteIncomeDistMethodByStock are the two operations here
        ''' beginning with "Delete". Each has its own request type and is matched only by its own
        ''' action. The fault Name is split as "Serv" and "iceFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/DeleteByDeclareID", ReplyAction:="http://tempuri.org/IDrabeTixService/DeleteByDeclareIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/DeleteByDeclareIDServiceFaultFault", Name:="Serv"& _
            "iceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteByDeclareID(ByVal request As RenvaNor.DeleteByDeclareIDRequest) As RenvaNor.DeleteByDeclareIDResponse
        
        ''' <summary>
        ''' The lower-case "aa" prefix is part of the action string and must keep its case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCodeServiceFaul"& _
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal request As RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest) As RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse
        
        ''' <summary>
        ''' The fault action breaks in the middle of "ServiceFaultFault". The joined constant, not
        ''' either line, has to equal what the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttribute", ReplyAction:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttributeSer"& _
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal request As RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest) As RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse
        
        ''' <summary>
        ''' UpdateaaUTFAttributeCalsavo ends in "Calsavo", as UpdateRSPCalsavo, UpdateTrnRSPCalsavo,
        ''' UpdateIncomeDistMethodCalsavo and UpdateProcessSequenceCalsavo do. The suffix is plain
        ''' action text to WCF, so sharing it links none of these operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaUTFAttributeCalsavo(ByVal request As RenvaNor.UpdateaaUTFAttributeCalsavoRequest) As RenvaNor.UpdateaaUTFAttributeCalsavoResponse
        
        ''' <summary>
        ''' This operation has its own request and response types, separate from
        ''' GenerateIncomeDistribution's. The two can change independently, and a call here never
        ''' triggers the other action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(RenvaNor.ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SimulateIncomeDistribution(ByVal request As RenvaNor.SimulateIncomeDistributionRequest) As RenvaNor.SimulateIncomeDistributionResponse
        
    End Interface
    
End Namespace
