Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint in application configuration uses to
    ''' name this contract. Changing the string breaks that lookup even though the code still
    ''' compiles. The contract sets no Name or Namespace of its own, so WCF uses its default
    ''' contract namespace and the interface name. That is why every Action below is the same
    ''' prefix, then ISysaVelService, then the operation. No operation sets IsOneWay, so every
    ''' member, the two Subs included, is request-reply. Each member carries the same three
    ''' attributes: OperationContract for routing, FaultContract for the typed error and
    ''' XmlSerializerFormat for the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.ISysaVelService")>  _
    Public Interface ISysaVelService
        
        ''' <summary>
        ''' Action is the SOAP action sent with each request, and the service picks the operation by
        ''' it. ReplyAction is the action the reply is marked with. The fault Action follows one
        ''' pattern: the operation's Action with ServiceFaultFault appended. Here that gives
        ''' ...GetRptCashFlowDetails plus ServiceFaultFault, that is
        ''' ...GetRptCashFlowDetailsServiceFaultFault. A fault that matches this declaration reaches
        ''' the caller as FaultException(Of ServiceFault), whose Detail holds the deserialized
        ''' ServiceFault. The whole request travels as the single GetRptCashFlowDetailsRequest
        ''' argument. Its members, not extra method parameters, define what the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRptCashFlowDetails(ByVal request As GetRptCashFlowDetailsRequest) As GetRptCashFlowDetailsResponse
        
        ''' <summary>
        ''' Apart from the two Subs, this is the only operation that uses no request or response
        ''' message type. Its body wrappers are named from the operation, GetMaxPrintPage and
        ''' GetMaxPrintPageResponse. Renaming the method without setting Name on
        ''' OperationContractAttribute therefore changes the XML on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPage", ReplyAction:="http://tempuri.org/ISysaVelService/GetMaxPrintPageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMaxPrintPage() As Integer
        
        ''' <summary>
        ''' Like the other request/response operations, the body layout comes from
        ''' GetRCBankDetailsRequest and GetRCBankDetailsResponse. A field added or renamed in those
        ''' types changes the XML sent and expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRCBankDetails(ByVal request As GetRCBankDetailsRequest) As GetRCBankDetailsResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is applied to each operation separately, not once on the interface.
        ''' An operation declared here without it would fall back to DataContractSerializer. Its
        ''' request and response types would then be read through DataContract rules and not through
        ''' their XmlSerializer attributes, so the XML would no longer match. SupportFaults:=True
        ''' sends the ServiceFault detail through XmlSerializer too. The fault element name and
        ''' namespace then come from the Name and Namespace given on FaultContract, not from the
        ''' ServiceFault type's own defaults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashPoolFund(ByVal request As GetCashPoolFundRequest) As GetCashPoolFundResponse
        
        ''' <summary>
        ''' The Action here is GetCashPoolFund's Action with "Component" added. Dispatch compares
        ''' the whole string, not a prefix, so neither operation can receive the other's request.
        ''' WCF also requires each Action within one contract to be unique. If a copied attribute
        ''' leaves two operations with the same Action, building the contract description throws
        ''' InvalidOperationException before any call is sent. The request and response types are
        ''' separate from GetCashPoolFund's, so an object built for one cannot be passed to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponent", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashPoolFundComponent(ByVal request As GetCashPoolFundComponentRequest) As GetCashPoolFundComponentResponse
        
        ''' <summary>
        ''' This Action is an exact prefix of the Action used by
        ''' GetGLBankBalance_NonSelectedCurrency, which follows. Because matching is on the full
        ''' string, each call still reaches only its own operation. Worked pattern: Action
        ''' ...GetGLBankBalance gives ReplyAction ...GetGLBankBalanceResponse and fault Action
        ''' ...GetGLBankBalanceServiceFaultFault. If any of the three strings is edited by hand, it
        ''' must still equal what the service emits. Otherwise the reply or fault is not recognised
        ''' as belonging to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLBankBalance(ByVal request As GetGLBankBalanceRequest) As GetGLBankBalanceResponse
        
        ''' <summary>
        ''' The fault Action is built from two literals joined with &amp;. The compiler folds them
        ''' into one constant, so the split position carries no meaning. Any space or character
        ''' added inside either literal does become part of the Action, though. This operation takes
        ''' its own request type, GetGLBankBalance_NonSelectedCurrencyRequest, not
        ''' GetGLBankBalanceRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyServiceFa"& _
                "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLBankBalance_NonSelectedCurrency(ByVal request As GetGLBankBalance_NonSelectedCurrencyRequest) As GetGLBankBalance_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' UpdateFoCshProposeTrn and UpdateFoCshPositionTrn differ only in "Propose" versus
        ''' "Position". Each has its own Action and request type, and the server dispatches them to
        ''' different operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshProposeTrn(ByVal request As UpdateFoCshProposeTrnRequest) As UpdateFoCshProposeTrnResponse
        
        ''' <summary>
        ''' The interface has no implementation in this code. At runtime a WCF channel, for example
        ''' one built by ChannelFactory(Of ISysaVelService), provides it. That channel reads these
        ''' attributes to build each outgoing message and to interpret each reply. So every
        ''' attribute value here is live configuration, not documentation. A change to an Action, a
        ''' request type or a serializer attribute changes what goes over the connection, even
        ''' though callers see no difference in the method signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailable", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRCashSODCashAvailable(ByVal request As GetRCashSODCashAvailableRequest) As GetRCashSODCashAvailableResponse
        
        ''' <summary>
        ''' The same FaultContract appears on every operation, so one catch block can serve any
        ''' call. The generic FaultException(Of ServiceFault) derives from FaultException, which
        ''' derives from CommunicationException. A Catch for FaultException(Of ServiceFault) must
        ''' therefore come before a Catch for FaultException or CommunicationException. Otherwise
        ''' the broader handler takes the fault first, and the ServiceFault detail is not read as a
        ''' typed object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashByFundCode(ByVal request As GetCashByFundCodeRequest) As GetCashByFundCodeResponse
        
        ''' <summary>
        ''' A declared fault comes back as a normal reply message, so after FaultException(Of
        ''' ServiceFault) the channel normally stays open and further calls can go through it. A
        ''' CommunicationException or TimeoutException raised by the transport usually leaves the
        ''' channel Faulted. Later calls such as GetCashByFundGrp then fail at once until the
        ''' channel is aborted and a new one is created. Callers that reuse one channel across many
        ''' of these operations therefore need to check its State after catching a non-fault
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshMstFundView", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshMstFundView(ByVal request As GetCshMstFundViewRequest) As GetCshMstFundViewResponse
        
        ''' <summary>
        ''' Every FaultContract here has the same Name, ServiceFault, and the same Namespace. That
        ''' Namespace belongs to the fault detail element and is separate from the Action prefix
        ''' used for routing. Both must agree with what the service writes. If the detail element's
        ''' name or namespace differs, the client does not map it to ServiceFault. The fault then
        ''' surfaces as an untyped FaultException, and typed handlers for ServiceFault do not run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrp", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashByFundGrp(ByVal request As GetCashByFundGrpRequest) As GetCashByFundGrpResponse
        
        ''' <summary>
        ''' The fault Action splits at "...ServiceFaultFa" &amp; "ult" and joins to
        ''' ...GetCshProposeDealMatureTodayServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureToday", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayServiceFaultFa"& _
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshProposeDealMatureToday(ByVal request As GetCshProposeDealMatureTodayRequest) As GetCshProposeDealMatureTodayResponse
        
        ''' <summary>
        ''' GetCashProjection begins a group of five operations whose names start with
        ''' GetCashProjection. Each has a distinct method name, Action and pair of request and
        ''' response types. None of them sets Name on OperationContractAttribute. WCF rejects two
        ''' operations with the same operation name in one contract, so these cannot be turned into
        ''' VB overloads sharing a method name. A request built for the summary variants cannot be
        ''' sent through this method, because the parameter type differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjection", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjection(ByVal request As GetCashProjectionRequest) As GetCashProjectionResponse
        
        ''' <summary>
        ''' The "" appended to the fault Action adds no characters, so the value is still
        ''' ...GetCashProjectionSummaryServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummary", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryServiceFaultFault"& _
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummary(ByVal request As GetCashProjectionSummaryRequest) As GetCashProjectionSummaryResponse
        
        ''' <summary>
        ''' Both ReplyAction and the fault Action are split mid-word. "...SumSameDateR" &amp;
        ''' "esponse" joins to ...GetCashProjectionSummaryTotalSumSameDateResponse, the Action plus
        ''' "Response", which is the rule every ReplyAction here follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateR"& _
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateS"& _
                "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As GetCashProjectionSummaryTotalSumSameDateRequest) As GetCashProjectionSummaryTotalSumSameDateResponse
        
        ''' <summary>
        ''' The ReplyAction joins to ...GetCashProjectionSummarywithGLBankBalanceResponse. The
        ''' lowercase "with" is part of the routed string and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance"& _
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance"& _
                "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummarywithGLBankBalance(ByVal request As GetCashProjectionSummarywithGLBankBalanceRequest) As GetCashProjectionSummarywithGLBankBalanceResponse
        
        ''' <summary>
        ''' "...ByTodaySettFlagRe" &amp; "sponse" joins to
        ''' ...GetCashProjectionSummaryByTodaySettFlagResponse. The fault Action likewise joins to
        ''' ...ByTodaySettFlagServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlag", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagRe"& _
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagSe"& _
                "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As GetCashProjectionSummaryByTodaySettFlagRequest) As GetCashProjectionSummaryByTodaySettFlagResponse
        
        ''' <summary>
        ''' The fault Action splits mid-word and joins to
        ''' ...GetDataByFundAndValuedDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateServiceFaultFa"& _
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByFundAndValuedDate(ByVal request As GetDataByFundAndValuedDateRequest) As GetDataByFundAndValuedDateResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetFoCshProposeTrnByCshTrnIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDServiceFaultF"& _
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshProposeTrnByCshTrnID(ByVal request As GetFoCshProposeTrnByCshTrnIDRequest) As GetFoCshProposeTrnByCshTrnIDResponse
        
        ''' <summary>
        ''' The call is synchronous, so it blocks the calling thread until the reply arrives or the
        ''' binding's send timeout elapses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDeal", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFoCshProposeDeal(ByVal request As DeleteFoCshProposeDealRequest) As DeleteFoCshProposeDealResponse
        
        ''' <summary>
        ''' The request body layout is fixed by AddTBFundBankDetailsRequest. The Action string must
        ''' match the service exactly for the server to route the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddTBFundBankDetails(ByVal request As AddTBFundBankDetailsRequest) As AddTBFundBankDetailsResponse
        
        ''' <summary>
        ''' UploadCashPlacement, UploadProposeTrn, UploadCashPoolFund and UploadNorrotorCashFlow each
        ''' have their own Action and request type. They cannot share a request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPlacement", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCashPlacement(ByVal request As UploadCashPlacementRequest) As UploadCashPlacementResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UploadProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadProposeTrn(ByVal request As UploadProposeTrnRequest) As UploadProposeTrnResponse
        
        ''' <summary>
        ''' The Action spells the operation as UpdatePostionTrnTranIncomeByEventID, and the server
        ''' routes on that exact string. The ReplyAction joins "...EventIDRespon" &amp; "se" into
        ''' ...UpdatePostionTrnTranIncomeByEventIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDRespon"& _
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDServi"& _
                "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePostionTrnTranIncomeByEventID(ByVal request As UpdatePostionTrnTranIncomeByEventIDRequest) As UpdatePostionTrnTranIncomeByEventIDResponse
        
        ''' <summary>
        ''' The spelling rule is the same as for UpdatePostionTrnTranIncomeByEventID, and the string
        ''' must keep its letters exactly. ReplyAction joins to
        ''' ...UpdatePostionTrnCashRollOverFlagByEventIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID"& _
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID"& _
                "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As UpdatePostionTrnCashRollOverFlagByEventIDRequest) As UpdatePostionTrnCashRollOverFlagByEventIDResponse
        
        ''' <summary>
        ''' The fault Action joins "...ServiceFaul" &amp; "tFault" into
        ''' ...GetCashTrnListingByFundAndDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateServiceFaul"& _
                "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashTrnListingByFundAndDate(ByVal request As GetCashTrnListingByFundAndDateRequest) As GetCashTrnListingByFundAndDateResponse
        
        ''' <summary>
        ''' As with the other operations, a ServiceFault from the server arrives as an exception
        ''' rather than inside GetCashLimitEngineResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngine", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashLimitEngineResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngineServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashLimitEngine(ByVal request As GetCashLimitEngineRequest) As GetCashLimitEngineResponse
        
        ''' <summary>
        ''' This is a Sub with no result, yet ReplyAction is set and IsOneWay is left at its default
        ''' of False. The call therefore still waits for a reply message, and a ServiceFault raised
        ''' by the server reaches the caller as an exception. flag is a plain parameter, not a
        ''' message contract field, so its name becomes the XML element name in the request body.
        ''' Renaming it changes what the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/ClearPlacements", ReplyAction:="http://tempuri.org/ISysaVelService/ClearPlacementsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/ClearPlacementsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ClearPlacements(ByVal flag As Integer)
        
        ''' <summary>
        ''' This has the same request-reply shape as ClearPlacements. No data comes back, but the
        ''' caller blocks until the server answers and receives any ServiceFault as an exception. It
        ''' takes no parameters, so the request body carries only the empty operation wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnServiceFaultFaul"& _
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoCshPositionTrn()
        
        ''' <summary>
        ''' The method name and Action both begin with a lowercase "get", unlike most operations
        ''' here. Action matching is ordinal and case-sensitive, so the string must keep that
        ''' lowercase g for the server to route the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipServiceFaul"& _
                "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getDataForRptCshPlacementSlip(ByVal request As getDataForRptCshPlacementSlipRequest) As getDataForRptCshPlacementSlipResponse
        
        ''' <summary>
        ''' The Action uses the same lowercase "get" as getDataForRptCshPlacementSlip and must stay
        ''' that way. The fault Action is split mid-word, and "...ServiceFaul" &amp; "t" joins to
        ''' ...getDataForRptCshHoldingServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHolding", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingServiceFaultFaul"& _
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getDataForRptCshHolding(ByVal request As getDataForRptCshHoldingRequest) As getDataForRptCshHoldingResponse
        
        ''' <summary>
        ''' Because XmlSerializer handles the body, GetGlobalLimitRequest and GetGlobalLimitResponse
        ''' must be public types with public parameterless constructors. Only their public
        ''' read/write properties and public fields are written and read, while a property with only
        ''' a getter is skipped unless it returns a collection. So a value that exists only in a
        ''' read-only property of the request never reaches the service. A value the service sends
        ''' for a member the response type lacks is silently dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGlobalLimit", ReplyAction:="http://tempuri.org/ISysaVelService/GetGlobalLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGlobalLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalLimit(ByVal request As GetGlobalLimitRequest) As GetGlobalLimitResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetRepoMaturityByPaymentEntityServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntity", ReplyAction:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityServiceFau"& _
                "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRepoMaturityByPaymentEntity(ByVal request As GetRepoMaturityByPaymentEntityRequest) As GetRepoMaturityByPaymentEntityResponse
        
        ''' <summary>
        ''' The answer does not come back as a bare Boolean or Integer the way GetMaxPrintPage
        ''' returns its Integer. It arrives wrapped in CheckCashFlowExistsResponse, and callers must
        ''' read it from that object's members. A ServiceFault is not folded into that object. It
        ''' arrives as an exception, so a Nothing or default member in the response cannot be read
        ''' as a server-side error report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExists", ReplyAction:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckCashFlowExists(ByVal request As CheckCashFlowExistsRequest) As CheckCashFlowExistsResponse
        
        ''' <summary>
        ''' A response that lists many records counts against the client binding's
        ''' MaxReceivedMessageSize. Standard WCF bindings default that limit to 65,536 bytes. When a
        ''' reply exceeds it, the call fails with a CommunicationException caused by a quota error
        ''' instead of returning GetAll_FoCshBankDetailResponse. Increasing the data the service
        ''' returns for this operation can therefore turn a working call into a failing one without
        ''' any change to this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAll_FoCshBankDetail(ByVal request As GetAll_FoCshBankDetailRequest) As GetAll_FoCshBankDetailResponse
        
        ''' <summary>
        ''' The underscores in Get_FoCshBankDetailByFund_Currency are part of the Action string. The
        ''' fault Action joins across "...CurrencyService" &amp; "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_Currency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyService"& _
                "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_FoCshBankDetailByFund_Currency(ByVal request As Get_FoCshBankDetailByFund_CurrencyRequest) As Get_FoCshBankDetailByFund_CurrencyResponse
        
        ''' <summary>
        ''' This is the longest Action in the contract, and both ReplyAction and the fault Action
        ''' are split at "NonSelectedCurren" &amp; "cy". They join to
        ''' ...Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse and
        ''' ...NonSelectedCurrencyServiceFaultFault. The underscores are part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurren"& _
            "cyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurren"& _
                "cyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' With XmlSerializer, a reference-typed member of Update_FoCshBankDetailRequest that is
        ''' Nothing is left out of the body by default. It is not sent as an element with no
        ''' content. On deserialization a missing element leaves the member at its default value. So
        ''' a field the caller never set and one deliberately cleared can reach the service looking
        ''' the same, unless the request type marks that member as nullable in its XML attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_FoCshBankDetail(ByVal request As Update_FoCshBankDetailRequest) As Update_FoCshBankDetailResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetCshFlowByIDDateFundNTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNType", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeServiceFaultF"& _
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshFlowByIDDateFundNType(ByVal request As GetCshFlowByIDDateFundNTypeRequest) As GetCshFlowByIDDateFundNTypeResponse
        
        ''' <summary>
        ''' How the Action travels depends on the binding, which is not set in this contract. For
        ''' SOAP 1.1 over HTTP it is the SOAPAction header. For SOAP 1.2, or with WS-Addressing, it
        ''' is carried as the message's action. In each case the value is the exact string given
        ''' here, ...GetFoCshTranByBreachID, and the service compares it as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshTranByBreachID(ByVal request As GetFoCshTranByBreachIDRequest) As GetFoCshTranByBreachIDResponse
        
        ''' <summary>
        ''' The request type here is UpdateFoCshPositionTrnRequest, not the
        ''' UpdateFoCshProposeTrnRequest used by UpdateFoCshProposeTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshPositionTrn(ByVal request As UpdateFoCshPositionTrnRequest) As UpdateFoCshPositionTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetFoCshPositionTrnTranApprovalServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApproval", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalServiceFau"& _
                "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshPositionTrnTranApproval(ByVal request As GetFoCshPositionTrnTranApprovalRequest) As GetFoCshPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' Timeouts are measured on the client. A TimeoutException from EditPlacementOmnibus means
        ''' the reply did not arrive in time, not that the service failed to apply the edit. The
        ''' operation may have completed on the server. A caller that retries after a timeout can
        ''' therefore send the same edit twice. Only a ServiceFault or a received
        ''' EditPlacementOmnibusResponse tells the caller for certain how the call ended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibus", ReplyAction:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditPlacementOmnibus(ByVal request As EditPlacementOmnibusRequest) As EditPlacementOmnibusResponse
        
        ''' <summary>
        ''' An upload carries its whole payload in one UploadCashPoolFundRequest message, which is
        ''' serialized in full before sending. Large requests take longer to send and count against
        ''' the send timeout, which defaults to one minute on standard bindings. They also count
        ''' against the receiving side's message size limit. A limit exceeded on either side
        ''' surfaces as an exception from this call, and no UploadCashPoolFundResponse is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCashPoolFund(ByVal request As UploadCashPoolFundRequest) As UploadCashPoolFundResponse
        
        ''' <summary>
        ''' The fault Action joins "...Servic" &amp; "eFaultFault" into
        ''' ...GetAllPlacementExceptCbyFundGrpCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeServic"& _
                "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllPlacementExceptCbyFundGrpCode(ByVal request As GetAllPlacementExceptCbyFundGrpCodeRequest) As GetAllPlacementExceptCbyFundGrpCodeResponse
        
        ''' <summary>
        ''' GetFoCshBufferSetting and GetFoCshBufferSettingByFundCode have separate Actions and
        ''' request types. Passing one request type to the other method does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBufferSetting(ByVal request As GetFoCshBufferSettingRequest) As GetFoCshBufferSettingResponse
        
        ''' <summary>
        ''' DeleteBufferSetting and UpdateBufferSetting are request-reply calls like the rest, so a
        ''' ServiceFault from either reaches the caller as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBufferSetting(ByVal request As DeleteBufferSettingRequest) As DeleteBufferSettingResponse
        
        ''' <summary>
        ''' The contract leaves SessionMode at its default, and no operation sets IsInitiating or
        ''' IsTerminating. The contract therefore imposes no order on calls. UpdateBufferSetting can
        ''' be called without a prior GetFoCshBufferSetting, and DeleteBufferSetting and
        ''' UpdateBufferSetting sent from different threads have no guaranteed order. Any sequence
        ''' such as read, change and then write is kept only by the caller. Nothing in these
        ''' attributes enforces it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBufferSetting(ByVal request As UpdateBufferSettingRequest) As UpdateBufferSettingResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetFoCshBufferSettingByFundCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeServiceFau"& _
                "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBufferSettingByFundCode(ByVal request As GetFoCshBufferSettingByFundCodeRequest) As GetFoCshBufferSettingByFundCodeResponse
        
        ''' <summary>
        ''' This operation follows the same rules as the others. The Action is the shared prefix
        ''' plus the method name, ReplyAction is that Action plus Response, and the fault Action is
        ''' that Action plus ServiceFaultFault. The FaultContract uses Name ServiceFault with the
        ''' shared fault Namespace, and XmlSerializerFormat has SupportFaults:=True. Here that gives
        ''' ...UploadNorrotorCashFlowResponse and ...UploadNorrotorCashFlowServiceFaultFault. The
        ''' spelling Norrotor must stay exactly as written, because routing compares every
        ''' character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlow", ReplyAction:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadNorrotorCashFlow(ByVal request As UploadNorrotorCashFlowRequest) As UploadNorrotorCashFlowResponse
        
        ''' <summary>
        ''' This is a request-reply call like the others. The caller waits for
        ''' EmailPlacementSlipResponse or receives a ServiceFault as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/EmailPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailPlacementSlip(ByVal request As EmailPlacementSlipRequest) As EmailPlacementSlipResponse
        
    End Interface
    
End Namespace
