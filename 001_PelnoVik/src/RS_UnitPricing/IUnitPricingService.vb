' Declares the WCF contract through which callers reach the unit pricing service, with one
' request-reply operation per method. A caller builds the method's request object. The channel
' serializes it with XmlSerializer into a SOAP message stamped with that operation's Action, and
' the service uses that Action to choose which operation runs. The reply body is read back into
' the method's return type. Any operation may instead answer with a ServiceFault detail, which the
' client raises as FaultException(Of ServiceFault). The contract holds no state and sets no call
' order, and only CloseUnitPricingByFund lets a caller's transaction travel to the service.
Namespace RS_UnitPricing
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in configuration must give
    ''' exactly. If no endpoint names RS_UnitPricing.IUnitPricingService, a proxy built from
    ''' configuration cannot find one and throws InvalidOperationException. Renaming the interface
    ''' or its namespace leaves this string unchanged, but editing the string means the
    ''' configuration must change with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_UnitPricing.IUnitPricingService")>  _
    Public Interface IUnitPricingService
        
        ''' <summary>
        ''' Each operation here carries the same three attributes. Action is the exact string the
        ''' service matches to pick the method to run, and ReplyAction marks the answer.
        ''' FaultContract lets a ServiceFault detail arrive as FaultException(Of ServiceFault)
        ''' rather than a bare FaultException. XmlSerializerFormat with SupportFaults makes
        ''' XmlSerializer write both the messages and that fault detail. The two fault Action
        ''' constants join at compile time into text ending
        ''' UpdateBoAAAUPricingInputTrnLimitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrnLimit", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrnLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrnLimitServic" & _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoAAAUPricingInputTrnLimit(ByVal request As UpdateBoAAAUPricingInputTrnLimitRequest) As UpdateBoAAAUPricingInputTrnLimitResponse
        
        ''' <summary>
        ''' The Actions follow one pattern that the service must match character for character.
        ''' ReplyAction is the Action plus Response, and the fault Action is the Action plus
        ''' ServiceFaultFault. After the shared prefix, ProcessUnitPricing therefore gives
        ''' ProcessUnitPricingResponse and ProcessUnitPricingServiceFaultFault. Editing one of these
        ''' strings without the same edit on the service makes the service reject that call alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/ProcessUnitPricing", ReplyAction:="http://tempuri.org/IUnitPricingService/ProcessUnitPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/ProcessUnitPricingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessUnitPricing(ByVal request As ProcessUnitPricingRequest) As ProcessUnitPricingResponse
        
        ''' <summary>
        ''' The trailing &amp; "" in the fault Action adds nothing, so the joined value still ends
        ''' in UpdDormantUnitPricingServiceFaultFault. The call carries a single
        ''' UpdDormantUnitPricingRequest object, so the service sees only what that object holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdDormantUnitPricing", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdDormantUnitPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdDormantUnitPricingServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdDormantUnitPricing(ByVal request As UpdDormantUnitPricingRequest) As UpdDormantUnitPricingResponse
        
        ''' <summary>
        ''' Like the rest, this is request-reply. The calling thread waits for the response, for a
        ''' fault, or for the binding's send timeout, which surfaces as TimeoutException and not as
        ''' a ServiceFault. FaultException derives from CommunicationException, so catch
        ''' FaultException(Of ServiceFault) before CommunicationException to tell a service-side
        ''' refusal from a broken connection.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/ReOpenUnitPricing", ReplyAction:="http://tempuri.org/IUnitPricingService/ReOpenUnitPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/ReOpenUnitPricingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReOpenUnitPricing(ByVal request As ReOpenUnitPricingRequest) As ReOpenUnitPricingResponse
        
        ''' <summary>
        ''' Unlike most operations here, this one takes no request object and returns a bare
        ''' Boolean. The message body carries no argument from the caller, and the caller gets back
        ''' only True, False or a fault. Whatever decides the answer lies entirely on the service
        ''' side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UPSeniorManager", ReplyAction:="http://tempuri.org/IUnitPricingService/UPSeniorManagerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UPSeniorManagerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UPSeniorManager() As Boolean
        
        ''' <summary>
        ''' Because XmlSerializer handles the messages, GetUnitPricingTrnRequest and
        ''' GetUnitPricingTrnResponse, like the other request and response types here, need a public
        ''' parameterless constructor. Only their public read-write fields and properties cross the
        ''' wire. A value kept in a private field, or in a get-only property that is not a
        ''' collection, is lost in transit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingTrn(ByVal request As GetUnitPricingTrnRequest) As GetUnitPricingTrnResponse
        
        ''' <summary>
        ''' The fault Action splits after Service and joins to text ending
        ''' GetUnitPricingTrnByDateByFundServiceFaultFault. This operation differs from
        ''' GetUnitPricingTrn only by its suffix, and the service tells them apart solely by their
        ''' Action strings. Copying an attribute block to add a sibling operation must therefore
        ''' change every Action inside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByDateByFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByDateByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByDateByFundService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingTrnByDateByFund(ByVal request As GetUnitPricingTrnByDateByFundRequest) As GetUnitPricingTrnByDateByFundResponse
        
        ''' <summary>
        ''' GetUnitPricingInvDetail and the MC variant below are separate operations, each with its
        ''' own request type, response type and Action. The contract shows no link between them, so
        ''' a caller who needs both makes two calls, each with its own round trip and its own chance
        ''' of a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetail", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetailServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInvDetail(ByVal request As GetUnitPricingInvDetailRequest) As GetUnitPricingInvDetailResponse
        
        ''' <summary>
        ''' The fault Action joins GetUnitPricingInvDetailMCServiceFaul with tFault, which gives
        ''' text ending GetUnitPricingInvDetailMCServiceFaultFault and follows the
        ''' Action-plus-ServiceFaultFault pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetailMC", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetailMCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInvDetailMCServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInvDetailMC(ByVal request As GetUnitPricingInvDetailMCRequest) As GetUnitPricingInvDetailMCResponse
        
        ''' <summary>
        ''' The trailing 2 belongs to both the method name and the Action. Dropping the digit from
        ''' the Action would stop it matching this operation on the service. The trailing &amp; ""
        ''' in the fault Action adds nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetDailyTBByRptGrp2", ReplyAction:="http://tempuri.org/IUnitPricingService/GetDailyTBByRptGrp2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetDailyTBByRptGrp2ServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDailyTBByRptGrp2(ByVal request As GetDailyTBByRptGrp2Request) As GetDailyTBByRptGrp2Response
        
        ''' <summary>
        ''' GetFeeFormula and UpdateFeeFormula further down use separate request and response types.
        ''' A value read through this call reaches the update only if the caller copies it into
        ''' UpdateFeeFormulaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetFeeFormula", ReplyAction:="http://tempuri.org/IUnitPricingService/GetFeeFormulaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetFeeFormulaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeFormula(ByVal request As GetFeeFormulaRequest) As GetFeeFormulaResponse
        
        ''' <summary>
        ''' This is the only operation in the contract with TransactionFlow, set here to Allowed.
        ''' When the caller runs inside an ambient transaction such as a TransactionScope, and the
        ''' binding has transaction flow enabled, the transaction travels with the message, so the
        ''' service's work can commit or roll back with the caller's. Without both conditions, the
        ''' call runs outside the caller's transaction. The fault Action joins to text ending
        ''' CloseUnitPricingByFundServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/CloseUnitPricingByFund", ReplyAction:="http://tempuri.org/IUnitPricingService/CloseUnitPricingByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/CloseUnitPricingByFundServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.TransactionFlowAttribute(System.ServiceModel.TransactionFlowOption.Allowed),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CloseUnitPricingByFund(ByVal request As CloseUnitPricingByFundRequest) As CloseUnitPricingByFundResponse
        
        ''' <summary>
        ''' The fault Action splits between ServiceFault and Fault, and the joined text ends
        ''' GetUnitPricingFundByDateServiceFaultFault. Whatever inputs the call needs travel inside
        ''' GetUnitPricingFundByDateRequest as XmlSerializer writes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingFundByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingFundByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingFundByDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingFundByDate(ByVal request As GetUnitPricingFundByDateRequest) As GetUnitPricingFundByDateResponse
        
        ''' <summary>
        ''' The Action of GetUnitPricingTrnByValDate is a prefix of the Action of
        ''' GetUnitPricingTrnByValDateWithFund below. Matching compares the whole string, so neither
        ''' call is routed to the other. The fault Action joins ServiceFau and ltFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDateServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingTrnByValDate(ByVal request As GetUnitPricingTrnByValDateRequest) As GetUnitPricingTrnByValDateResponse
        
        ''' <summary>
        ''' The fault Action joins GetUnitPricingTrnByValDateWithFundS and erviceFaultFault into
        ''' text ending GetUnitPricingTrnByValDateWithFundServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDateWithFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDateWithFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByValDateWithFundS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingTrnByValDateWithFund(ByVal request As GetUnitPricingTrnByValDateWithFundRequest) As GetUnitPricingTrnByValDateWithFundResponse
        
        ''' <summary>
        ''' The fault Action joins to text ending
        ''' GetUnitPricingTrnByCompanyByStateServiceFaultFault. The contract declares nothing that
        ''' ties this call to earlier ones, and the service receives only what
        ''' GetUnitPricingTrnByCompanyByStateRequest carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByCompanyByState", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByCompanyByStateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingTrnByCompanyByStateSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingTrnByCompanyByState(ByVal request As GetUnitPricingTrnByCompanyByStateRequest) As GetUnitPricingTrnByCompanyByStateResponse
        
        ''' <summary>
        ''' This call pairs by name with DeleteMultipleOpenStateUnitPricing below, but that delete
        ''' takes no request, so a caller cannot hand it the list returned here. The fault Action
        ''' joins GetMultipleOpenStateUnitPricingLis and tServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMultipleOpenStateUnitPricingList", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMultipleOpenStateUnitPricingListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMultipleOpenStateUnitPricingLis"& _ 
            "tServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultipleOpenStateUnitPricingList(ByVal request As GetMultipleOpenStateUnitPricingListRequest) As GetMultipleOpenStateUnitPricingListResponse
        
        ''' <summary>
        ''' Like UPSeniorManager, this takes no parameter and returns a bare Boolean, so whatever it
        ''' works on is chosen wholly by the service. No TransactionFlow is declared, so a caller's
        ''' transaction around this call does not reach the service, and the caller's rollback
        ''' cannot undo it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/DeleteMultipleOpenStateUnitPricing", ReplyAction:="http://tempuri.org/IUnitPricingService/DeleteMultipleOpenStateUnitPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/DeleteMultipleOpenStateUnitPricingS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteMultipleOpenStateUnitPricing() As Boolean
        
        ''' <summary>
        ''' The Action keeps the lower-case trn of the method name. Actions are matched as exact
        ''' strings, so capitalizing trn in the Action alone would leave this call unmatched on the
        ''' service. The fault Action joins ServiceFaultFa and ult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDateServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingtrnByDate(ByVal request As GetUnitPricingtrnByDateRequest) As GetUnitPricingtrnByDateResponse
        
        ''' <summary>
        ''' This has the same lower-case trn as GetUnitPricingtrnByDate, but its Action adds NFile,
        ''' which makes it a separate operation. The fault Action joins
        ''' GetUnitPricingtrnByDateNFileServic and eFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDateNFile", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDateNFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingtrnByDateNFileServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingtrnByDateNFile(ByVal request As GetUnitPricingtrnByDateNFileRequest) As GetUnitPricingtrnByDateNFileResponse
        
        ''' <summary>
        ''' The fault Action joins ServiceFaultF and ault. This operation and
        ''' GetUnitPricingMCCFDetail below differ only by MC in their name and Action, and the
        ''' service tells them apart by that text alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingCFDetail", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingCFDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingCFDetailServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingCFDetail(ByVal request As GetUnitPricingCFDetailRequest) As GetUnitPricingCFDetailResponse
        
        ''' <summary>
        ''' This is the MC-named counterpart of GetUnitPricingCFDetail. Its fault Action joins
        ''' ServiceFau and ltFault into text ending GetUnitPricingMCCFDetailServiceFaultFault. As
        ''' with the InvDetail pair, its request and response types are distinct from the non-MC
        ''' ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingMCCFDetail", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingMCCFDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingMCCFDetailServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingMCCFDetail(ByVal request As GetUnitPricingMCCFDetailRequest) As GetUnitPricingMCCFDetailResponse
        
        ''' <summary>
        ''' Here the fault Action is written as one constant rather than split. The result follows
        ''' the same pattern either way, because &amp; between two constants joins them at compile
        ''' time into a single attribute string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetRebateList", ReplyAction:="http://tempuri.org/IUnitPricingService/GetRebateListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetRebateListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRebateList(ByVal request As GetRebateListRequest) As GetRebateListResponse
        
        ''' <summary>
        ''' The Action spells Multipler exactly as the method name does, and that spelling is part
        ''' of the wire contract. Changing it in the Action without the same change on the service
        ''' would leave the call unmatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitCreationMultipler", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitCreationMultiplerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitCreationMultiplerServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitCreationMultipler(ByVal request As GetUnitCreationMultiplerRequest) As GetUnitCreationMultiplerResponse
        
        ''' <summary>
        ''' This is the first of a group of InputTrn queries: by date, by fund with value and settle
        ''' dates, limit by date, by fund by date, and limit by fund by date. Each has its own
        ''' Action, so a new combination needs a new operation with its own Action and types, added
        ''' on the service as well. The fault Action joins ByDateService and FaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInputTrnByDate(ByVal request As GetUnitPricingInputTrnByDateRequest) As GetUnitPricingInputTrnByDateResponse
        
        ''' <summary>
        ''' This is the longest split in the contract. The fault Action breaks inside Settle, and
        ''' joining GetUnitPricingInputTrnByFundValNSet with tleDateServiceFaultFault gives text
        ''' ending GetUnitPricingInputTrnByFundValNSettleDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundValNSettleDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundValNSettleDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundValNSet"& _ 
            "tleDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInputTrnByFundValNSettleDate(ByVal request As GetUnitPricingInputTrnByFundValNSettleDateRequest) As GetUnitPricingInputTrnByFundValNSettleDateResponse
        
        ''' <summary>
        ''' The Limit variants, here and at GetUnitPricingInputTrnLimitByFundByDate, sit beside the
        ''' plain InputTrn queries with their own Actions. A caller chooses between them by picking
        ''' the operation, not by setting a flag in a shared request. The fault Action joins
        ''' LimitByDateSe and rviceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByDateSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInputTrnLimitByDate(ByVal request As GetUnitPricingInputTrnLimitByDateRequest) As GetUnitPricingInputTrnLimitByDateResponse
        
        ''' <summary>
        ''' The fault Action joins GetUnitPricingInputTrnByFundByDateS and erviceFaultFault,
        ''' following the usual Action-plus-ServiceFaultFault pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnByFundByDateS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInputTrnByFundByDate(ByVal request As GetUnitPricingInputTrnByFundByDateRequest) As GetUnitPricingInputTrnByFundByDateResponse
        
        ''' <summary>
        ''' The fault Action breaks inside By: joining GetUnitPricingInputTrnLimitByFundB with
        ''' yDateServiceFaultFault gives text ending
        ''' GetUnitPricingInputTrnLimitByFundByDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByFundByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByFundByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingInputTrnLimitByFundB"& _ 
            "yDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingInputTrnLimitByFundByDate(ByVal request As GetUnitPricingInputTrnLimitByFundByDateRequest) As GetUnitPricingInputTrnLimitByFundByDateResponse
        
        ''' <summary>
        ''' This update returns a response object rather than nothing, and the call is
        ''' request-reply. The caller therefore learns of a service-side failure as a ServiceFault
        ''' before the call returns, not later. The fault Action joins ServiceF and aultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrnServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPricingInputTrn(ByVal request As UpdateUnitPricingInputTrnRequest) As UpdateUnitPricingInputTrnResponse
        
        ''' <summary>
        ''' This is the Limit counterpart of UpdateUnitPricingInputTrn. Like
        ''' UpdateBoAAAUPricingInputTrnLimit at the top of the contract, it has its own Action and
        ''' request type and declares no transaction flow, so a caller's TransactionScope does not
        ''' bind two such updates together. The fault Action joins LimitServ and iceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrnLimit", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrnLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingInputTrnLimitServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPricingInputTrnLimit(ByVal request As UpdateUnitPricingInputTrnLimitRequest) As UpdateUnitPricingInputTrnLimitResponse
        
        ''' <summary>
        ''' This is the update counterpart, by name, of GetFeeFormula, and its fault Action is
        ''' written whole. Keep the Name and Namespace arguments as they are, because they name the
        ''' fault detail element that the service writes and XmlSerializer reads on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateFeeFormula", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateFeeFormulaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateFeeFormulaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeFormula(ByVal request As UpdateFeeFormulaRequest) As UpdateFeeFormulaResponse
        
        ''' <summary>
        ''' This operation and UpdateUnitPricingTrnByDateByFundDynamic below share a prefix in their
        ''' Actions, but whole-string matching keeps them apart. The fault Action joins ByFundSe and
        ''' rviceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFund", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFundSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPricingTrnByDateByFund(ByVal request As UpdateUnitPricingTrnByDateByFundRequest) As UpdateUnitPricingTrnByDateByFundResponse
        
        ''' <summary>
        ''' The fault Action joins ChangeUnitPricingValDateServiceFau and ltFault.
        ''' UPChangeSettleDate further down is a separate operation with its words in a different
        ''' order, and the two are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/ChangeUnitPricingValDate", ReplyAction:="http://tempuri.org/IUnitPricingService/ChangeUnitPricingValDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/ChangeUnitPricingValDateServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ChangeUnitPricingValDate(ByVal request As ChangeUnitPricingValDateRequest) As ChangeUnitPricingValDateResponse
        
        ''' <summary>
        ''' The capital S in UnSettle is part of the Action and must be kept. The fault Action joins
        ''' ServiceFaultF and ault into text ending GetUnSettleByFundCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnSettleByFundCode", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnSettleByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnSettleByFundCodeServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnSettleByFundCode(ByVal request As GetUnSettleByFundCodeRequest) As GetUnSettleByFundCodeResponse
        
        ''' <summary>
        ''' The Dynamic form's Action continues past ByFund and must not be shortened to the plain
        ''' one. The fault Action joins UpdateUnitPricingTrnByDateByFundDy and
        ''' namicServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFundDynamic", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFundDynamicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingTrnByDateByFundDy"& _ 
            "namicServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPricingTrnByDateByFundDynamic(ByVal request As UpdateUnitPricingTrnByDateByFundDynamicRequest) As UpdateUnitPricingTrnByDateByFundDynamicResponse
        
        ''' <summary>
        ''' This is request-reply without TransactionFlow. If the caller wraps the call in a
        ''' TransactionScope and later rolls that scope back, the rollback does not undo what the
        ''' service did for this call. The fault Action joins ServiceFaultF and ault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/CreatePaymentJournal", ReplyAction:="http://tempuri.org/IUnitPricingService/CreatePaymentJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/CreatePaymentJournalServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePaymentJournal(ByVal request As CreatePaymentJournalRequest) As CreatePaymentJournalResponse
        
        ''' <summary>
        ''' This is separate from GetRebateList above, with its own Action and types. The fault
        ''' Action joins GetSpecialRebateCalculatorService and FaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetSpecialRebateCalculator", ReplyAction:="http://tempuri.org/IUnitPricingService/GetSpecialRebateCalculatorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetSpecialRebateCalculatorService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSpecialRebateCalculator(ByVal request As GetSpecialRebateCalculatorRequest) As GetSpecialRebateCalculatorResponse
        
        ''' <summary>
        ''' The name lacks the Unit and By found in GetUnitPricingTrnByDateByFund, and the two are
        ''' different operations with different Actions. Choosing one because its name looks similar
        ''' invokes a different service operation. The fault Action joins ServiceFaul and tFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetPricingTrnByDateFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetPricingTrnByDateFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetPricingTrnByDateFundServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPricingTrnByDateFund(ByVal request As GetPricingTrnByDateFundRequest) As GetPricingTrnByDateFundResponse
        
        ''' <summary>
        ''' The fault Action joins GetSettlementTrnByFundNDateService and FaultFault.
        ''' UpdateSettlementTrnBySettleDate, its update counterpart by name, has a differently
        ''' worded name and its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetSettlementTrnByFundNDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetSettlementTrnByFundNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetSettlementTrnByFundNDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementTrnByFundNDate(ByVal request As GetSettlementTrnByFundNDateRequest) As GetSettlementTrnByFundNDateResponse
        
        ''' <summary>
        ''' The fault Action joins UpdatePositionTrnByPayDateService and FaultFault, following the
        ''' usual pattern. No transaction flow is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdatePositionTrnByPayDate", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdatePositionTrnByPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdatePositionTrnByPayDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePositionTrnByPayDate(ByVal request As UpdatePositionTrnByPayDateRequest) As UpdatePositionTrnByPayDateResponse
        
        ''' <summary>
        ''' The fault Action splits inside Service: joining UpdateSettlementTrnBySettleDateSer with
        ''' viceFaultFault gives text ending UpdateSettlementTrnBySettleDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateSettlementTrnBySettleDate", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateSettlementTrnBySettleDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateSettlementTrnBySettleDateSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnBySettleDate(ByVal request As UpdateSettlementTrnBySettleDateRequest) As UpdateSettlementTrnBySettleDateResponse
        
        ''' <summary>
        ''' The fault Action is written whole and ends AddMultiClassServiceFaultFault. Once the call
        ''' returns, the caller can read whatever the service placed in AddMultiClassResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/AddMultiClass", ReplyAction:="http://tempuri.org/IUnitPricingService/AddMultiClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/AddMultiClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddMultiClass(ByVal request As AddMultiClassRequest) As AddMultiClassResponse
        
        ''' <summary>
        ''' The fault Action joins ServiceFaultFa and ult. With no TransactionFlow, an add followed
        ''' by a failing call elsewhere stays in place as far as the caller's transaction is
        ''' concerned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/AddUnitPricingInput", ReplyAction:="http://tempuri.org/IUnitPricingService/AddUnitPricingInputResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/AddUnitPricingInputServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddUnitPricingInput(ByVal request As AddUnitPricingInputRequest) As AddUnitPricingInputResponse
        
        ''' <summary>
        ''' The Action uses UnitPrice, not UnitPricing, and must stay that way. The fault Action
        ''' joins GetUnitPriceCheckByDateServiceFaul and tFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPriceCheckByDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPriceCheckByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPriceCheckByDateServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPriceCheckByDate(ByVal request As GetUnitPriceCheckByDateRequest) As GetUnitPriceCheckByDateResponse
        
        ''' <summary>
        ''' Both the name and the Action use the shorter UPricing stem, which keeps this operation
        ''' distinct from GetUnitPricingTrnByDateByFund. The fault Action joins ByFundServ and
        ''' iceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPricingTrnExtByDateByFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPricingTrnExtByDateByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPricingTrnExtByDateByFundServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPricingTrnExtByDateByFund(ByVal request As GetUPricingTrnExtByDateByFundRequest) As GetUPricingTrnExtByDateByFundResponse
        
        ''' <summary>
        ''' This is the first of three MCSDF queries, named by fund and base fund, by base fund
        ''' alone, and by multi-class fund. The two deletes further down, DeleteMCSDFByBaseFund and
        ''' DeleteMCSDFByMultiClassFund, follow the last two names. The fault Action joins
        ''' ServiceFau and ltFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByFundNBaseFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMCSDFByFundNBaseFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByFundNBaseFundServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMCSDFByFundNBaseFund(ByVal request As GetMCSDFByFundNBaseFundRequest) As GetMCSDFByFundNBaseFundResponse
        
        ''' <summary>
        ''' The fault Action splits inside the final Fault, and joining
        ''' GetMCSDFByBaseFundServiceFaultFau with lt still gives text ending
        ''' GetMCSDFByBaseFundServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByBaseFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMCSDFByBaseFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByBaseFundServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMCSDFByBaseFund(ByVal request As GetMCSDFByBaseFundRequest) As GetMCSDFByBaseFundResponse
        
        ''' <summary>
        ''' The fault Action joins GetMCSDFByMultiClassFundServiceFa and ultFault, following the
        ''' usual Action-plus-ServiceFaultFault pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByMultiClassFund", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMCSDFByMultiClassFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMCSDFByMultiClassFundServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMCSDFByMultiClassFund(ByVal request As GetMCSDFByMultiClassFundRequest) As GetMCSDFByMultiClassFundResponse
        
        ''' <summary>
        ''' This is the partner, by name, of UpdateBoAAAUPricingInputTrnLimit, the first operation
        ''' in the contract. The two share no Action or request type, so each call reaches the
        ''' service on its own. The fault Action joins Service and FaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateBoAAAUPricingInputTrnService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoAAAUPricingInputTrn(ByVal request As UpdateBoAAAUPricingInputTrnRequest) As UpdateBoAAAUPricingInputTrnResponse
        
        ''' <summary>
        ''' UpdateMultiClassCALSAVO has no transaction flow, so it and the MCSDF deletes are not grouped
        ''' into one client transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateMultiClassCALSAVO", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateMultiClassCALSAVOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateMultiClassCALSAVOServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMultiClassCALSAVO(ByVal request As UpdateMultiClassCALSAVORequest) As UpdateMultiClassCALSAVOResponse
        
        ''' <summary>
        ''' The fault Action joins GetMultiClassUnitPricingTrnServic and eFaultFault. The result
        ''' comes back through GetMultiClassUnitPricingTrnResponse, which is distinct from the
        ''' response of GetUnitPricingTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMultiClassUnitPricingTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMultiClassUnitPricingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMultiClassUnitPricingTrnServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiClassUnitPricingTrn(ByVal request As GetMultiClassUnitPricingTrnRequest) As GetMultiClassUnitPricingTrnResponse
        
        ''' <summary>
        ''' Neither this delete nor DeleteMCSDFByMultiClassFund below declares TransactionFlow. A
        ''' TransactionScope around both calls therefore does not make them commit or roll back
        ''' together, and if the second call faults, the caller's rollback does not undo the first.
        ''' The fault Action joins ServiceFault and Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByBaseFund", ReplyAction:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByBaseFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByBaseFundServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteMCSDFByBaseFund(ByVal request As DeleteMCSDFByBaseFundRequest) As DeleteMCSDFByBaseFundResponse
        
        ''' <summary>
        ''' The fault Action joins DeleteMCSDFByMultiClassFundService and FaultFault into text
        ''' ending DeleteMCSDFByMultiClassFundServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByMultiClassFund", ReplyAction:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByMultiClassFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/DeleteMCSDFByMultiClassFundService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteMCSDFByMultiClassFund(ByVal request As DeleteMCSDFByMultiClassFundRequest) As DeleteMCSDFByMultiClassFundResponse
        
        ''' <summary>
        ''' GetUPJournalCalsavoByJournalGrpNUPricingColName has its own Action. It is not an overload of
        ''' this one, and WCF contracts do not allow overloads that share a name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrp", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrpServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPJournalCalsavoByJournalGrp(ByVal request As GetUPJournalCalsavoByJournalGrpRequest) As GetUPJournalCalsavoByJournalGrpResponse
        
        ''' <summary>
        ''' The joined fault Action must end in
        ''' GetUPJournalCalsavoByJournalGrpNUPricingColNameServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrpNUPricingColName", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPJournalCalsavoByJournalGrpNUPrici"& _ 
            "ngColNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPJournalCalsavoByJournalGrpNUPricingColName(ByVal request As GetUPJournalCalsavoByJournalGrpNUPricingColNameRequest) As GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse
        
        ''' <summary>
        ''' This is the update counterpart, by name, of the two GetUPJournalCalsavo queries above.
        ''' Data read through those queries reaches the service only through what the caller copies
        ''' into UpdateUPJournalRequest. The trailing &amp; "" in the fault Action adds nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUPJournal", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUPJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUPJournalServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUPJournal(ByVal request As UpdateUPJournalRequest) As UpdateUPJournalResponse
        
        ''' <summary>
        ''' CreateMCCurUPTrn, DeleteMCCurUPTrn and GetMCCurUPTrn form a set by name, each a separate
        ''' request-reply call with no transaction flow. A caller who creates and then needs to undo
        ''' must call DeleteMCCurUPTrn explicitly, because a client-side rollback does nothing on
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/CreateMCCurUPTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/CreateMCCurUPTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/CreateMCCurUPTrnServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateMCCurUPTrn(ByVal request As CreateMCCurUPTrnRequest) As CreateMCCurUPTrnResponse
        
        ''' <summary>
        ''' The trailing &amp; "" leaves the fault Action ending DeleteMCCurUPTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/DeleteMCCurUPTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/DeleteMCCurUPTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/DeleteMCCurUPTrnServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteMCCurUPTrn(ByVal request As DeleteMCCurUPTrnRequest) As DeleteMCCurUPTrnResponse
        
        ''' <summary>
        ''' The fault Action is written whole. Reads come back through GetMCCurUPTrnResponse, which
        ''' is separate from the create and delete types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMCCurUPTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMCCurUPTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMCCurUPTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMCCurUPTrn(ByVal request As GetMCCurUPTrnRequest) As GetMCCurUPTrnResponse
        
        ''' <summary>
        ''' Here the UP prefix comes first, unlike ChangeUnitPricingValDate. With its trailing &amp;
        ''' "", the fault Action ends UPChangeSettleDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UPChangeSettleDate", ReplyAction:="http://tempuri.org/IUnitPricingService/UPChangeSettleDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UPChangeSettleDateServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UPChangeSettleDate(ByVal request As UPChangeSettleDateRequest) As UPChangeSettleDateResponse
        
        ''' <summary>
        ''' With its trailing &amp; "", the fault Action ends GetUPFundPricesServiceFaultFault,
        ''' following the usual pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPFundPrices", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPFundPricesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPFundPricesServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPFundPrices(ByVal request As GetUPFundPricesRequest) As GetUPFundPricesResponse
        
        ''' <summary>
        ''' FWD and Mst keep their capitals in the Action, which must match exactly. The fault
        ''' Action joins ServiceFaultF and ault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetCurHedgeFWDMstList", ReplyAction:="http://tempuri.org/IUnitPricingService/GetCurHedgeFWDMstListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetCurHedgeFWDMstListServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurHedgeFWDMstList(ByVal request As GetCurHedgeFWDMstListRequest) As GetCurHedgeFWDMstListResponse
        
        ''' <summary>
        ''' The fault Action joins GetMultiClassFundMCRSumServiceFaul and tFault into text ending
        ''' GetMultiClassFundMCRSumServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetMultiClassFundMCRSum", ReplyAction:="http://tempuri.org/IUnitPricingService/GetMultiClassFundMCRSumResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetMultiClassFundMCRSumServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiClassFundMCRSum(ByVal request As GetMultiClassFundMCRSumRequest) As GetMultiClassFundMCRSumResponse
        
        ''' <summary>
        ''' Of the four switch operations, GetUPSwithcTrnByFundNDate and UpdateUnitPricingSwtichTrn
        ''' spell the word differently, and their Actions keep those spellings. A search for Switch
        ''' alone misses both of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPSwitchTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPSwitchTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPSwitchTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPSwitchTrn(ByVal request As GetUPSwitchTrnRequest) As GetUPSwitchTrnResponse
        
        ''' <summary>
        ''' Swithc is spelled the same way in the method name and the Action. Changing it in the
        ''' Action alone would leave the call unmatched on the service. The fault Action joins
        ''' NDateService and FaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUPSwithcTrnByFundNDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUPSwithcTrnByFundNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUPSwithcTrnByFundNDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUPSwithcTrnByFundNDate(ByVal request As GetUPSwithcTrnByFundNDateRequest) As GetUPSwithcTrnByFundNDateResponse
        
        ''' <summary>
        ''' Despite their similar names, this operation and UpdateUnitPricingSwtichTrn below are
        ''' separate operations that differ in stem and spelling. Each Action is matched exactly, so
        ''' the caller must choose the one the service expects. The fault Action joins ServiceFaul
        ''' and tFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUPricingSwitchTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUPricingSwitchTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUPricingSwitchTrnServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUPricingSwitchTrn(ByVal request As UpdateUPricingSwitchTrnRequest) As UpdateUPricingSwitchTrnResponse
        
        ''' <summary>
        ''' Swtich is kept as spelled in the Action. The fault Action joins
        ''' UpdateUnitPricingSwtichTrnService and FaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingSwtichTrn", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingSwtichTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateUnitPricingSwtichTrnService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPricingSwtichTrn(ByVal request As UpdateUnitPricingSwtichTrnRequest) As UpdateUnitPricingSwtichTrnResponse
        
        ''' <summary>
        ''' Two FundIncomeDistEvent queries, by ExDate and by EventID, come before
        ''' UpdateFundIncomeDistEvent, and each of the three is an independent call with its own
        ''' types. The fault Action joins ByExDateServ and iceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByExDate", ReplyAction:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByExDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByExDateServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundIncomeDistEventByExDate(ByVal request As GetFundIncomeDistEventByExDateRequest) As GetFundIncomeDistEventByExDateResponse
        
        ''' <summary>
        ''' The fault Action joins GetFundIncomeDistEventByEventIDSer and viceFaultFault into text
        ''' ending GetFundIncomeDistEventByEventIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByEventID", ReplyAction:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetFundIncomeDistEventByEventIDSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundIncomeDistEventByEventID(ByVal request As GetFundIncomeDistEventByEventIDRequest) As GetFundIncomeDistEventByEventIDResponse
        
        ''' <summary>
        ''' The fault Action joins UpdateFundIncomeDistEventService and FaultFault. No
        ''' TransactionFlow is declared, so this update cannot join a caller's transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/UpdateFundIncomeDistEvent", ReplyAction:="http://tempuri.org/IUnitPricingService/UpdateFundIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/UpdateFundIncomeDistEventService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundIncomeDistEvent(ByVal request As UpdateFundIncomeDistEventRequest) As UpdateFundIncomeDistEventResponse
        
        ''' <summary>
        ''' Although the name begins with Check, the result comes back in
        ''' CheckUPGenFlagForTAResponse, not as a bare Boolean as UPSeniorManager returns. The fault
        ''' Action joins ServiceFaultFau and lt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/CheckUPGenFlagForTA", ReplyAction:="http://tempuri.org/IUnitPricingService/CheckUPGenFlagForTAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/CheckUPGenFlagForTAServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckUPGenFlagForTA(ByVal request As CheckUPGenFlagForTARequest) As CheckUPGenFlagForTAResponse
        
        ''' <summary>
        ''' The trailing N belongs to both the name and the Action and is not a parameter. The fault
        ''' Action breaks just before it: joining GetUnitPricingByFundCodeByCloseFlag with
        ''' NServiceFaultFault gives text ending
        ''' GetUnitPricingByFundCodeByCloseFlagNServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingByFundCodeByCloseFlagN", ReplyAction:="http://tempuri.org/IUnitPricingService/GetUnitPricingByFundCodeByCloseFlagNResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUnitPricingService/GetUnitPricingByFundCodeByCloseFlag"& _ 
            "NServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricingByFundCodeByCloseFlagN(ByVal request As GetUnitPricingByFundCodeByCloseFlagNRequest) As GetUnitPricingByFundCodeByCloseFlagNResponse
        
    End Interface
    
End Namespace
