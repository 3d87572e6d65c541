Option Strict On
Option Explicit On


Namespace RS_DrabeTix
    
    ''' <summary>
    ''' Client-side view of the remote service contract. Client configuration finds its endpoint by
    ''' the ConfigurationName string, not by the VB interface name. Renaming IDrabeTixService leaves
    ''' configuration working; editing the string breaks the lookup unless the endpoint's contract
    ''' attribute is changed to match. Every operation has the same shape: one request message
    ''' object in, one response message object out, a SOAP action under the tempuri.org namespace,
    ''' and one declared fault, ServiceFault, whose detail element lives in the FendarenSvc data
    ''' contract namespace. The calls are synchronous. The calling thread waits until the reply
    ''' arrives or the binding's send timeout expires, so a call made from a Windows Forms event
    ''' handler freezes the form for that time. A ServiceFault sent by the service arrives as
    ''' FaultException(Of ServiceFault). Transport failures, quota breaches and timeouts arrive as
    ''' CommunicationException or TimeoutException instead and carry no ServiceFault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_DrabeTix.IDrabeTixService")>  _
    Public Interface IDrabeTixService
        
        ''' <summary>
        ''' Each of the three action strings on this attribute block grows from one stem. The Action
        ''' ends in /GetRSPByFundCodeNPayRefNo, the ReplyAction adds Response, and the fault Action
        ''' adds ServiceFaultFault. The service dispatches on the Action, so the stem must match the
        ''' service's operation name character for character. The VB function name can change
        ''' without touching the wire format, but every caller must change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByFundCodeNPayRefNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByFundCodeNPayRefNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoResponse
        
        ''' <summary>
        ''' Like every operation here, this one sends its parameters wrapped in the request message
        ''' object and returns its data wrapped in the response object, both serialized by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByRSPNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByRSPNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByRSPNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByRSPNo(ByVal request As PelnoVik.RS_DrabeTix.GetDataByRSPNoRequest) As PelnoVik.RS_DrabeTix.GetDataByRSPNoResponse
        
        ''' <summary>
        ''' The whole table returns in one response message. It must fit within the client binding's
        ''' maxReceivedMessageSize, and an oversized reply fails as a CommunicationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPTable", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPTable(ByVal request As PelnoVik.RS_DrabeTix.GetRSPTableRequest) As PelnoVik.RS_DrabeTix.GetRSPTableResponse
        
        ''' <summary>
        ''' The whole table returns in one response, limited by the client binding's
        ''' maxReceivedMessageSize. Exceeding the limit is a CommunicationException, not a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPOrderTable", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPOrderTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPOrderTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPOrderTable(ByVal request As PelnoVik.RS_DrabeTix.GetRSPOrderTableRequest) As PelnoVik.RS_DrabeTix.GetRSPOrderTableResponse
        
        ''' <summary>
        ''' The request and response types are named with the full PelnoVik.RS_DrabeTix path. If
        ''' those message classes move to another namespace, every signature here must be edited.
        ''' For this operation the three actions are .../UpdateRSPOrderHst,
        ''' .../UpdateRSPOrderHstResponse and .../UpdateRSPOrderHstServiceFaultFault. As with the
        ''' other writes, a client timeout leaves the update's effect on the service unknown until a
        ''' later read shows it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHst", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateRSPOrderHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRSPOrderHst(ByVal request As PelnoVik.RS_DrabeTix.UpdateRSPOrderHstRequest) As PelnoVik.RS_DrabeTix.UpdateRSPOrderHstResponse
        
        ''' <summary>
        ''' SupportFaults:=true sends the ServiceFault detail of this operation through
        ''' XmlSerializer, the same serializer its request and response use. Without it, the fault
        ''' detail would be read by DataContractSerializer while the body is read by XmlSerializer,
        ''' so the two would follow different XML rules. A detail that does not read into
        ''' ServiceFault then surfaces only as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateRSPCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRSPCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateRSPCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateRSPCalsavoResponse
        
        ''' <summary>
        ''' The fault Action is split over two lines with &amp; _. The two literals are joined into
        ''' one constant, .../UpdateStatusByImpFileGroupMappingServiceFaultFault, before the
        ''' attribute is applied. The break point has no meaning, so an edit to either half must be
        ''' checked against the joined text, not against each piece.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMapping", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateStatusByImpFileGroupMappingServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStatusByImpFileGroupMapping(ByVal request As PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingRequest) As PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingResponse
        
        ''' <summary>
        ''' This operation and UpdateTrnImportFileMap share a prefix, but the service tells them
        ''' apart by the whole Action string: .../UpdateTrnImportFile against
        ''' .../UpdateTrnImportFileMap. Dropping Map from the other operation's Action would make
        ''' its calls dispatch here instead, with a request type this operation does not declare.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFile", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnImportFile(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnImportFileRequest) As PelnoVik.RS_DrabeTix.UpdateTrnImportFileResponse
        
        ''' <summary>
        ''' UpdateTrnImportFileMapRequest and UpdateTrnImportFileRequest are distinct types, even
        ''' though the operations share a prefix. Each Function declares its own request and
        ''' response types, so passing one request where the other is expected is rejected at
        ''' compile time. The reply for this operation carries the action
        ''' .../UpdateTrnImportFileMapResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMap", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMapResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnImportFileMapServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnImportFileMap(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapRequest) As PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapResponse
        
        ''' <summary>
        ''' The fault Action literal breaks after Faul and resumes with t. Joined, it reads
        ''' .../GetDataByStatusNImportFileTypeServiceFaultFault. That must equal the stem of the
        ''' Action plus ServiceFaultFault, the pattern every operation in this interface follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileType", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByStatusNImportFileTypeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStatusNImportFileType(ByVal request As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeRequest) As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeResponse
        
        ''' <summary>
        ''' This read shares ImpFileGroupMapping in its name with UpdateStatusByImpFileGroupMapping,
        ''' but they are separate contract operations with separate request and response types.
        ''' Nothing in this interface links a value returned by one to the other, so any order of
        ''' calls between them is left to the callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMapping", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByImpFileGroupMappingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByImpFileGroupMapping(ByVal request As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingRequest) As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingResponse
        
        ''' <summary>
        ''' Unlike the neighbouring ImpFileGroup operations, this stem spells out ImportFileGroup.
        ''' The Action text is dispatched on exactly, so the two spellings cannot be brought into
        ''' line on this side alone. The fault Action again spans two lines and joins to
        ''' .../GetDataByImportFileGroupNTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNType", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByImportFileGroupNTypeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByImportFileGroupNType(ByVal request As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeRequest) As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeResponse
        
        ''' <summary>
        ''' GetDataByClientBankNo and GetRSPByClientBankNo both name ClientBankNo, but they take
        ''' differently named request types, so a request built for one cannot be sent to the other.
        ''' The actions here are .../GetDataByClientBankNo and .../GetDataByClientBankNoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByClientBankNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByClientBankNo(ByVal request As PelnoVik.RS_DrabeTix.GetDataByClientBankNoRequest) As PelnoVik.RS_DrabeTix.GetDataByClientBankNoResponse
        
        ''' <summary>
        ''' The actions are .../GetRSPByClientBankNo, reply .../GetRSPByClientBankNoResponse and
        ''' fault .../GetRSPByClientBankNoServiceFaultFault. Every operation here declares its fault
        ''' under the same detail name and FendarenSvc namespace. One catch of FaultException(Of
        ''' ServiceFault) therefore covers any call on this interface, and changing the namespace on
        ''' one operation alone would leave that operation's faults untyped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByClientBankNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByClientBankNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoResponse
        
        ''' <summary>
        ''' Compare GetDataByRSPNo. Both key on RSPNo, but they are distinct Actions with distinct
        ''' response types. The shape of the data returned here is set by GetRSPByRSPNoResponse, not
        ''' by GetDataByRSPNoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetRSPByRSPNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPByRSPNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByRSPNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByRSPNoResponse
        
        ''' <summary>
        ''' This stem differs from UpdateRSPCalsavo only by the Trn inside it. The service keeps the
        ''' two apart by the Action text .../UpdateTrnRSPCalsavo, so a caller switching between them
        ''' must also switch to the matching request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateTrnRSPCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrnRSPCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoResponse
        
        ''' <summary>
        ''' Joined across the break, the fault Action reads
        ''' .../GetUTFOrderByFundHouseNTradeDtServiceFaultFault. Every letter of the stem, Dt at the
        ''' end included, is part of the dispatched name and must stay as written in all three
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDt", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderByFundHouseNTradeDtServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFOrderByFundHouseNTradeDt(ByVal request As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtRequest) As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtResponse
        
        ''' <summary>
        ''' This is the only Add-prefixed operation here. Like every other operation it is a
        ''' Function with a response type rather than a one-way call, so the caller learns of
        ''' completion only when that response object arrives. The actions are
        ''' .../AddFeeAccrualToGrid, .../AddFeeAccrualToGridResponse and
        ''' .../AddFeeAccrualToGridServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGrid", ReplyAction:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGridResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/AddFeeAccrualToGridServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFeeAccrualToGrid(ByVal request As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridRequest) As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridResponse
        
        ''' <summary>
        ''' The stem GetUTFFOListing runs two capitalised letter groups together. The Action matches
        ''' only this exact letter sequence, and the request and response type names carry the same
        ''' stem, so a rename would touch both message classes as well as this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFFOListing", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFFOListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFFOListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFFOListing(ByVal request As PelnoVik.RS_DrabeTix.GetUTFFOListingRequest) As PelnoVik.RS_DrabeTix.GetUTFFOListingResponse
        
        ''' <summary>
        ''' The stem contains Get twice, in GetUTFGetInterSwitchView. Because the Action is matched
        ''' as written, the second Get is part of the contract and cannot be dropped on this side.
        ''' The reply carries .../GetUTFGetInterSwitchViewResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFGetInterSwitchViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFGetInterSwitchView(ByVal request As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewRequest) As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewResponse
        
        ''' <summary>
        ''' SaveInterSwitch, UpdateInterSwitch and CancelInterSwitch each have their own Action and
        ''' request type. This interface imposes no order among them, so any sequence a caller
        ''' relies on is enforced only by the service. A timeout on this save leaves unknown whether
        ''' it was stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.SaveInterSwitchRequest) As PelnoVik.RS_DrabeTix.SaveInterSwitchResponse
        
        ''' <summary>
        ''' The lowercase q in ByqTrnCode belongs to the dispatched Action text and must be kept in
        ''' all three strings. Changing its case on this side alone would make the service refuse
        ''' the call before any ServiceFault could be raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEditingByqTrnCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEditingByqTrnCode(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeRequest) As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeResponse
        
        ''' <summary>
        ''' The actions are .../UpdateInterSwitch, .../UpdateInterSwitchResponse and
        ''' .../UpdateInterSwitchServiceFaultFault. As a write, a client TimeoutException leaves the
        ''' update's outcome on the service unknown until a later read shows it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.UpdateInterSwitchRequest) As PelnoVik.RS_DrabeTix.UpdateInterSwitchResponse
        
        ''' <summary>
        ''' A TimeoutException here leaves unknown whether the service cancelled the switch. Only a
        ''' reply or a ServiceFault settles the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelInterSwitch", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelInterSwitchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelInterSwitchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.CancelInterSwitchRequest) As PelnoVik.RS_DrabeTix.CancelInterSwitchResponse
        
        ''' <summary>
        ''' The call blocks until the service has finished the batch and replied, or until the
        ''' binding's send timeout expires. A timeout on the client says nothing about whether the
        ''' service completed the work. The request carries no cancellation, so a slow batch cannot
        ''' be stopped from this side through this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/ProcessRSPUploadBatch", ReplyAction:="http://tempuri.org/IDrabeTixService/ProcessRSPUploadBatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/ProcessRSPUploadBatchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessRSPUploadBatch(ByVal request As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchRequest) As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchResponse
        
        ''' <summary>
        ''' The call blocks until the deduction file is produced and returned, or the send timeout
        ''' expires. A reply larger than the client binding's maxReceivedMessageSize fails as a
        ''' CommunicationException, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GenerateRSPDeductionFile", ReplyAction:="http://tempuri.org/IDrabeTixService/GenerateRSPDeductionFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GenerateRSPDeductionFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateRSPDeductionFile(ByVal request As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileRequest) As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileResponse
        
        ''' <summary>
        ''' The uploaded content travels inside the request message. The size the service accepts is
        ''' set by the service binding's quotas. A request over that limit is refused before the
        ''' operation runs, so it does not arrive as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UploadIMERFile", ReplyAction:="http://tempuri.org/IDrabeTixService/UploadIMERFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UploadIMERFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadIMERFile(ByVal request As PelnoVik.RS_DrabeTix.UploadIMERFileRequest) As PelnoVik.RS_DrabeTix.UploadIMERFileResponse
        
        ''' <summary>
        ''' The full list returns in one response message, so the reply size limit of the client
        ''' binding caps how many rows can come back in one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderList", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFOrderListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFOrderListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFOrderList(ByVal request As PelnoVik.RS_DrabeTix.GetUTFOrderListRequest) As PelnoVik.RS_DrabeTix.GetUTFOrderListResponse
        
        ''' <summary>
        ''' Here the fault Action breaks between its two Fault words: ...ForTranApprovalServiceFault
        ''' followed by Fault. The fault action is the operation's Action followed by the fault
        ''' name, ServiceFault, and then a closing Fault. Dropping the second piece would leave an
        ''' action that does not fit that pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApproval", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFoUTFPositionTrnForTranApprovalServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoUTFPositionTrnForTranApproval(ByVal request As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalRequest) As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalResponse
        
        ''' <summary>
        ''' The casing Fo in this stem differs from the FO in the GetFOUTFTrn operations further on.
        ''' Each Action is matched with its own casing, so the two forms must not be unified. The
        ''' actions here are .../SaveUTFFoTrn and .../SaveUTFFoTrnResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFFoTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFFoTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFFoTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFFoTrnResponse
        
        ''' <summary>
        ''' UpdateFoUTFPositionTrn and its two ...ByTrnID variants are separate operations with
        ''' separate request types. Nothing in this interface groups calls into one unit, so two of
        ''' these calls made in sequence succeed or fail independently, and a failure of the second
        ''' leaves the first in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrn(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnResponse
        
        ''' <summary>
        ''' The actions are .../GetFoUTFLoadDataOrder, .../GetFoUTFLoadDataOrderResponse and
        ''' .../GetFoUTFLoadDataOrderServiceFaultFault. The response arrives whole in one message,
        ''' so its size is bounded by the client binding's maxReceivedMessageSize like any other
        ''' reply here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrder", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFoUTFLoadDataOrderServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoUTFLoadDataOrder(ByVal request As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderRequest) As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderResponse
        
        ''' <summary>
        ''' The fault Action is split after ServiceFault and joins to
        ''' .../UpdateFoUTFPositionTrnStatusByTrnIDServiceFaultFault. A client timeout on this
        ''' update leaves its effect unknown, and only a later read can show whether it was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnStatusByTrnIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrnStatusByTrnID(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDResponse
        
        ''' <summary>
        ''' This fault Action breaks inside ServiceFault, after Service. The pieces join to
        ''' .../UpdateFoUTFPositionTrnOrderIDByTrnIDServiceFaultFault. Because of the break, a text
        ''' search for the joined fault action will not find it, so search for the stem instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateFoUTFPositionTrnOrderIDByTrnIDService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse
        
        ''' <summary>
        ''' The FOUTF casing starts here and runs through the GetFOUTFTrn reads that follow, while
        ''' the updates before it use FoUTF. Joined across its line break, the fault Action is
        ''' .../GetFOUTFTrnByFundNDateNStatusServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatus", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByFundNDateNStatusServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByFundNDateNStatus(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusResponse
        
        ''' <summary>
        ''' GetFOUTFTrnByOrderID, ByTrnID, ByBreachID, ByGrpID and ByTrnCodeStatusNUser differ in
        ''' the key named in the stem. Each has its own request type, so the key a caller supplies
        ''' is whatever that type carries. A request built for one of them cannot be passed to
        ''' another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByOrderIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByOrderID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDResponse
        
        ''' <summary>
        ''' The actions are .../GetFOUTFTrnByTrnID and .../GetFOUTFTrnByTrnIDResponse. TrnID also
        ''' appears in the FoUTF update stems, but this interface declares no type shared between
        ''' them. Any link between an ID used there and here lives only in the request and response
        ''' classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByTrnID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDResponse
        
        ''' <summary>
        ''' The actions are .../GetFOUTFTrnByBreachID, reply .../GetFOUTFTrnByBreachIDResponse and
        ''' fault .../GetFOUTFTrnByBreachIDServiceFaultFault. No attribute here marks any operation,
        ''' reads included, as safe to repeat. Whether a retry after a timeout is harmless is
        ''' therefore not stated anywhere in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByBreachID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDResponse
        
        ''' <summary>
        ''' The actions are .../GetFOUTFTrnByGrpID, .../GetFOUTFTrnByGrpIDResponse and
        ''' .../GetFOUTFTrnByGrpIDServiceFaultFault. Whatever the response holds comes back in a
        ''' single message, so a large result grows that one message toward the client binding's
        ''' maxReceivedMessageSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByGrpIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByGrpID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDResponse
        
        ''' <summary>
        ''' A declared failure arrives as FaultException(Of ServiceFault). A TimeoutException
        ''' instead leaves the cancellation's outcome on the service unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelFOUTFTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelFOUTFTrn(ByVal request As PelnoVik.RS_DrabeTix.CancelFOUTFTrnRequest) As PelnoVik.RS_DrabeTix.CancelFOUTFTrnResponse
        
        ''' <summary>
        ''' The operation name and Action are matched as written. Spelling them differently on this
        ''' side sends an action the service does not declare, and the call fails before any
        ''' ServiceFault could be produced.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurentUTFHolding", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurentUTFHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurentUTFHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurentUTFHolding(ByVal request As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingRequest) As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingResponse
        
        ''' <summary>
        ''' Joined, the fault Action reads .../GetFOUTFTrnByTrnCodeStatusNUserServiceFaultFault,
        ''' with the break inside the last word. The capital N characters in the stem are literal
        ''' parts of the Action text and must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUser", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFTrnByTrnCodeStatusNUserServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserResponse
        
        ''' <summary>
        ''' The actions are .../GetFOUTFSwitchTrnByUser, .../GetFOUTFSwitchTrnByUserResponse and
        ''' .../GetFOUTFSwitchTrnByUserServiceFaultFault. Any user value the call filters on travels
        ''' inside GetFOUTFSwitchTrnByUserRequest. This declaration itself carries no parameter
        ''' beyond that request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUser", ReplyAction:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetFOUTFSwitchTrnByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOUTFSwitchTrnByUser(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserRequest) As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserResponse
        
        ''' <summary>
        ''' The lowercase for in the stem is part of the Action text and must not be recapitalised.
        ''' The fault Action breaks after Faul, and joined it reads
        ''' .../GetCurrentUnitsValueforRedemptionServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemption", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurrentUnitsValueforRedemptionServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentUnitsValueforRedemption(ByVal request As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionRequest) As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionResponse
        
        ''' <summary>
        ''' The actions are .../SaveUTFSwitchTrn and .../SaveUTFSwitchTrnResponse. This stem uses
        ''' UTF with no FO before it, unlike GetFOUTFSwitchTrnByUser, and the two are different
        ''' operations. A save that times out on the client may or may not have been stored by the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFSwitchTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFSwitchTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnResponse
        
        ''' <summary>
        ''' The actions are .../GetUnitTransferByGroupID, reply .../GetUnitTransferByGroupIDResponse
        ''' and fault .../GetUnitTransferByGroupIDServiceFaultFault. GroupID is spelled out here,
        ''' unlike Grp in GetFOUTFTrnByGrpID, and each is dispatched exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitTransferByGroupIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTransferByGroupID(ByVal request As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDRequest) As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDResponse
        
        ''' <summary>
        ''' The actions are .../GetUTFSettDate and .../GetUTFSettDateResponse. Any DateTime member
        ''' of the response is read by XmlSerializer from its XML form. Its parsing is therefore
        ''' fixed by the schema format, not by the client's culture settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFSettDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFSettDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFSettDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFSettDate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFSettDateRequest) As PelnoVik.RS_DrabeTix.GetUTFSettDateResponse
        
        ''' <summary>
        ''' GetUTFEntryView and SaveUTFEntry are separate request-reply exchanges, and this
        ''' interface declares no transaction flowing between them. Data read here can therefore
        ''' change on the service before a later save is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEntryView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEntryViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEntryViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEntryView(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEntryViewRequest) As PelnoVik.RS_DrabeTix.GetUTFEntryViewResponse
        
        ''' <summary>
        ''' The actions are .../SaveUTFEntry, .../SaveUTFEntryResponse and
        ''' .../SaveUTFEntryServiceFaultFault. A ServiceFault means the service answered and
        ''' reported failure. A TimeoutException means no answer came in time, and then whether the
        ''' entry was saved is unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFEntry", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFEntryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFEntryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFEntry(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFEntryRequest) As PelnoVik.RS_DrabeTix.SaveUTFEntryResponse
        
        ''' <summary>
        ''' The Action text is matched exactly as written, spelling included. This holds whatever
        ''' the name suggests, and the VB function name can differ from it without effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetAtiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAtiveCampaignCode(ByVal request As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeRequest) As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeResponse
        
        ''' <summary>
        ''' The actions are .../GetCompanyIDByStockCode and .../GetCompanyIDByStockCodeResponse. The
        ''' result comes back inside the response object. No operation here returns a bare value, so
        ''' a caller that needs one value still unwraps it from that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCompanyIDByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyIDByStockCode(ByVal request As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeRequest) As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeResponse
        
        ''' <summary>
        ''' The actions are .../GetUnitRounding, .../GetUnitRoundingResponse and
        ''' .../GetUnitRoundingServiceFaultFault. Whatever the response carries is produced on the
        ''' service. This contract only moves it, so how it is applied is decided by the callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitRounding", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitRoundingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitRoundingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitRounding(ByVal request As PelnoVik.RS_DrabeTix.GetUnitRoundingRequest) As PelnoVik.RS_DrabeTix.GetUnitRoundingResponse
        
        ''' <summary>
        ''' The actions are .../GetDefBankAccNo and .../GetDefBankAccNoResponse. The stem's exact
        ''' spelling, Def and Acc included, is literal in the Action and in both message type names,
        ''' and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDefBankAccNo", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDefBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDefBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDefBankAccNo(ByVal request As PelnoVik.RS_DrabeTix.GetDefBankAccNoRequest) As PelnoVik.RS_DrabeTix.GetDefBankAccNoResponse
        
        ''' <summary>
        ''' This Action and the operation name start with a lowercase g. Action matching is
        ''' case-sensitive, so "GetUTFSecurity" would not reach this operation. The casing must stay
        ''' as written, even though the neighbouring operations start with an uppercase G.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurity", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurity(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityResponse
        
        ''' <summary>
        ''' The call returns when the service replies. If the reply does not arrive before the send
        ''' timeout, the client cannot tell from this call alone whether the email went out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/EmailOrderSlip", ReplyAction:="http://tempuri.org/IDrabeTixService/EmailOrderSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/EmailOrderSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailOrderSlip(ByVal request As PelnoVik.RS_DrabeTix.EmailOrderSlipRequest) As PelnoVik.RS_DrabeTix.EmailOrderSlipResponse
        
        ''' <summary>
        ''' LookUp in this stem has a capital U, and the service matches that casing exactly. The
        ''' actions are .../GetUTFEvtDeclareIDLookUp, .../GetUTFEvtDeclareIDLookUpResponse and
        ''' .../GetUTFEvtDeclareIDLookUpServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUp", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareIDLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEvtDeclareIDLookUp(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpRequest) As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpResponse
        
        ''' <summary>
        ''' As with getUTFSecurity, the lowercase g in the Action is part of the matched text and
        ''' must not be changed to match the other Get operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyID", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByCompanyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurityByCompanyID(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDResponse
        
        ''' <summary>
        ''' The lowercase g is significant here as well. The unsplit part of the fault action above
        ''' also starts with "getUTFSecurity", and both strings must agree with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouse", ReplyAction:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/getUTFSecurityByStockCodeFundHouseServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUTFSecurityByStockCodeFundHouse(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseResponse
        
        ''' <summary>
        ''' The fault Action splits between ServiceFault and Fault and joins to
        ''' .../GetIncomeDistMethodByFundByStockServiceFaultFault. This is one of several IncomeDist
        ''' operations. Each has its own Action, and this interface gives no ordering among the
        ''' reads, updates and deletes for them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStock", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistMethodByFundByStockServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistMethodByFundByStock(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockResponse
        
        ''' <summary>
        ''' This stem spells out Distribution, as GenerateIncomeDistribution and
        ''' ResetIncomeDistribution do, while others use Dist. Each Action keeps its own spelling.
        ''' The actions here are .../GetDailyIncomeDistribution and
        ''' .../GetDailyIncomeDistributionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDailyIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDailyIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionResponse
        
        ''' <summary>
        ''' The actions are .../UpdateIncomeDistMethodCalsavo,
        ''' .../UpdateIncomeDistMethodCalsavoResponse and
        ''' .../UpdateIncomeDistMethodCalsavoServiceFaultFault. This update and
        ''' DeleteIncomeDistMethodByStock are independent exchanges. If both are made, a failure of
        ''' the second does not undo the first through anything declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistMethodCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDistMethodCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoResponse
        
        ''' <summary>
        ''' A delete that times out on the client may or may not have taken effect on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStock", ReplyAction:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/DeleteIncomeDistMethodByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteIncomeDistMethodByStock(ByVal request As PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockRequest) As PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockResponse
        
        ''' <summary>
        ''' This stem uses a capital By, while GetIncomeDistEventbyExDate and
        ''' GetIncomeDistEventbyStockNCoID use a lowercase by. Each Action is matched
        ''' case-sensitively, so the three spellings must stay as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventByID(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDResponse
        
        ''' <summary>
        ''' The actions are .../GetIncomeDistEventbyExDate, reply
        ''' .../GetIncomeDistEventbyExDateResponse and fault
        ''' .../GetIncomeDistEventbyExDateServiceFaultFault. All three carry the lowercase by that
        ''' the service dispatches on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyExDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyExDate(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateResponse
        
        ''' <summary>
        ''' The fault Action breaks before its last letter and joins to
        ''' .../GetIncomeDistEventbyStockNCoIDServiceFaultFault. Both the lowercase by and the
        ''' capitals in NCoID are literal and are matched as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistEventbyStockNCoIDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyStockNCoID(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDResponse
        
        ''' <summary>
        ''' The lowercase by appears again in all three action strings:
        ''' .../GetIncomeDistUnitbyStock, ...Response and ...ServiceFaultFault. The request and
        ''' response type names carry the same by, so a rename would also have to touch the message
        ''' classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStock", ReplyAction:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetIncomeDistUnitbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistUnitbyStock(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockResponse
        
        ''' <summary>
        ''' The actions are .../UpdateIncomeDistEvent and .../UpdateIncomeDistEventResponse. This
        ''' update, CancelIncomeDistEvent, GenerateIncomeDistribution and ResetIncomeDistribution
        ''' are separate exchanges. A timeout on any one of them leaves its own effect unknown and
        ''' says nothing about the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDistEvent(ByVal request As PelnoVik.RS_DrabeTix.UpdateIncomeDistEventRequest) As PelnoVik.RS_DrabeTix.UpdateIncomeDistEventResponse
        
        ''' <summary>
        ''' Generation runs inside a single synchronous call. A client-side timeout leaves the
        ''' outcome on the service unknown to this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GenerateIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionResponse
        
        ''' <summary>
        ''' The call is synchronous, and a timeout on the client does not show whether the reset
        ''' took effect on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/ResetIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/ResetIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/ResetIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ResetIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.ResetIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.ResetIncomeDistributionResponse
        
        ''' <summary>
        ''' A TimeoutException leaves the cancellation's outcome on the service unknown. A reply or
        ''' a ServiceFault is the only definite result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/CancelIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelIncomeDistEvent(ByVal request As PelnoVik.RS_DrabeTix.CancelIncomeDistEventRequest) As PelnoVik.RS_DrabeTix.CancelIncomeDistEventResponse
        
        ''' <summary>
        ''' The actions are .../SaveManualIncomeDist, .../SaveManualIncomeDistResponse and
        ''' .../SaveManualIncomeDistServiceFaultFault. Repeating this call after a timeout sends the
        ''' same request again, and this contract does not say whether the service treats that as a
        ''' duplicate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDist", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveManualIncomeDistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveManualIncomeDist(ByVal request As PelnoVik.RS_DrabeTix.SaveManualIncomeDistRequest) As PelnoVik.RS_DrabeTix.SaveManualIncomeDistResponse
        
        ''' <summary>
        ''' The actions are .../SaveDailyIncomeDist and .../SaveDailyIncomeDistResponse. This stem
        ''' uses Dist, while GetDailyIncomeDistribution spells the word out. They are separate
        ''' operations, and neither Action can be aligned with the other on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDist", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveDailyIncomeDistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveDailyIncomeDist(ByVal request As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistRequest) As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistResponse
        
        ''' <summary>
        ''' The actions are .../GetDistUnitByFundAccDetails, .../GetDistUnitByFundAccDetailsResponse
        ''' and .../GetDistUnitByFundAccDetailsServiceFaultFault. The lookup inputs travel only
        ''' inside GetDistUnitByFundAccDetailsRequest, and that type defines which of its members a
        ''' caller fills.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetails", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDistUnitByFundAccDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDistUnitByFundAccDetails(ByVal request As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsRequest) As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsResponse
        
        ''' <summary>
        ''' The actions are .../GetDataByValueDateNStockCode and its Response. GetData is a prefix
        ''' shared with GetDataByRSPNo, GetDataByClientBankNo and others. The rest of the stem tells
        ''' the service which operation is meant, so it must be kept whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataByValueDateNStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByValueDateNStockCode(ByVal request As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeRequest) As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeResponse
        
        ''' <summary>
        ''' The Action text, including its spelling, is matched exactly. Only the VB function name
        ''' could be changed freely, and only together with every caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFCommisionChargesRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFCommisionChargesRate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateRequest) As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateResponse
        
        ''' <summary>
        ''' The stem starts with Get and also contains Set. The Action is matched as written either
        ''' way, and GetUTFSetProcessAccDateResponse defines what comes back. The name alone does
        ''' not show whether the service changes anything on this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFSetProcessAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFSetProcessAccDate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateRequest) As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateResponse
        
        ''' <summary>
        ''' The Action spelling is part of the contract the service dispatches on. It must stay as
        ''' written in the Action, ReplyAction and fault Action strings together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetProcessSequecebyRootScriptServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcessSequecebyRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptRequest) As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' The fault Action splits inside Fault and joins to
        ''' .../GetNonSelectedScriptByRootScriptServiceFaultFault. Like the two ProcessSequece
        ''' reads, it keys on RootScript, but it is a separate Action with its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetNonSelectedScriptByRootScriptServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNonSelectedScriptByRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptRequest) As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptResponse
        
        ''' <summary>
        ''' The Action spelling is matched exactly in all three strings, as with
        ''' GetProcessSequecebyRootScript.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetAllProcessSequecebyRootScriptServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllProcessSequecebyRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptRequest) As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' This stem spells Sequence in full, while GetProcessSequecebyRootScript and
        ''' GetAllProcessSequecebyRootScript do not, and it uses no lowercase by. Each Action is
        ''' matched as written, so these reads and this update cannot share one stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateProcessSequenceCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoResponse
        
        ''' <summary>
        ''' The call waits for the whole batch run to finish. If the binding's send timeout is
        ''' shorter than the run, the client raises TimeoutException while the service may still be
        ''' processing. Whether the run completed then has to be found out by a later query.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UTFBatchProcess", ReplyAction:="http://tempuri.org/IDrabeTixService/UTFBatchProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UTFBatchProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFBatchProcess(ByVal request As PelnoVik.RS_DrabeTix.UTFBatchProcessRequest) As PelnoVik.RS_DrabeTix.UTFBatchProcessResponse
        
        ''' <summary>
        ''' The actions are .../GetUTFProcessGrpByID, .../GetUTFProcessGrpByIDResponse and
        ''' .../GetUTFProcessGrpByIDServiceFaultFault. Its name pairs with UpdateUTFProcessGrpData,
        ''' but the two exchange different message types. Data from this read must be copied into an
        ''' UpdateUTFProcessGrpDataRequest rather than sent back as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByID", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFProcessGrpByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFProcessGrpByID(ByVal request As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDRequest) As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDResponse
        
        ''' <summary>
        ''' The actions are .../UpdateUTFProcessGrpData and .../UpdateUTFProcessGrpDataResponse. A
        ''' timeout on this update leaves its effect unknown, and a later read is the only means
        ''' this interface offers to check it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpData", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateUTFProcessGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUTFProcessGrpData(ByVal request As PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataRequest) As PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataResponse
        
        ''' <summary>
        ''' The full price view returns in one response. The client binding's maxReceivedMessageSize
        ''' caps its size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetStockPriceView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetStockPriceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetStockPriceViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockPriceView(ByVal request As PelnoVik.RS_DrabeTix.GetStockPriceViewRequest) As PelnoVik.RS_DrabeTix.GetStockPriceViewResponse
        
        ''' <summary>
        ''' The lowercase by and the lowercase d in Valuedate are literal in all three action
        ''' strings. The fault Action breaks inside Fault and joins to
        ''' .../GetUnitPricesTrnbyStockValuedateServiceFaultFault. The Range operation extends this
        ''' stem and is a separate operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesTrnbyStockValuedate(ByVal request As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRequest) As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateResponse
        
        ''' <summary>
        ''' The actions are .../UpdateBoUTFUnitPrices, .../UpdateBoUTFUnitPricesResponse and
        ''' .../UpdateBoUTFUnitPricesServiceFaultFault. Bo appears only in this stem, against Fo and
        ''' FO elsewhere, and is matched as written. The data sent travels in the request message,
        ''' so it is bounded by the service binding's size quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPrices", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPricesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateBoUTFUnitPricesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoUTFUnitPrices(ByVal request As PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesRequest) As PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesResponse
        
        ''' <summary>
        ''' A wider date range gives a larger reply. Past the client binding's
        ''' maxReceivedMessageSize, the call fails as a CommunicationException and no partial data
        ''' is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRange", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUnitPricesTrnbyStockValuedateRangeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesTrnbyStockValuedateRange(ByVal request As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeRequest) As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeResponse
        
        ''' <summary>
        ''' The price data travels inside the request message and is bounded by the service
        ''' binding's size quotas. An oversized upload fails at the transport level, not with a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/PriceUpload", ReplyAction:="http://tempuri.org/IDrabeTixService/PriceUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/PriceUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PriceUpload(ByVal request As PelnoVik.RS_DrabeTix.PriceUploadRequest) As PelnoVik.RS_DrabeTix.PriceUploadResponse
        
        ''' <summary>
        ''' Cr and Cn are mixed-case here, while UploadCRCNToOP uses CRCN in capitals. The service
        ''' matches each Action with its own casing, so the two must not be unified. The reply
        ''' carries .../GetCrCnSummaryByValueDateResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDate", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCrCnSummaryByValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCrCnSummaryByValueDate(ByVal request As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateRequest) As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateResponse
        
        ''' <summary>
        ''' As with the other uploads, the request is bounded by the service binding's message size
        ''' quotas. A refusal for size is not reported as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UploadCRCNToOP", ReplyAction:="http://tempuri.org/IDrabeTixService/UploadCRCNToOPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UploadCRCNToOPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCRCNToOP(ByVal request As PelnoVik.RS_DrabeTix.UploadCRCNToOPRequest) As PelnoVik.RS_DrabeTix.UploadCRCNToOPResponse
        
        ''' <summary>
        ''' The actions are .../GetEditnReversalView and .../GetEditnReversalViewResponse. The
        ''' lowercase n between Edit and Reversal is part of the stem, while EditOrReverseUTFTran
        ''' uses Or. Both are matched exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetEditnReversalView", ReplyAction:="http://tempuri.org/IDrabeTixService/GetEditnReversalViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetEditnReversalViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEditnReversalView(ByVal request As PelnoVik.RS_DrabeTix.GetEditnReversalViewRequest) As PelnoVik.RS_DrabeTix.GetEditnReversalViewResponse
        
        ''' <summary>
        ''' A single Action, .../EditOrReverseUTFTran, serves both words in the name. Any choice
        ''' between them can only be carried by the request's own members. A timeout leaves unknown
        ''' whether the service applied the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTran", ReplyAction:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/EditOrReverseUTFTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditOrReverseUTFTran(ByVal request As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranRequest) As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranResponse
        
        ''' <summary>
        ''' The stem starts with UTF rather than a verb. The Action .../UTFDealEntry and its reply
        ''' .../UTFDealEntryResponse are matched as written. It is a separate operation from
        ''' SaveUTFEntry, with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UTFDealEntry", ReplyAction:="http://tempuri.org/IDrabeTixService/UTFDealEntryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UTFDealEntryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFDealEntry(ByVal request As PelnoVik.RS_DrabeTix.UTFDealEntryRequest) As PelnoVik.RS_DrabeTix.UTFDealEntryResponse
        
        ''' <summary>
        ''' The actions are .../GetDataAfterCorpEvt, .../GetDataAfterCorpEvtResponse and
        ''' .../GetDataAfterCorpEvtServiceFaultFault. CorpEvt also appears in UpdateUTFCorpEvt,
        ''' TransferUTFCorpEvt and GenerateUTFCorpEvent, each a separate operation with its own
        ''' message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetDataAfterCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataAfterCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtRequest) As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtResponse
        
        ''' <summary>
        ''' Cur here, Curent in GetCurentUTFHolding and Current in GetCurrentUnitsValueforRedemption
        ''' are three different literal spellings. Each is matched exactly by its own Action, so
        ''' none can be changed to match the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpList", ReplyAction:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetCurUTFCorpListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurUTFCorpList(ByVal request As PelnoVik.RS_DrabeTix.GetCurUTFCorpListRequest) As PelnoVik.RS_DrabeTix.GetCurUTFCorpListResponse
        
        ''' <summary>
        ''' The Action text is matched exactly as written. Keeping the VB name identical to it keeps
        ''' calls easy to find, but only the Action strings matter to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateSatusByUTFEvtIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSatusByUTFEvtID(ByVal request As PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDRequest) As PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDResponse
        
        ''' <summary>
        ''' The actions are .../UpdateUTFCorpEvt and .../UpdateUTFCorpEvtResponse. This update and
        ''' UpdateSatusByUTFEvtID are distinct Actions. A caller that makes both gets two
        ''' independent results, and nothing declared here rolls back the first if the second fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateUTFCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUTFCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtRequest) As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtResponse
        
        ''' <summary>
        ''' The matching data returns in one response message and is bounded by the client binding's
        ''' reply size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingData", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingData(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingDataRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingDataResponse
        
        ''' <summary>
        ''' The retail matching data returns in one response message and is bounded by the client
        ''' binding's reply size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailData", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingRetailDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingRetailData(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataResponse
        
        ''' <summary>
        ''' This stem adds Edit after GetUTFMatchingData. Action matching compares the whole string,
        ''' so the shared prefix does not make the two interchangeable.
        ''' GetUTFMatchingDataEditResponse is a different type from GetUTFMatchingDataResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEdit", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFMatchingDataEditServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFMatchingDataEdit(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditResponse
        
        ''' <summary>
        ''' SaveUTFMatchingTrn, SaveUTFMatchingRetailTrn and SaveUTFMatchingTrnEdit are three writes
        ''' with separate Actions and request types. The save a caller picks fixes the request type
        ''' it must build. The contract does not check which read the data came from.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnResponse
        
        ''' <summary>
        ''' The actions are .../SaveUTFMatchingRetailTrn, .../SaveUTFMatchingRetailTrnResponse and
        ''' .../SaveUTFMatchingRetailTrnServiceFaultFault. A client timeout leaves unknown whether
        ''' the save was applied on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrn", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingRetailTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingRetailTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnResponse
        
        ''' <summary>
        ''' Edit comes at the end of this stem, after Trn, whereas GetUTFMatchingDataEdit places it
        ''' after Data. Both positions are literal and are matched as written. The reply carries
        ''' .../SaveUTFMatchingTrnEditResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEdit", ReplyAction:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SaveUTFMatchingTrnEditServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFMatchingTrnEdit(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditResponse
        
        ''' <summary>
        ''' The actions are .../TransferUTFCorpEvt, .../TransferUTFCorpEvtResponse and
        ''' .../TransferUTFCorpEvtServiceFaultFault. The call returns only when the service replies,
        ''' and a timeout leaves its effect on the service unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvt", ReplyAction:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/TransferUTFCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferUTFCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtRequest) As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtResponse
        
        ''' <summary>
        ''' The fault Action breaks inside Fault and joins to
        ''' .../GetUTFEvtDeclareTrnListNStatusServiceFaultFault. It shares EvtDeclare with
        ''' GetUTFEvtDeclareIDLookUp, but the Actions differ after that, and the service dispatches
        ''' on the whole string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatus", ReplyAction:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetUTFEvtDeclareTrnListNStatusServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTFEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusRequest) As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusResponse
        
        ''' <summary>
        ''' The actions are .../UpdateSettleCurrByDeclareID and
        ''' .../UpdateSettleCurrByDeclareIDResponse. This operation and DeleteByDeclareID both name
        ''' DeclareID in the stem. Each call is its own exchange, so a delete sent after this update
        ''' neither waits for it nor checks it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareID", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateSettleCurrByDeclareIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleCurrByDeclareID(ByVal request As PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDRequest) As PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDResponse
        
        ''' <summary>
        ''' The call is synchronous. The client waits for event generation to finish, or for the
        ''' send timeout to end the wait without telling whether the service completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEvent", ReplyAction:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GenerateUTFCorpEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateUTFCorpEvent(ByVal request As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventRequest) As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventResponse
        
        ''' <summary>
        ''' A delete that times out on the client may or may not have taken effect on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/DeleteByDeclareID", ReplyAction:="http://tempuri.org/IDrabeTixService/DeleteByDeclareIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/DeleteByDeclareIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteByDeclareID(ByVal request As PelnoVik.RS_DrabeTix.DeleteByDeclareIDRequest) As PelnoVik.RS_DrabeTix.DeleteByDeclareIDResponse
        
        ''' <summary>
        ''' The lowercase aa after Get is part of all three action strings and of both message type
        ''' names, and must stay lowercase. The fault Action breaks inside Service and joins to
        ''' .../GetaaUTFAttributeCodeCalsavoByAttributeCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCode", ReplyAction:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCodeCalsavoByAttributeCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal request As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest) As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse
        
        ''' <summary>
        ''' The fault Action breaks inside Attribute and joins to
        ''' .../GetaaUTFAttributeCalsavoByAttributeCodeNAttributeServiceFaultFault. This stem has
        ''' AttributeCalsavo where the previous operation has AttributeCodeCalsavo, and each Action
        ''' is matched exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttribute", ReplyAction:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/GetaaUTFAttributeCalsavoByAttributeCodeNAttribut"& _ 
            "eServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal request As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest) As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse
        
        ''' <summary>
        ''' The actions are .../UpdateaaUTFAttributeCalsavo and
        ''' .../UpdateaaUTFAttributeCalsavoResponse, with the same lowercase aa as the two Getaa
        ''' reads. A timeout leaves the update's effect unknown, and a later read through one of
        ''' those operations is how a caller can look again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavo", ReplyAction:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/UpdateaaUTFAttributeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaUTFAttributeCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoResponse
        
        ''' <summary>
        ''' The simulation runs inside one synchronous call and returns its results in the response.
        ''' The reply size is therefore capped by the client binding's maxReceivedMessageSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistribution", ReplyAction:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDrabeTixService/SimulateIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SimulateIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionResponse
        
    End Interface
    
End Namespace
