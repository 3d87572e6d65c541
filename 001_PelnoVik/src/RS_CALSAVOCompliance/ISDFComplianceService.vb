' Declares the contract that callers use to reach a compliance SOAP service. Each Function is one
' request-reply operation: it takes a single request object and returns a single response object.
' A channel built on the interface sends the request under the Action URI in its
' OperationContract, then waits for the message carrying the matching ReplyAction. A ServiceFault
' the service declares comes back to the caller as a typed fault instead of a response. Every
' operation uses XmlSerializer for both message bodies and faults, and the interface sets no
' shared state and no required call order.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOCompliance
    
    ''' <summary>
    ''' ConfigurationName is the contract name an endpoint entry in configuration must give. It
    ''' stays fixed when the interface or its namespace is renamed, so editing it breaks endpoint
    ''' lookup unless configuration is changed to match. No Namespace is set here, so the contract
    ''' takes WCF's default namespace. That is why every Action below starts with that namespace
    ''' followed by "ISDFComplianceService/".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCompliance.ISDFComplianceService")>  _
    Public Interface ISDFComplianceService
        
        ''' <summary>
        ''' Every operation follows one naming rule. Action is the contract prefix plus the
        ''' operation name, ReplyAction appends "Response", and the fault Action appends the fault
        ''' Name "ServiceFault" plus "Fault". Here the pieces join as "Resp" &amp; "onse" and
        ''' "Servic" &amp; "eFaultFault", which gives ...ByBreachSerialCodeResponse and
        ''' ...ByBreachSerialCodeServiceFaultFault. The compiler cannot check these strings, so a
        ''' wrong character only shows up at run time, when the call fails at dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCodeResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByBreachSerialCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByBreachSerialCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByBreachSerialCodeResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer read the ServiceFault detail, just as it reads
        ''' the bodies; without it the fault detail would go through the data-contract serializer.
        ''' The fault's Name and Namespace fix the detail element that a reply must carry for the
        ''' caller to get a FaultException(Of ServiceFault). A fault that does not match arrives as
        ''' an untyped FaultException. This read pairs a fund code with a maximum res number, which
        ''' makes it the fund-code counterpart of the serial-code-plus-res-number read below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCodeNMaxResNumber", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCodeNMaxResNumber"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCodeNMaxResNumber"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByFundCodeNMaxResNumber(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByFundCodeNMaxResNumberRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByFundCodeNMaxResNumberResponse
        
        ''' <summary>
        ''' Only the fault Action here is split ("...ByArchiveFlagServiceFa" &amp; "ultFault");
        ''' Action and ReplyAction each sit on one line. The operation takes exactly one request
        ''' object. To add an input, add a field to GetAMLBreachActionByArchiveFlagRequest and leave
        ''' this signature as it is; adding a parameter would change the message shape the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByArchiveFlag", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByArchiveFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByArchiveFlagServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByArchiveFlag(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByArchiveFlagRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByArchiveFlagResponse
        
        ''' <summary>
        ''' This is one of six breach-action reads in the interface: by serial code, by serial code
        ''' and res number, by fund code, by fund code and max res number, by archive flag, and by
        ''' ID in the last entry. Each read is declared with its own request and response types. A
        ''' result from one is therefore not typed as the result of another, and code that merges
        ''' them must map between the types itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByFundCodeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByFundCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByFundCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByFundCodeResponse
        
        ''' <summary>
        ''' Both ReplyAction and the fault Action split right after "...SerialCodeN". The joined
        ''' ReplyAction is therefore ...GetAMLBreachActionByBreachSerialCodeNResNumberResponse. When
        ''' renaming, the "N" joiner must stay in all three URIs and in both type names, because the
        ''' service matches the Action string character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCodeNResNumber", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCodeN"& _ 
            "ResNumberResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByBreachSerialCodeN"& _ 
            "ResNumberServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByBreachSerialCodeNResNumber(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByBreachSerialCodeNResNumberRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByBreachSerialCodeNResNumberResponse
        
        ''' <summary>
        ''' UpdateAMLBreachAction is the first write in the contract. Like the reads, it does not
        ''' set IsOneWay, so the call blocks until either UpdateAMLBreachActionResponse or a
        ''' ServiceFault arrives. Whatever outcome the service reports comes back in that response
        ''' type, and a failed write reaches the caller as a fault rather than passing silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachAction", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachActionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachActionServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLBreachAction(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachActionRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachActionResponse
        
        ''' <summary>
        ''' "QActionId" is spelled the same way in all three URIs and in both type names, and must
        ''' stay so. By name, this read is the counterpart of UpdateAMLBreachAttachments, which
        ''' follows. The contract links the two only through their names, so it does not force
        ''' reading the attachments before writing them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachAttachmentsByQActionId", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachAttachmentsByQActionIdResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachAttachmentsByQActionIdServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachAttachmentsByQActionId(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachAttachmentsByQActionIdRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachAttachmentsByQActionIdResponse
        
        ''' <summary>
        ''' The fault Action splits at "...AttachmentsServiceFaultF" &amp; "ault". As with every
        ''' write here, the caller waits for UpdateAMLBreachAttachmentsResponse. A ServiceFault
        ''' raised while writing is delivered on this same call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachAttachments", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachAttachmentsServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLBreachAttachments(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachAttachmentsRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachAttachmentsResponse
        
        ''' <summary>
        ''' Unlike the ...ByExtCode and ...BySourceType reads that follow, this name has no key. Any
        ''' selection must therefore come from fields of GetAMLTransactionCodeMappingRequest. The
        ''' fault Action joins "...MappingServiceFault" &amp; "Fault" into
        ''' ...GetAMLTransactionCodeMappingServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMapping", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLTransactionCodeMapping(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingResponse
        
        ''' <summary>
        ''' The joins here fall inside words: "...ByExtCodeResp" &amp; "onse" and
        ''' "...ByExtCodeServic" &amp; "eFaultFault". When editing, check the joined text, not each
        ''' fragment. This key name is shared with DeleteAMLTransactionCodeMappingByExtCode, so a
        ''' caller can read a mapping by the same key before deleting it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingByExtCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingByExtCodeResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingByExtCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLTransactionCodeMappingByExtCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingByExtCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingByExtCodeResponse
        
        ''' <summary>
        ''' ReplyAction joins "...BySourceTypeRe" &amp; "sponse" and the fault Action joins
        ''' "...BySourceType" &amp; "ServiceFaultFault". This is one of three
        ''' transaction-code-mapping reads, and it is the one selected by source type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingBySourceType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingBySourceTypeRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLTransactionCodeMappingBySourceType"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLTransactionCodeMappingBySourceType(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingBySourceTypeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLTransactionCodeMappingBySourceTypeResponse
        
        ''' <summary>
        ''' This is the write for transaction-code mappings. It is request-reply, so the caller
        ''' learns the result from UpdateAMLTransactionCodeMappingResponse or from a ServiceFault
        ''' before it continues. Its shape matches the other Update operations: one request object
        ''' in, one response object out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLTransactionCodeMapping", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLTransactionCodeMappingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLTransactionCodeMappingServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLTransactionCodeMapping(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLTransactionCodeMappingRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLTransactionCodeMappingResponse
        
        ''' <summary>
        ''' This is the only operation in the contract named Delete. ReplyAction joins
        ''' "...ByExtCodeR" &amp; "esponse" and the fault Action joins "...ByExtC" &amp;
        ''' "odeServiceFaultFault". The contract does not make callers read the mapping first, so
        ''' any check that a mapping exists before deletion is up to the caller or the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/DeleteAMLTransactionCodeMappingByExtCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/DeleteAMLTransactionCodeMappingByExtCodeR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/DeleteAMLTransactionCodeMappingByExtC"& _ 
            "odeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAMLTransactionCodeMappingByExtCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.DeleteAMLTransactionCodeMappingByExtCodeRequest) As PelnoVik.RS_CALSAVOCompliance.DeleteAMLTransactionCodeMappingByExtCodeResponse
        
        ''' <summary>
        ''' Three attribute reads follow with names that differ by one word:
        ''' ...AttributeCodeByAttributeCode, ...AttributeByAttributeCodeNAttribute and
        ''' ...AttributeByAttributeCode. An Action copied from a neighbour would send the request to
        ''' that neighbour's operation, so each URI must name its own method exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeCodeByAttributeCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeCodeByAttributeCodeRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeCodeByAttributeCodeServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLAttributeCodeByAttributeCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeCodeByAttributeCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeCodeByAttributeCodeResponse
        
        ''' <summary>
        ''' ReplyAction and the fault Action both split at "...NAttrib", giving
        ''' ...ByAttributeCodeNAttributeResponse and ...ByAttributeCodeNAttributeServiceFaultFault.
        ''' The "N" joins the two keys in the name. Both keys travel inside
        ''' GetAMLAttributeByAttributeCodeNAttributeRequest, not as separate parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCodeNAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCodeNAttrib"& _ 
            "uteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCodeNAttrib"& _ 
            "uteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLAttributeByAttributeCodeNAttribute(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeByAttributeCodeNAttributeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeByAttributeCodeNAttributeResponse
        
        ''' <summary>
        ''' This is the single-key form of the attribute read above, and its fault Action splits at
        ''' "...ServiceF" &amp; "aultFault". The write for this data follows as
        ''' UpdateAMLAttributeCalsavo, whose name carries a suffix that these reads do not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLAttributeByAttributeCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLAttributeByAttributeCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeByAttributeCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLAttributeByAttributeCodeResponse
        
        ''' <summary>
        ''' "Calsavo" is part of the operation name as sent. This is a write with a reply, so a
        ''' ServiceFault reaches the caller instead of being dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLAttributeCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLAttributeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLAttributeCalsavoServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLAttributeCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLAttributeCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLAttributeCalsavoResponse
        
        ''' <summary>
        ''' ReplyAction joins "...CompositeRuleCodeRes" &amp; "ponse". The read and the
        ''' UpdateAMLCompositeRule write that follows use the same "CompositeRule" stem. The detail
        ''' records for a composite rule have their own three reads and one write further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleByCompositeRuleCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleByCompositeRuleCodeRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleByCompositeRuleCodeS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLCompositeRuleByCompositeRuleCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleByCompositeRuleCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleByCompositeRuleCodeResponse
        
        ''' <summary>
        ''' This is the write for composite rules. The fault Action joins
        ''' "...CompositeRuleServiceFaultFau" &amp; "lt". As a request-reply call, it hands the
        ''' caller either UpdateAMLCompositeRuleResponse or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRule", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRuleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRuleServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLCompositeRule(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLCompositeRuleRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLCompositeRuleResponse
        
        ''' <summary>
        ''' This is the first of three composite-rule-detail reads, each adding one key: rule code;
        ''' rule code and product group; then rule code, product group and breach code. The split
        ''' falls inside "Composit" &amp; "eRule..." in both ReplyAction and the fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByCompositeRuleCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByComposit"& _ 
            "eRuleCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByComposit"& _ 
            "eRuleCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLCompositeRuleDetailByCompositeRuleCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeResponse
        
        ''' <summary>
        ''' Here the Action itself is split ("...NProductGro" &amp; "up"), while ReplyAction sits
        ''' whole on one line. The joined Action ends in ...CompositeRuleCodeNProductGroup, and
        ''' ReplyAction must be exactly that text plus "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGro"& _ 
            "up", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByComposit"& _ 
            "eRuleCodeNProductGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse
        
        ''' <summary>
        ''' This is the three-key detail read. Action joins "...NProductGro" &amp; "upNBreachCode"
        ''' and ReplyAction joins "...NBreachCodeResp" &amp; "onse". At this length a dropped
        ''' fragment is easy to miss, so compare the joined text with the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGro"& _ 
            "upNBreachCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLCompositeRuleDetailByComposit"& _ 
            "eRuleCodeNProductGroupNBreachCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResponse
        
        ''' <summary>
        ''' This is the write for composite rule details. It is separate from
        ''' UpdateAMLCompositeRule, so a rule and its details are sent in two calls. The contract
        ''' sets no order between the two writes and does not group them into one transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRuleDetail", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRuleDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLCompositeRuleDetailServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLCompositeRuleDetail(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLCompositeRuleDetailRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLCompositeRuleDetailResponse
        
        ''' <summary>
        ''' The underscores in "Get_Limit_FundGrpCalsavo" are part of the operation name and appear in
        ''' all three URIs, so they must be kept when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpCalsavoResponse
        
        ''' <summary>
        ''' ReplyAction here ends with a trailing joined fragment, and the fault Action splits at
        ''' "...ByFundGrpCodeServi" &amp; "ceFaultFault". This read is the keyed form of
        ''' Get_Limit_FundGrpCalsavo above and keeps the same underscores.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse
        
        ''' <summary>
        ''' This is the write for the fund-group records read by the two operations above. The fault
        ''' Action joins "...FundGrpCalsavoServiceFaultFa" &amp; "ult". A ServiceFault comes back on
        ''' this call, not later.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpCalsavoResponse
        
        ''' <summary>
        ''' This list-style read has no key in its name. Any filter comes from
        ''' Get_Limit_FundGrpAssignCalsavoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoResponse
        
        ''' <summary>
        ''' This is one of the fund-group-assignment reads, selected here by fund group code.
        ''' ReplyAction joins "...ByFundGrpCodeR" &amp; "esponse" and the fault Action joins
        ''' "...ByFundGrpC" &amp; "odeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCodeR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpC"& _ 
            "odeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse
        
        ''' <summary>
        ''' This is the fund-code form of the assignment read. Together with the fund-group-code
        ''' form, it lets a caller look up an assignment from either side. ReplyAction joins
        ''' "...ByFundCodeRes" &amp; "ponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCodeRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCode"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse
        
        ''' <summary>
        ''' This is a write with a reply, and the fault Action wraps at "...AssignCalsavoService" &amp;
        ''' "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpAssignCalsavoResponse
        
        ''' <summary>
        ''' The reads in this group start with "GetFundGrpLimitType", but the write is
        ''' "Update_Limit_FundGrpLimitType". Both prefixes are part of their Actions, so renaming
        ''' one to match the other, on one side only, breaks dispatch. The fault Action joins
        ''' "...ByLimitTypeService" &amp; "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByLimitTypeResponse
        
        ''' <summary>
        ''' This is the write for fund-group limit types. The fault Action joins
        ''' "...LimitTypeService" &amp; "FaultFault", which gives
        ''' ...Update_Limit_FundGrpLimitTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpLimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpLimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundGrpLimitTypeResponse
        
        ''' <summary>
        ''' This read selects fund-group limit types by fund group code. The fault Action joins
        ''' "...ByFundGrpCodeService" &amp; "FaultFault". With ...ByLimitType it covers each
        ''' single-key lookup, and the next operation combines both keys.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByFundGrpCodeResponse
        
        ''' <summary>
        ''' The two keys are joined by an underscore in the name, "FundGrpCode_LimitType".
        ''' ReplyAction joins "...ByFundGrpCode_Limi" &amp; "tTypeResponse", and that underscore
        ''' must survive any rename.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_Limi"& _ 
            "tTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_Limi"& _ 
            "tTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse
        
        ''' <summary>
        ''' This starts the fund-level set, which copies the fund-group shape: reads by limit type,
        ''' by fund code and by both, plus Update_Limit_FundLimitType. The fault Action joins
        ''' "...ByLimitTypeServiceFaul" &amp; "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByLimitTypeResponse
        
        ''' <summary>
        ''' This is the fund-level limit-type write. It has the same Update_Limit_ prefix as its
        ''' fund-group twin and differs only by "Fund" against "FundGrp". Mixing up the two Actions
        ''' would write to the other record set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundLimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundLimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_FundLimitTypeResponse
        
        ''' <summary>
        ''' This read selects fund limit types by fund code. The fault Action joins
        ''' "...ByFundCodeServiceFault" &amp; "Fault", which gives
        ''' ...GetFundLimitTypeByFundCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByFundCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByFundCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByFundCodeResponse
        
        ''' <summary>
        ''' This is the combined fund-code and limit-type read. ReplyAction joins
        ''' "...ByFundCode_LimitTypeRespo" &amp; "nse", and the fault Action joins "...LimitTypeSe"
        ''' &amp; "rviceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByFundCode_LimitTypeRequest) As PelnoVik.RS_CALSAVOCompliance.GetFundLimitTypeByFundCode_LimitTypeResponse
        
        ''' <summary>
        ''' "LTAttribute" is used as it stands in the method, the URIs and the type names. This is
        ''' one of four stock-attribute reads; the others are by stock code, by stock code with
        ''' limit type and attribute, and by LTAttribute with stock name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByLTAttribute(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByLTAttributeRequest) As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByLTAttributeResponse
        
        ''' <summary>
        ''' This read selects stock attributes by stock code, and its fault Action joins
        ''' "...ByStockCodeServiceFa" &amp; "ultFault". The write for this data follows as
        ''' Update_Limit_StockAttribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByStockCodeResponse
        
        ''' <summary>
        ''' This is the write for stock attributes. It uses the Update_Limit_ prefix even though the
        ''' reads above begin "GetStockAttribute". The fault Action joins
        ''' "...StockAttributeServiceFau" &amp; "ltFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_StockAttribute(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_StockAttributeRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_StockAttributeResponse
        
        ''' <summary>
        ''' This read has three keys joined by underscores. ReplyAction joins "...StockCode_LimitT"
        ''' &amp; "ype_AttributeResponse", so both underscores must stay in the joined text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_Attribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitT"& _ 
            "ype_AttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitT"& _ 
            "ype_AttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByStockCode_LimitType_AttributeRequest) As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByStockCode_LimitType_AttributeResponse
        
        ''' <summary>
        ''' This read combines LTAttribute with stock name. ReplyAction and the fault Action both
        ''' split at "...StockNa" &amp; "me...", which gives ...ByLTAttributeStockNameResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockName", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockNa"& _ 
            "meResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockNa"& _ 
            "meServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByLTAttributeStockNameRequest) As PelnoVik.RS_CALSAVOCompliance.GetStockAttributeByLTAttributeStockNameResponse
        
        ''' <summary>
        ''' The "by" in GetVetoFundbyCriteria is lower case, as it is in GetVetoStockbyCriteria. WCF
        ''' compares Action strings exactly, so normalising the casing on one side only stops the
        ''' service from matching the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoFundbyCriteria(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetVetoFundbyCriteriaRequest) As PelnoVik.RS_CALSAVOCompliance.GetVetoFundbyCriteriaResponse
        
        ''' <summary>
        ''' This is the stock counterpart of GetVetoFundbyCriteria and keeps the same lower-case
        ''' "by". The fault Action joins "...CriteriaServiceFaultFau" &amp; "lt".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoStockbyCriteria(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetVetoStockbyCriteriaRequest) As PelnoVik.RS_CALSAVOCompliance.GetVetoStockbyCriteriaResponse
        
        ''' <summary>
        ''' Unlike the two reads above, this one uses a capital "By" and has no Fund or Stock
        ''' qualifier. All three of its URIs fit on one line each, so there are no joins to check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoByCriteria(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetVetoByCriteriaRequest) As PelnoVik.RS_CALSAVOCompliance.GetVetoByCriteriaResponse
        
        ''' <summary>
        ''' This is the write for fund vetoes. It is kept separate from UpdateStockVeto, so fund and
        ''' stock vetoes are written by different calls with different request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundVeto(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateFundVetoRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateFundVetoResponse
        
        ''' <summary>
        ''' This is the stock-veto write. Its three URIs are whole strings, and the fault Action is
        ''' ...UpdateStockVetoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStockVeto(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateStockVetoRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateStockVetoResponse
        
        ''' <summary>
        ''' This read selects stock vetoes by stock code. It uses a capital "By", unlike
        ''' GetVetoStockbyCriteria, so the two names are not interchangeable. The fault Action joins
        ''' "...ByStockCodeServiceFaultFaul" &amp; "t".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoStockByStockCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetVetoStockByStockCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetVetoStockByStockCodeResponse
        
        ''' <summary>
        ''' This is the broadest transaction-limit read. The _User, _UserComplianceAssetClass,
        ''' ...CheckLevel and ...Type reads narrow it, and Update_Limit_TransactionLimit writes it.
        ''' The fault Action joins "...TransactionLimitServiceFault" &amp; "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimitResponse
        
        ''' <summary>
        ''' This read selects transaction limits by user. The fault Action joins "...UserServic"
        ''' &amp; "eFaultFault", which gives ...Get_Limit_TransactionLimit_UserServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_User", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_User(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserResponse
        
        ''' <summary>
        ''' ReplyAction and the fault Action both split at "...UserC" &amp;
        ''' "omplianceAssetClass...". The joined ReplyAction is
        ''' ...Get_Limit_TransactionLimit_UserComplianceAssetClassResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserC"& _ 
            "omplianceAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserC"& _ 
            "omplianceAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse
        
        ''' <summary>
        ''' This is the write for transaction limits, and its fault Action joins "...LimitService"
        ''' &amp; "FaultFault". The CheckDealerLimitByUser operation below is a separate call, and
        ''' this update does not invoke it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_TransactionLimitResponse
        
        ''' <summary>
        ''' Here the Action is split ("...AssetClassChec" &amp; "kLevel") while ReplyAction is
        ''' whole. The fault Action joins "...UserComp" &amp;
        ''' "lianceAssetClassCheckLevelServiceFaultFault", so three different joins must each
        ''' rebuild the same name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassChec"& _ 
            "kLevel", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComp"& _ 
            "lianceAssetClassCheckLevelServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse
        
        ''' <summary>
        ''' This read adds a type to the user and compliance-asset-class keys. ReplyAction joins
        ''' "...UserC" &amp; "omplianceAssetClassTypeResponse", the same split point as its
        ''' siblings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserC"& _ 
            "omplianceAssetClassTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserC"& _ 
            "omplianceAssetClassTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse
        
        ''' <summary>
        ''' This is the only operation named Check. It is request-reply like the rest, so the check
        ''' result comes back in CheckDealerLimitByUserResponse, or a ServiceFault is raised, before
        ''' the caller continues.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckDealerLimitByUser(ByVal request As PelnoVik.RS_CALSAVOCompliance.CheckDealerLimitByUserRequest) As PelnoVik.RS_CALSAVOCompliance.CheckDealerLimitByUserResponse
        
        ''' <summary>
        ''' This read has no key in its name, so any filter comes from Get_Limit_PriceLimitRequest.
        ''' All its URIs are whole strings, and the fault Action is
        ''' ...Get_Limit_PriceLimitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_PriceLimitResponse
        
        ''' <summary>
        ''' This is the stock-code form of the price-limit read. The fault Action joins
        ''' "...ByStockCodeServiceF" &amp; "aultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_PriceLimitByStockCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_PriceLimitByStockCodeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_PriceLimitByStockCodeResponse
        
        ''' <summary>
        ''' This is the write for price limits. The fault Action joins
        ''' "...PriceLimitServiceFaultFau" &amp; "lt". A ServiceFault is delivered to the caller on
        ''' this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_PriceLimitResponse
        
        ''' <summary>
        ''' This read has the most keys of the approval-limit reads, which narrow from user only, to
        ''' user and CAClass, to user, CAClass and Company. ReplyAction joins "..._CACl" &amp;
        ''' "ass_CompanyResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_Company", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CACl"& _ 
            "ass_CompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CACl"& _ 
            "ass_CompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse
        
        ''' <summary>
        ''' This read takes the user and CAClass keys. ReplyAction joins "..._CAClassResp" &amp;
        ''' "onse", and the fault Action joins "..._CAClass" &amp; "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClassResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUser_CAClassRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUser_CAClassResponse
        
        ''' <summary>
        ''' This read takes only the user key. The fault Action joins "...ByUserService" &amp;
        ''' "FaultFault", which gives ...Get_Limit_ApprovalLimitByUserServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUserRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_ApprovalLimitByUserResponse
        
        ''' <summary>
        ''' This is the write for approval limits. The fault Action joins
        ''' "...ApprovalLimitServiceFaul" &amp; "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_ApprovalLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_ApprovalLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_ApprovalLimitResponse
        
        ''' <summary>
        ''' This read has no key in its name, so any filter comes from its request type. The keyed
        ''' forms ...ByFund and ...ByFund_ProductType follow the write below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitResponse
        
        ''' <summary>
        ''' This is the write for tenor limits. The fault Action joins
        ''' "...TenorLimitServiceFaultFau" &amp; "lt".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_TenorLimitResponse
        
        ''' <summary>
        ''' This read takes a fund key and a product-type key, joined by an underscore. ReplyAction
        ''' joins "...ByFund_ProductType" &amp; "Response", and the underscore must stay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductType"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductType"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitByFund_ProductTypeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitByFund_ProductTypeResponse
        
        ''' <summary>
        ''' This is the fund-only form of the tenor-limit read. The fault Action joins
        ''' "...ByFundServiceFaul" &amp; "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimitByFund(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitByFundRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_TenorLimitByFundResponse
        
        ''' <summary>
        ''' The "Calsavo" suffix is part of the operation name in all three URIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoResponse
        
        ''' <summary>
        ''' This read selects email-alert-list records by alert type. ReplyAction joins
        ''' "...ByAlertTypeRe" &amp; "sponse", and the fault Action joins "...ByAlertT" &amp;
        ''' "ypeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertTypeRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertT"& _ 
            "ypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse
        
        ''' <summary>
        ''' This read selects email-alert-list records by the Email key. ReplyAction joins
        ''' "...ByEmailRespon" &amp; "se". It keeps the Calsavo suffix that the list read above
        ''' carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmail", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoByEmailRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_EmailAlertListCalsavoByEmailResponse
        
        ''' <summary>
        ''' This is the write for email-alert-list records. The fault Action joins
        ''' "...CalsavoServiceF" &amp; "aultFault", which gives
        ''' ...Update_Limit_EmailAlertListCalsavoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_EmailAlertListCalsavoResponse
        
        ''' <summary>
        ''' "aaDORDAVIO" is part of the operation name as the service publishes it and appears unchanged
        ''' in the method, the Action and the request and response type names. Keep all of these in
        ''' step when any of them is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoResponse
        
        ''' <summary>
        ''' This is the TierID form of the threshold-tier read and keeps the "aaDORDAVIO" spelling.
        ''' The fault Action joins "...ByTierIDServic" &amp; "eFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse
        
        ''' <summary>
        ''' This read uses the ActiveNoTrigger key. ReplyAction and the fault Action both split at
        ''' "...ByActiveNoTr" &amp; "igger...". The update that follows is the write for all three
        ''' threshold-tier reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTr"& _ 
            "iggerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTr"& _ 
            "iggerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As PelnoVik.RS_CALSAVOCompliance.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse
        
        ''' <summary>
        ''' This update keeps the same "aaDORDAVIO" spelling as the reads. It returns a response or a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateaaDORDAVIOThresholdTierCalsavoResponse
        
        ''' <summary>
        ''' This starts the delegation-history group: reads by ID, by existing-record check, by
        ''' DELUser, and by three user, CAClass and date combinations, plus one write. The fault
        ''' Action joins "...ByIDServiceFau" &amp; "ltFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByID(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByIDRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByIDResponse
        
        ''' <summary>
        ''' By name, this read is a lookup that checks whether a record exists. Any result comes
        ''' back in Get_Limit_DelegationHstByExistRecordCheckResponse. ReplyAction joins
        ''' "...ExistRecordChec" &amp; "kResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheck", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordChec"& _ 
            "kResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecord"& _ 
            "CheckServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByExistRecordCheckRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByExistRecordCheckResponse
        
        ''' <summary>
        ''' "DELUser" is used as it stands. The fault Action joins "...ByDELUserServi" &amp;
        ''' "ceFaultFault", which gives ...Get_Limit_DelegationHstByDELUserServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByDELUserRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByDELUserResponse
        
        ''' <summary>
        ''' The Action is split ("...CompanyStartD" &amp; "ate") while ReplyAction is whole. The
        ''' fault Action joins "...RecUserCA" &amp; "ClassCompanyStartDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanyStartD"& _ 
            "ate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCA"& _ 
            "ClassCompanyStartDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse
        
        ''' <summary>
        ''' This read drops Company and StartDate from the key set above and keeps RecUser, CAClass
        ''' and Date. ReplyAction joins "...CAClassDat" &amp; "eResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDat"& _ 
            "eResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClas"& _ 
            "sDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByRecUserCAClassDateRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByRecUserCAClassDateResponse
        
        ''' <summary>
        ''' This read is keyed from the FromUser side rather than RecUser. ReplyAction and the fault
        ''' Action both split at "...ByFromUser" &amp; "CAClassCompanyDate...".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompanyDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUser"& _ 
            "CAClassCompanyDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUser"& _ 
            "CAClassCompanyDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As PelnoVik.RS_CALSAVOCompliance.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse
        
        ''' <summary>
        ''' This is the write for delegation history. The fault Action joins
        ''' "...DelegationHstServiceFaul" &amp; "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHst", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_DelegationHst(ByVal request As PelnoVik.RS_CALSAVOCompliance.Update_Limit_DelegationHstRequest) As PelnoVik.RS_CALSAVOCompliance.Update_Limit_DelegationHstResponse
        
        ''' <summary>
        ''' The name says "Count", but the contract does not fix a numeric return. The count, if
        ''' any, is carried in GetFoDORDAVIOApprovalTrnCountByIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnCountByID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnCountByIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnCountByIDResponse
        
        ''' <summary>
        ''' This read uses an event transaction ID and an approved-by key. ReplyAction and the fault
        ''' Action both split at "...ByEventTrxID" &amp; "ApprovedBy...". The non-count read with
        ''' the same keys follows two entries later.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxID"& _ 
            "ApprovedByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxID"& _ 
            "ApprovedByServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse
        
        ''' <summary>
        ''' "EQT" is used as it stands. ReplyAction joins "...EQTTotalByUse" &amp;
        ''' "rDateCompanyResponse", and the _BNDTotal read below has the same shape and split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUse"& _ 
            "rDateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUse"& _ 
            "rDateCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse
        
        ''' <summary>
        ''' This read has the same keys as the count read above but is a separate operation with its
        ''' own types. ReplyAction joins "...ByEventTrxIDAppro" &amp; "vedByResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDAppro"& _ 
            "vedByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDAppro"& _ 
            "vedByServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse
        
        ''' <summary>
        ''' "Approal" here is spelled as it stands. It appears the same way in the method, all three
        ''' URIs and both type names, so it must stay identical across them. The fault Action joins
        ''' "...ByApprovalIDService" &amp; "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApproalTrnByApprovalIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApproalTrnByApprovalIDResponse
        
        ''' <summary>
        ''' This read uses trade date and approved-by keys. ReplyAction joins
        ''' "...ByTradeDateApprove" &amp; "dByResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprove"& _ 
            "dByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprove"& _ 
            "dByServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse
        
        ''' <summary>
        ''' "BND" is used as it stands. This read mirrors the _EQTTotal read: same key list, same
        ''' split at "...TotalByUse" &amp; "rDate...".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUse"& _ 
            "rDateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUse"& _ 
            "rDateCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVOCompliance.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse
        
        ''' <summary>
        ''' This is the write for the approval-transaction records read above. The fault Action
        ''' joins "...ApprovalTrnServiceFaultFau" &amp; "lt".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrn", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOApprovalTrn(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateFoDORDAVIOApprovalTrnRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateFoDORDAVIOApprovalTrnResponse
        
        ''' <summary>
        ''' "FoAAAAApprovalTrnReverseByEventTrxID" is used as it stands. It is the only Reverse
        ''' operation and is request-reply, so its outcome or a ServiceFault returns on this call.
        ''' ReplyAction joins "...EventTrxIDRes" &amp; "ponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxID", ReplyAction:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As PelnoVik.RS_CALSAVOCompliance.FoAAAAApprovalTrnReverseByEventTrxIDRequest) As PelnoVik.RS_CALSAVOCompliance.FoAAAAApprovalTrnReverseByEventTrxIDResponse
        
        ''' <summary>
        ''' The underscore in "GetAML_ClientStatusList" belongs to the operation name. This read and
        ''' its write below both keep it in every URI.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAML_ClientStatusList", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAML_ClientStatusListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAML_ClientStatusListServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAML_ClientStatusList(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAML_ClientStatusListRequest) As PelnoVik.RS_CALSAVOCompliance.GetAML_ClientStatusListResponse
        
        ''' <summary>
        ''' This is the write for the client status list. The fault Action joins
        ''' "...ClientStatusListServiceFau" &amp; "ltFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAML_ClientStatusList", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAML_ClientStatusListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAML_ClientStatusListServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAML_ClientStatusList(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAML_ClientStatusListRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAML_ClientStatusListResponse
        
        ''' <summary>
        ''' This read selects product-group records by product group. The fault Action joins
        ''' "...ProductGroupServi" &amp; "ceFaultFault". Product group is also a key in the rule,
        ''' algo-param and breach-work reads further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLProductGroupByProductGroup", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLProductGroupByProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLProductGroupByProductGroupServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLProductGroupByProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLProductGroupByProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLProductGroupByProductGroupResponse
        
        ''' <summary>
        ''' This is the write for product groups. The fault Action joins
        ''' "...ProductGroupServiceFaultFaul" &amp; "t".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLProductGroup", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLProductGroupServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLProductGroupResponse
        
        ''' <summary>
        ''' This read selects AML rules by product group. The next read adds a breach code, and
        ''' UpdateAMLRule writes the rules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroup", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroupServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLRuleByProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLRuleByProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLRuleByProductGroupResponse
        
        ''' <summary>
        ''' This read uses product group and breach code, joined here by "And" rather than the "N"
        ''' used in other names. ReplyAction joins "...AndBreachCodeRe" &amp; "sponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroupAndBreachCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroupAndBreachCodeRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLRuleByProductGroupAndBreachCo"& _ 
            "deServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLRuleByProductGroupAndBreachCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLRuleByProductGroupAndBreachCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLRuleByProductGroupAndBreachCodeResponse
        
        ''' <summary>
        ''' This is the write for AML rules. All its URIs are whole strings, and the fault Action is
        ''' ...UpdateAMLRuleServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLRule", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLRuleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLRuleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLRule(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLRuleRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLRuleResponse
        
        ''' <summary>
        ''' The reads in this group start with "GetAlgoParam" and have no "AML", while the write is
        ''' UpdateAMLAlgoParam. Each name is fixed by its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAlgoParamByID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByIDResponse
        
        ''' <summary>
        ''' This is the product-group form of the algo-param read. The fault Action joins
        ''' "...ByProductGroupServiceFaul" &amp; "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroup", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroupServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAlgoParamByProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByProductGroupResponse
        
        ''' <summary>
        ''' This read uses product group and breach code. ReplyAction joins "...AndBreachCo" &amp;
        ''' "deResponse", and the fault Action joins "...AndBreachC" &amp; "odeServiceFaultFault",
        ''' so the two split at different points.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroupAndBreachCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroupAndBreachCo"& _ 
            "deResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAlgoParamByProductGroupAndBreachC"& _ 
            "odeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAlgoParamByProductGroupAndBreachCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByProductGroupAndBreachCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAlgoParamByProductGroupAndBreachCodeResponse
        
        ''' <summary>
        ''' This is the write for algo params. All its URIs are whole strings, and the fault Action
        ''' is ...UpdateAMLAlgoParamServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLAlgoParam", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLAlgoParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLAlgoParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLAlgoParam(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLAlgoParamRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLAlgoParamResponse
        
        ''' <summary>
        ''' This starts the breach-work group: reads by ID, by breach serial code, by product group,
        ''' and by product group with breach code, then UpdateAMLBreachWork. The fault Action joins
        ''' "...ByIDServiceFaultFaul" &amp; "t".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByIDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachWorkByID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByIDResponse
        
        ''' <summary>
        ''' This read selects breach-work records by breach serial code. Its fault Action joins
        ''' "...SerialCodeSer" &amp; "viceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByBreachSerialCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByBreachSerialCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByBreachSerialCodeSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachWorkByBreachSerialCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByBreachSerialCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByBreachSerialCodeResponse
        
        ''' <summary>
        ''' This read selects breach-work records by product group. The fault Action joins
        ''' "...ByProductGroupServic" &amp; "eFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroup", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroupServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachWorkByProductGroup(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByProductGroupRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByProductGroupResponse
        
        ''' <summary>
        ''' ReplyAction and the fault Action both split at "...AndBr" &amp; "eachCode...". The
        ''' joined ReplyAction is ...GetAMLBreachWorkByProductGroupAndBreachCodeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroupAndBreachCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroupAndBr"& _ 
            "eachCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachWorkByProductGroupAndBr"& _ 
            "eachCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachWorkByProductGroupAndBreachCode(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByProductGroupAndBreachCodeRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachWorkByProductGroupAndBreachCodeResponse
        
        ''' <summary>
        ''' This is the write for breach work. All its URIs are whole strings, and the fault Action
        ''' is ...UpdateAMLBreachWorkServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachWork", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachWorkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateAMLBreachWorkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAMLBreachWork(ByVal request As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachWorkRequest) As PelnoVik.RS_CALSAVOCompliance.UpdateAMLBreachWorkResponse
        
        ''' <summary>
        ''' This is the ID form of the breach-action reads that open the interface. Where it sits in
        ''' the interface does not affect dispatch, because the service routes each message by its
        ''' Action string. The fault Action joins "...ByIDServiceFaultFau" &amp; "lt".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetAMLBreachActionByIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAMLBreachActionByID(ByVal request As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByIDRequest) As PelnoVik.RS_CALSAVOCompliance.GetAMLBreachActionByIDResponse
        
    End Interface
    
End Namespace
