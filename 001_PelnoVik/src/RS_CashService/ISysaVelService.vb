Namespace RS_CashService
    
    ''' <summary>
    ''' Client contract for the cash service. Each operation appears three times: a blocking call,
    ''' then a Begin/End pair for the IAsyncResult pattern. All three share one Action and so map to
    ''' one operation on the wire. The ConfigurationName "RS_CashService.ISysaVelService" is the
    ''' value an endpoint's contract attribute in the client configuration file must carry. Moving
    ''' this interface to another VB namespace does not change that lookup, but editing the string
    ''' does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CashService.ISysaVelService")>  _
    Public Interface ISysaVelService
        
        ''' <summary>
        ''' Every Action here is built the same way: the contract namespace, then
        ''' "ISysaVelService/", then the operation name. ReplyAction is the same string with
        ''' "Response" added, so this one ends in "ISysaVelService/GetRptCashFlowDetailsResponse".
        ''' Because the strings are explicit, renaming the VB method alone leaves the wire Action
        ''' unchanged. The service routes on the Action header and answers an Action it does not
        ''' know with an ActionNotSupported fault. A ServiceFault detail in the declared namespace
        ''' arrives as FaultException(Of ServiceFault). A detail with any other element name or
        ''' namespace arrives as a plain FaultException. The fault Action is the operation Action
        ''' with "ServiceFaultFault" appended. XmlSerializerFormat with SupportFaults routes both
        ''' the message bodies and the fault detail through XmlSerializer rather than
        ''' DataContractSerializer. The request, response and ServiceFault types must therefore stay
        ''' serializable by XmlSerializer: public, with a public parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRptCashFlowDetails(ByVal request As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest) As PelnoVik.RS_CashService.GetRptCashFlowDetailsResponse
        
        ''' <summary>
        ''' AsyncPattern makes the operation name the method name minus "Begin", which here is
        ''' GetRptCashFlowDetails. The Action and ReplyAction repeat the blocking member's exactly,
        ''' so both address the same operation. The pattern requires the callback and the state
        ''' object to be the last two parameters, after the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsResponse")>  _
        Function BeginGetRptCashFlowDetails(ByVal request As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End carries no attribute. It is found by the name "End" plus the operation name, and it
        ''' must take the IAsyncResult from the matching Begin. It returns the same type as the
        ''' blocking call. Faults, including ServiceFault, are thrown when End is called, not from
        ''' Begin. Call it once per Begin. Called before the reply has arrived, it blocks until it
        ''' does.
        ''' </summary>
        Function EndGetRptCashFlowDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRptCashFlowDetailsResponse
        
        ''' <summary>
        ''' No request wrapper is used here and the result is a bare Integer. The body elements are
        ''' therefore named from the operation: GetMaxPrintPage for the request, and
        ''' GetMaxPrintPageResponse holding GetMaxPrintPageResult for the reply. Renaming this
        ''' method or its Begin/End pair changes those element names as well as the operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPage", ReplyAction:="http://tempuri.org/ISysaVelService/GetMaxPrintPageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMaxPrintPage() As Integer
        
        ''' <summary>
        ''' With no request argument, Begin takes only the callback and the state object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPage", ReplyAction:="http://tempuri.org/ISysaVelService/GetMaxPrintPageResponse")>  _
        Function BeginGetMaxPrintPage(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the bare Integer, matching the blocking GetMaxPrintPage.
        ''' </summary>
        Function EndGetMaxPrintPage(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' GetRCBankDetails exchanges GetRCBankDetailsRequest for GetRCBankDetailsResponse. Its
        ''' Action, ReplyAction and fault Action all end in the operation name. A rename therefore
        ''' has to edit all three strings and the Begin and End names together. Renaming only some
        ''' of them splits one operation into two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRCBankDetails(ByVal request As PelnoVik.RS_CashService.GetRCBankDetailsRequest) As PelnoVik.RS_CashService.GetRCBankDetailsResponse
        
        ''' <summary>
        ''' The first parameter must stay GetRCBankDetailsRequest. When a blocking member and a
        ''' Begin/End pair share an operation name, the runtime requires the same parameter types,
        ''' return type and Action on both. If they differ, it refuses to build the contract
        ''' description, and no proxy for this contract can be created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetRCBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCBankDetailsResponse")>  _
        Function BeginGetRCBankDetails(ByVal request As PelnoVik.RS_CashService.GetRCBankDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The IAsyncResult given here carries, as AsyncState, the object passed to
        ''' BeginGetRCBankDetails. A single callback can use it to route each
        ''' GetRCBankDetailsResponse back to the code that started that request.
        ''' </summary>
        Function EndGetRCBankDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRCBankDetailsResponse
        
        ''' <summary>
        ''' Actions are compared as whole strings, so GetCashPoolFund and GetCashPoolFundComponent
        ''' do not overlap despite the shared prefix. Only an exact duplicate would clash, and two
        ''' operations with one Action stop the contract from loading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashPoolFund(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundRequest) As PelnoVik.RS_CashService.GetCashPoolFundResponse
        
        ''' <summary>
        ''' The callback may be Nothing. The caller then waits on the returned IAsyncResult's
        ''' AsyncWaitHandle, or polls IsCompleted, before calling EndGetCashPoolFund to collect the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundResponse")>  _
        Function BeginGetCashPoolFund(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashPoolFundResponse. If the reply lacks an element for one of that type's
        ''' members, XmlSerializer leaves the member at the value the type's constructor set, so
        ''' missing data does not raise an error.
        ''' </summary>
        Function EndGetCashPoolFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashPoolFundResponse
        
        ''' <summary>
        ''' A ServiceFault from GetCashPoolFundComponent arrives as FaultException(Of ServiceFault),
        ''' and its Detail holds the deserialized ServiceFault. FaultException derives from
        ''' CommunicationException, so a handler for the typed fault must come before any
        ''' CommunicationException handler, or it is never reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponent", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashPoolFundComponent(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest) As PelnoVik.RS_CashService.GetCashPoolFundComponentResponse
        
        ''' <summary>
        ''' The state object is not sent to the service. It stays on the client and comes back
        ''' through IAsyncResult.AsyncState, so it may be any object, including Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponent", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentResponse")>  _
        Function BeginGetCashPoolFundComponent(ByVal request As PelnoVik.RS_CashService.GetCashPoolFundComponentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' EndGetCashPoolFundComponent can be called inside the callback. By then the exchange has
        ''' completed, so the call returns the response, or throws, without waiting.
        ''' </summary>
        Function EndGetCashPoolFundComponent(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashPoolFundComponentResponse
        
        ''' <summary>
        ''' GetGLBankBalance_NonSelectedCurrency, declared next, has this Action as a prefix of its
        ''' own. The two remain separate operations with separate request and response types,
        ''' because routing uses the whole Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetGLBankBalanceRequest) As PelnoVik.RS_CashService.GetGLBankBalanceResponse
        
        ''' <summary>
        ''' IAsyncResult.CompletedSynchronously reports whether Begin finished before it returned.
        ''' When it is True, the callback may already have run on the calling thread, so code placed
        ''' after BeginGetGLBankBalance must not assume the callback is still pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalanceResponse")>  _
        Function BeginGetGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetGLBankBalanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetGLBankBalanceResponse. XmlSerializer skips reply elements that this type does
        ''' not declare, so extra fields added by the service do not break deserialization here.
        ''' </summary>
        Function EndGetGLBankBalance(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGLBankBalanceResponse
        
        ''' <summary>
        ''' The underscore in "_NonSelectedCurrency" is part of the operation name and appears the
        ''' same way in both Action strings. Any rename must keep all three members and both strings
        ''' in step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest) As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' This Begin name keeps the underscore, so the derived operation name is
        ''' GetGLBankBalance_NonSelectedCurrency. That equals the blocking member's name, which is
        ''' what lets the two be merged into one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyResponse")>  _
        Function BeginGetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Uses the same underscore spelling after "End" and returns
        ''' GetGLBankBalance_NonSelectedCurrencyResponse, the type the blocking call returns, as the
        ''' merge into one operation requires.
        ''' </summary>
        Function EndGetGLBankBalance_NonSelectedCurrency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGLBankBalance_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' Request-reply. The call returns only once the service has sent
        ''' UpdateFoCshProposeTrnResponse back, and a failure on the service side surfaces as
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest) As PelnoVik.RS_CashService.UpdateFoCshProposeTrnResponse
        
        ''' <summary>
        ''' If Begin returns without error, that only means the exchange has started. Whether the
        ''' update succeeded or produced a ServiceFault is known once EndUpdateFoCshProposeTrn runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnResponse")>  _
        Function BeginUpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshProposeTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdateFoCshProposeTrnResponse. A caller that starts the update with Begin and
        ''' never calls this End never sees a fault the service raised for it.
        ''' </summary>
        Function EndUpdateFoCshProposeTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFoCshProposeTrnResponse
        
        ''' <summary>
        ''' GetRCashSODCashAvailable has the common shape. Its three Action strings end in
        ''' GetRCashSODCashAvailable, GetRCashSODCashAvailableResponse and
        ''' GetRCashSODCashAvailableServiceFaultFault, and all three must change together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailable", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRCashSODCashAvailable(ByVal request As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest) As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse
        
        ''' <summary>
        ''' The pattern fixes the parameter order: request, then callback, then state. Only the
        ''' request becomes part of the message. The callback and state stay local to the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailable", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableResponse")>  _
        Function BeginGetRCashSODCashAvailable(ByVal request As PelnoVik.RS_CashService.GetRCashSODCashAvailableRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Calling this End straight after Begin on the same thread waits just as the blocking
        ''' GetRCashSODCashAvailable would. The async form only helps when End runs in the callback
        ''' or after other work.
        ''' </summary>
        Function EndGetRCashSODCashAvailable(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRCashSODCashAvailableResponse
        
        ''' <summary>
        ''' GetCashByFundCode and GetCashByFundGrp, further down, are separate operations with their
        ''' own request types. The signatures ensure at compile time that each receives only its own
        ''' request wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashByFundCode(ByVal request As PelnoVik.RS_CashService.GetCashByFundCodeRequest) As PelnoVik.RS_CashService.GetCashByFundCodeResponse
        
        ''' <summary>
        ''' On the async path a timeout is not raised by Begin. It surfaces as a TimeoutException
        ''' from EndGetCashByFundCode, like any other failure that ends the exchange.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundCodeResponse")>  _
        Function BeginGetCashByFundCode(ByVal request As PelnoVik.RS_CashService.GetCashByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashByFundCodeResponse, the type the blocking GetCashByFundCode returns. Code
        ''' that consumes the result can therefore be shared between the blocking and async paths.
        ''' </summary>
        Function EndGetCashByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashByFundCodeResponse
        
        ''' <summary>
        ''' "Csh" in GetCshMstFundView is part of the operation name and of all three Action
        ''' strings. The service routes on the exact Action text, so the spelling must be kept as it
        ''' stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshMstFundView", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshMstFundView(ByVal request As PelnoVik.RS_CashService.GetCshMstFundViewRequest) As PelnoVik.RS_CashService.GetCshMstFundViewResponse
        
        ''' <summary>
        ''' Begin returns before the reply arrives. Code that needs the GetCshMstFundViewResponse
        ''' must wait for the callback or the wait handle rather than read results right after this
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCshMstFundView", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshMstFundViewResponse")>  _
        Function BeginGetCshMstFundView(ByVal request As PelnoVik.RS_CashService.GetCshMstFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshMstFundViewResponse. It throws whatever ended the exchange instead: the
        ''' typed ServiceFault, a TimeoutException, or a CommunicationException.
        ''' </summary>
        Function EndGetCshMstFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshMstFundViewResponse
        
        ''' <summary>
        ''' GetCashByFundGrp has the same shape as GetCashByFundCode and differs only in its Actions
        ''' and wrapper types. "Grp" appears unchanged in its method name and in all three Action
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrp", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashByFundGrp(ByVal request As PelnoVik.RS_CashService.GetCashByFundGrpRequest) As PelnoVik.RS_CashService.GetCashByFundGrpResponse
        
        ''' <summary>
        ''' The request type here, GetCashByFundGrpRequest, must match the blocking member's. The
        ''' runtime checks that match when it merges the sync member and this pair into one
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrp", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundGrpResponse")>  _
        Function BeginGetCashByFundGrp(ByVal request As PelnoVik.RS_CashService.GetCashByFundGrpRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashByFundGrpResponse. The ServiceFault declared on the blocking member is
        ''' the fault this End throws, because both members form a single operation.
        ''' </summary>
        Function EndGetCashByFundGrp(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashByFundGrpResponse
        
        ''' <summary>
        ''' For the fault detail to map to FaultException(Of ServiceFault), it must arrive as an
        ''' element named ServiceFault in the declared namespace, under the Action ending in
        ''' GetCshProposeDealMatureTodayServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureToday", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshProposeDealMatureToday(ByVal request As PelnoVik.RS_CashService.GetCshProposeDealMatureTodayRequest) As PelnoVik.RS_CashService.GetCshProposeDealMatureTodayResponse
        
        ''' <summary>
        ''' The blocking member and this pair send identical messages, because they share the Action
        ''' and the request type. The service cannot tell which client path was used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureToday", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayResponse")>  _
        Function BeginGetCshProposeDealMatureToday(ByVal request As PelnoVik.RS_CashService.GetCshProposeDealMatureTodayRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshProposeDealMatureTodayResponse. From the client's side the exchange is not
        ''' finished until this call returns or throws.
        ''' </summary>
        Function EndGetCshProposeDealMatureToday(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshProposeDealMatureTodayResponse
        
        ''' <summary>
        ''' GetCashProjection is the first of four related operations: this one,
        ''' GetCashProjectionSummary, GetCashProjectionSummarywithGLBankBalance and
        ''' GetCashProjectionSummaryByTodaySettFlag. Each has its own Action and wrapper types, so
        ''' the caller chooses one by the method it invokes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjection", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjection(ByVal request As PelnoVik.RS_CashService.GetCashProjectionRequest) As PelnoVik.RS_CashService.GetCashProjectionResponse
        
        ''' <summary>
        ''' This Begin is matched by the full text GetCashProjection after "Begin". It does not pair
        ''' with the Summary variants, whose Begin members carry their own, longer names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashProjection", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionResponse")>  _
        Function BeginGetCashProjection(ByVal request As PelnoVik.RS_CashService.GetCashProjectionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashProjectionResponse, matching the blocking member. A mismatch in return
        ''' type would stop the runtime from merging the two into one operation.
        ''' </summary>
        Function EndGetCashProjection(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashProjectionResponse
        
        ''' <summary>
        ''' GetCashProjectionSummary has Actions ending in GetCashProjectionSummary,
        ''' GetCashProjectionSummaryResponse and GetCashProjectionSummaryServiceFaultFault. It is
        ''' distinct from GetCashProjection despite the shared prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummary", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummary(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummaryRequest) As PelnoVik.RS_CashService.GetCashProjectionSummaryResponse
        
        ''' <summary>
        ''' When several projection calls are in flight through one callback, pass an identifying
        ''' object as asyncState. AsyncState on the result then shows which request a reply belongs
        ''' to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummary", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryResponse")>  _
        Function BeginGetCashProjectionSummary(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummaryRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashProjectionSummaryResponse. If the reply is a ServiceFault, this End
        ''' throws it instead.
        ''' </summary>
        Function EndGetCashProjectionSummary(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashProjectionSummaryResponse
        
        ''' <summary>
        ''' The lowercase "with" is part of GetCashProjectionSummarywithGLBankBalance and of all
        ''' three of its Action strings. Actions match by exact text, so a capitalised spelling
        ''' would not reach this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummarywithGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummarywithGLBankBalanceRequest) As PelnoVik.RS_CashService.GetCashProjectionSummarywithGLBankBalanceResponse
        
        ''' <summary>
        ''' The Begin name keeps the lowercase "with". That keeps the derived operation name equal
        ''' to the blocking member's name, so the two stay one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceResponse")>  _
        Function BeginGetCashProjectionSummarywithGLBankBalance(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummarywithGLBankBalanceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The End name also keeps "with". It returns
        ''' GetCashProjectionSummarywithGLBankBalanceResponse, as the blocking member does.
        ''' </summary>
        Function EndGetCashProjectionSummarywithGLBankBalance(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashProjectionSummarywithGLBankBalanceResponse
        
        ''' <summary>
        ''' GetCashProjectionSummaryByTodaySettFlag takes no input beyond its request wrapper. Any
        ''' selection the caller wants to pass must therefore travel inside
        ''' GetCashProjectionSummaryByTodaySettFlagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlag", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest) As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagResponse
        
        ''' <summary>
        ''' Derived operation name: GetCashProjectionSummaryByTodaySettFlag. The Action and
        ''' ReplyAction here equal the blocking member's, which the merge requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlag", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagResponse")>  _
        Function BeginGetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashProjectionSummaryByTodaySettFlagResponse. Faults for the async call
        ''' surface from this End.
        ''' </summary>
        Function EndGetCashProjectionSummaryByTodaySettFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashProjectionSummaryByTodaySettFlagResponse
        
        ''' <summary>
        ''' The blocking GetDataByFundAndValuedDate holds the calling thread until the reply
        ''' arrives, a ServiceFault is thrown, or the binding's send timeout ends the wait with a
        ''' TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest) As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse
        
        ''' <summary>
        ''' To avoid holding a thread, use this Begin and collect the
        ''' GetDataByFundAndValuedDateResponse in EndGetDataByFundAndValuedDate from the callback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateResponse")>  _
        Function BeginGetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_CashService.GetDataByFundAndValuedDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetDataByFundAndValuedDateResponse. A reply element absent from the body leaves
        ''' the matching member at its constructed default.
        ''' </summary>
        Function EndGetDataByFundAndValuedDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetDataByFundAndValuedDateResponse
        
        ''' <summary>
        ''' The fault Action GetFoCshProposeTrnByCshTrnIDServiceFaultFault fits on one line here.
        ''' Splitting a constant, as some members further down do, changes only the layout and not
        ''' the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest) As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse
        
        ''' <summary>
        ''' The request is written into the message with XmlSerializer.
        ''' GetFoCshProposeTrnByCshTrnIDRequest therefore has to stay public and keep a public
        ''' parameterless constructor for the async path too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDResponse")>  _
        Function BeginGetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshProposeTrnByCshTrnIDResponse, or throws the ServiceFault the service
        ''' raised for this call.
        ''' </summary>
        Function EndGetFoCshProposeTrnByCshTrnID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshProposeTrnByCshTrnIDResponse
        
        ''' <summary>
        ''' The delete is request-reply as well. A ServiceFault reaches the caller, so a failed
        ''' delete is not silent on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDeal", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest) As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse
        
        ''' <summary>
        ''' The delete request is sent once Begin starts the exchange. Not calling End does not
        ''' cancel it. It only leaves the result and any fault unread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDeal", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealResponse")>  _
        Function BeginDeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_CashService.DeleteFoCshProposeDealRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DeleteFoCshProposeDealResponse. A ServiceFault raised for the delete is thrown
        ''' from here on the async path.
        ''' </summary>
        Function EndDeleteFoCshProposeDeal(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteFoCshProposeDealResponse
        
        ''' <summary>
        ''' AddTBFundBankDetails is request-reply. A failure on the service side reaches the caller
        ''' as FaultException(Of ServiceFault), not as a value inside AddTBFundBankDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddTBFundBankDetails(ByVal request As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest) As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse
        
        ''' <summary>
        ''' Derived operation name: AddTBFundBankDetails, with "TB" kept as it stands in the method
        ''' name and in both Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsResponse")>  _
        Function BeginAddTBFundBankDetails(ByVal request As PelnoVik.RS_CashService.AddTBFundBankDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns AddTBFundBankDetailsResponse. The caller learns of the outcome of the add only
        ''' here.
        ''' </summary>
        Function EndAddTBFundBankDetails(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.AddTBFundBankDetailsResponse
        
        ''' <summary>
        ''' The upload operations below follow the same shape: one request wrapper in, one response
        ''' wrapper back, and ServiceFault on failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPlacement", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCashPlacement(ByVal request As PelnoVik.RS_CashService.UploadCashPlacementRequest) As PelnoVik.RS_CashService.UploadCashPlacementResponse
        
        ''' <summary>
        ''' Each upload is a single request message. How much one call can carry is therefore
        ''' limited by the binding's message size limits, not by anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UploadCashPlacement", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPlacementResponse")>  _
        Function BeginUploadCashPlacement(ByVal request As PelnoVik.RS_CashService.UploadCashPlacementRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UploadCashPlacementResponse. A ServiceFault for the upload is thrown here.
        ''' </summary>
        Function EndUploadCashPlacement(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadCashPlacementResponse
        
        ''' <summary>
        ''' UploadProposeTrn differs from UploadCashPlacement only in its Actions and wrapper types.
        ''' The signatures stop either request type from being sent to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UploadProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadProposeTrn(ByVal request As PelnoVik.RS_CashService.UploadProposeTrnRequest) As PelnoVik.RS_CashService.UploadProposeTrnResponse
        
        ''' <summary>
        ''' Derived operation name: UploadProposeTrn. The request, callback and state follow the
        ''' fixed order of the pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UploadProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UploadProposeTrnResponse")>  _
        Function BeginUploadProposeTrn(ByVal request As PelnoVik.RS_CashService.UploadProposeTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UploadProposeTrnResponse, the same type as the blocking call. Faults surface
        ''' here on the async path.
        ''' </summary>
        Function EndUploadProposeTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadProposeTrnResponse
        
        ''' <summary>
        ''' The fault Action below is split over two lines only for length. The joined constant is
        ''' this operation's Action with "ServiceFaultFault" appended. "Postion" is spelled the same
        ''' way in the method name and in every Action string. Changing it in one place only breaks
        ''' the match between the Begin/End names and the Action the service routes on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest) As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse
        
        ''' <summary>
        ''' The Begin name keeps the "Postion" spelling, so the operation name derived from it still
        ''' equals UpdatePostionTrnTranIncomeByEventID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDResponse")>  _
        Function BeginUpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdatePostionTrnTranIncomeByEventIDResponse. A ServiceFault for the update is
        ''' thrown here when the call was started with Begin.
        ''' </summary>
        Function EndUpdatePostionTrnTranIncomeByEventID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdatePostionTrnTranIncomeByEventIDResponse
        
        ''' <summary>
        ''' As above, the fault Action is one constant split over two lines, and the "Postion"
        ''' spelling must match across the method names and Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest) As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse
        
        ''' <summary>
        ''' The Begin name keeps "Postion", so the derived operation name equals
        ''' UpdatePostionTrnCashRollOverFlagByEventID. That is the name the blocking member carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDResponse")>  _
        Function BeginUpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The End name also keeps "Postion". It returns
        ''' UpdatePostionTrnCashRollOverFlagByEventIDResponse, the blocking member's type.
        ''' </summary>
        Function EndUpdatePostionTrnCashRollOverFlagByEventID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdatePostionTrnCashRollOverFlagByEventIDResponse
        
        ''' <summary>
        ''' GetCashTrnListingByFundAndDate exchanges GetCashTrnListingByFundAndDateRequest for
        ''' GetCashTrnListingByFundAndDateResponse. A rename must edit its three Action strings and
        ''' its Begin and End names together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest) As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse
        
        ''' <summary>
        ''' Derived operation name: GetCashTrnListingByFundAndDate. The Action and ReplyAction here
        ''' repeat the blocking member's exactly, as the merge requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateResponse")>  _
        Function BeginGetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashTrnListingByFundAndDateResponse. XmlSerializer ignores unknown reply
        ''' elements, so fields the service adds later do not break this call.
        ''' </summary>
        Function EndGetCashTrnListingByFundAndDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashTrnListingByFundAndDateResponse
        
        ''' <summary>
        ''' GetCashLimitEngine has the common request-reply shape. Its fault Action ends in
        ''' GetCashLimitEngineServiceFaultFault, and a fault under that Action with a ServiceFault
        ''' detail maps to the typed exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngine", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashLimitEngineResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngineServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashLimitEngine(ByVal request As PelnoVik.RS_CashService.GetCashLimitEngineRequest) As PelnoVik.RS_CashService.GetCashLimitEngineResponse
        
        ''' <summary>
        ''' Derived operation name: GetCashLimitEngine. The request type must stay
        ''' GetCashLimitEngineRequest, the same as on the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngine", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashLimitEngineResponse")>  _
        Function BeginGetCashLimitEngine(ByVal request As PelnoVik.RS_CashService.GetCashLimitEngineRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCashLimitEngineResponse. A ServiceFault, timeout or communication error for
        ''' the async call is thrown from here.
        ''' </summary>
        Function EndGetCashLimitEngine(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashLimitEngineResponse
        
        ''' <summary>
        ''' ClearPlacements is a Sub but declares a ReplyAction and is not one-way. The caller still
        ''' waits for an empty reply, and a ServiceFault still reaches it. There is no wrapper type
        ''' here, so the argument travels as an element named flag. Renaming the parameter renames
        ''' that element. What each value of flag selects is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/ClearPlacements", ReplyAction:="http://tempuri.org/ISysaVelService/ClearPlacementsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/ClearPlacementsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ClearPlacements(ByVal flag As Integer)
        
        ''' <summary>
        ''' flag comes before the callback and the state object. End for this operation is a Sub
        ''' because the blocking call returns nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/ClearPlacements", ReplyAction:="http://tempuri.org/ISysaVelService/ClearPlacementsResponse")>  _
        Function BeginClearPlacements(ByVal flag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Nothing is returned, but End must still be called: it is the only place a fault from the
        ''' async call is raised.
        ''' </summary>
        Sub EndClearPlacements(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Request-reply with no parameters, so nothing on the client side narrows what the call
        ''' affects. The caller waits for the empty reply, and faults surface here, or in the End
        ''' Sub below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoCshPositionTrn()
        
        ''' <summary>
        ''' Takes only the callback and the state object, matching the parameterless blocking Sub.
        ''' No arguments travel with the request, so the Action alone selects the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnResponse")>  _
        Function BeginDeleteAllFoCshPositionTrn(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' As with ClearPlacements, this End returns nothing but is where a fault from the async
        ''' call appears.
        ''' </summary>
        Sub EndDeleteAllFoCshPositionTrn(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The lowercase "get" is part of the operation name and of every Action string for this
        ''' operation. The pair below is named BegingetDataForRptCshPlacementSlip and
        ''' EndgetDataForRptCshPlacementSlip because Begin and End are matched to the operation by
        ''' the exact text after their prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest) As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse
        
        ''' <summary>
        ''' The derived operation name is getDataForRptCshPlacementSlip. It must equal the blocking
        ''' member's name and the last part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipResponse")>  _
        Function BegingetDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End name is "End" plus the operation name, lowercase "get" kept.
        ''' </summary>
        Function EndgetDataForRptCshPlacementSlip(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.getDataForRptCshPlacementSlipResponse
        
        ''' <summary>
        ''' Same naming rule as getDataForRptCshPlacementSlip: the lowercase "get" must stay in the
        ''' blocking, Begin and End names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHolding", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getDataForRptCshHolding(ByVal request As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest) As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse
        
        ''' <summary>
        ''' Derived operation name is getDataForRptCshHolding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHolding", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingResponse")>  _
        Function BegingetDataForRptCshHolding(ByVal request As PelnoVik.RS_CashService.getDataForRptCshHoldingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Matched to its Begin by the exact text after "End".
        ''' </summary>
        Function EndgetDataForRptCshHolding(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.getDataForRptCshHoldingResponse
        
        ''' <summary>
        ''' GetGlobalLimit exchanges GetGlobalLimitRequest for GetGlobalLimitResponse. Its Action,
        ''' ReplyAction and fault Action end in GetGlobalLimit, GetGlobalLimitResponse and
        ''' GetGlobalLimitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGlobalLimit", ReplyAction:="http://tempuri.org/ISysaVelService/GetGlobalLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGlobalLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalLimit(ByVal request As PelnoVik.RS_CashService.GetGlobalLimitRequest) As PelnoVik.RS_CashService.GetGlobalLimitResponse
        
        ''' <summary>
        ''' Derived operation name: GetGlobalLimit. If the parameters or the Action differ from the
        ''' blocking member's, the runtime cannot merge the two and the contract fails to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetGlobalLimit", ReplyAction:="http://tempuri.org/ISysaVelService/GetGlobalLimitResponse")>  _
        Function BeginGetGlobalLimit(ByVal request As PelnoVik.RS_CashService.GetGlobalLimitRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetGlobalLimitResponse, or throws the fault that ended the exchange.
        ''' </summary>
        Function EndGetGlobalLimit(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetGlobalLimitResponse
        
        ''' <summary>
        ''' GetRepoMaturityByPaymentEntity has the common shape. All of its input travels in
        ''' GetRepoMaturityByPaymentEntityRequest, and its result comes back in
        ''' GetRepoMaturityByPaymentEntityResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntity", ReplyAction:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest) As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityResponse
        
        ''' <summary>
        ''' Derived operation name: GetRepoMaturityByPaymentEntity. The state object comes back
        ''' unchanged as AsyncState on the returned IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntity", ReplyAction:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityResponse")>  _
        Function BeginGetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetRepoMaturityByPaymentEntityResponse. Members missing from the reply keep the
        ''' defaults set by that type's constructor.
        ''' </summary>
        Function EndGetRepoMaturityByPaymentEntity(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetRepoMaturityByPaymentEntityResponse
        
        ''' <summary>
        ''' Whatever CheckCashFlowExists reports comes back inside CheckCashFlowExistsResponse. It
        ''' is not returned as a bare value the way GetMaxPrintPage returns its Integer, so callers
        ''' read it from the wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExists", ReplyAction:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckCashFlowExists(ByVal request As PelnoVik.RS_CashService.CheckCashFlowExistsRequest) As PelnoVik.RS_CashService.CheckCashFlowExistsResponse
        
        ''' <summary>
        ''' Derived operation name: CheckCashFlowExists. The request type matches the blocking
        ''' member's, which the runtime requires in order to merge them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExists", ReplyAction:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsResponse")>  _
        Function BeginCheckCashFlowExists(ByVal request As PelnoVik.RS_CashService.CheckCashFlowExistsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns CheckCashFlowExistsResponse. If the check produced a ServiceFault, it is thrown
        ''' here instead.
        ''' </summary>
        Function EndCheckCashFlowExists(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.CheckCashFlowExistsResponse
        
        ''' <summary>
        ''' The underscore in GetAll_FoCshBankDetail is part of the operation name and of all three
        ''' Action strings. It has to be kept for the Action to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest) As PelnoVik.RS_CashService.GetAll_FoCshBankDetailResponse
        
        ''' <summary>
        ''' The Begin name keeps the underscore, so the derived operation name is
        ''' GetAll_FoCshBankDetail, equal to the blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailResponse")>  _
        Function BeginGetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.GetAll_FoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetAll_FoCshBankDetailResponse. The End name carries the same underscore as the
        ''' Begin name.
        ''' </summary>
        Function EndGetAll_FoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAll_FoCshBankDetailResponse
        
        ''' <summary>
        ''' Get_FoCshBankDetailByFund_Currency has two underscores, after "Get" and before
        ''' "Currency". Both appear in the method name and in all three Action strings, and both
        ''' must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_Currency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyResponse
        
        ''' <summary>
        ''' The Begin name keeps both underscores, so the derived operation name stays
        ''' Get_FoCshBankDetailByFund_Currency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_Currency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyResponse")>  _
        Function BeginGet_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns Get_FoCshBankDetailByFund_CurrencyResponse. The sibling operation ending in
        ''' _NonSelectedCurrency has a separate response type.
        ''' </summary>
        Function EndGet_FoCshBankDetailByFund_Currency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_CurrencyResponse
        
        ''' <summary>
        ''' The fault Action is one constant split across two lines. Joined, it is this operation's
        ''' Action followed by "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencySer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' The Begin name keeps both underscores, so the derived operation name is
        ''' Get_FoCshBankDetailByFund_NonSelectedCurrency, matching the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse")>  _
        Function BeginGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse. Faults for the async call
        ''' are thrown here.
        ''' </summary>
        Function EndGet_FoCshBankDetailByFund_NonSelectedCurrency(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse
        
        ''' <summary>
        ''' Update_FoCshBankDetail keeps the leading underscore after "Update" in the method name
        ''' and both Actions. The Begin and End names carry it as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest) As PelnoVik.RS_CashService.Update_FoCshBankDetailResponse
        
        ''' <summary>
        ''' The Begin name is "Begin" plus Update_FoCshBankDetail, underscore included, so the
        ''' derived name matches the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailResponse")>  _
        Function BeginUpdate_FoCshBankDetail(ByVal request As PelnoVik.RS_CashService.Update_FoCshBankDetailRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns Update_FoCshBankDetailResponse. A ServiceFault for the update is thrown from
        ''' this End on the async path.
        ''' </summary>
        Function EndUpdate_FoCshBankDetail(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.Update_FoCshBankDetailResponse
        
        ''' <summary>
        ''' GetCshFlowByIDDateFundNType is used as it stands in the method name and in all three
        ''' Action strings. Any change to that text must be made in every one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNType", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest) As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse
        
        ''' <summary>
        ''' Derived operation name: GetCshFlowByIDDateFundNType. The request type here must equal
        ''' the blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNType", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeResponse")>  _
        Function BeginGetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetCshFlowByIDDateFundNTypeResponse, the same type as the blocking call.
        ''' </summary>
        Function EndGetCshFlowByIDDateFundNType(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCshFlowByIDDateFundNTypeResponse
        
        ''' <summary>
        ''' GetFoCshTranByBreachID has the common shape. Its Actions end in GetFoCshTranByBreachID,
        ''' GetFoCshTranByBreachIDResponse and GetFoCshTranByBreachIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshTranByBreachID(ByVal request As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest) As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse
        
        ''' <summary>
        ''' Derived operation name: GetFoCshTranByBreachID. The callback receives the IAsyncResult
        ''' to pass to EndGetFoCshTranByBreachID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDResponse")>  _
        Function BeginGetFoCshTranByBreachID(ByVal request As PelnoVik.RS_CashService.GetFoCshTranByBreachIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshTranByBreachIDResponse, or throws the fault that ended the exchange.
        ''' </summary>
        Function EndGetFoCshTranByBreachID(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshTranByBreachIDResponse
        
        ''' <summary>
        ''' Request-reply update. The response wrapper comes back only after the service has
        ''' finished, and failures arrive as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest) As PelnoVik.RS_CashService.UpdateFoCshPositionTrnResponse
        
        ''' <summary>
        ''' If Begin returns normally, that only means the update has been sent. Its outcome,
        ''' including any ServiceFault, comes from EndUpdateFoCshPositionTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnResponse")>  _
        Function BeginUpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_CashService.UpdateFoCshPositionTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdateFoCshPositionTrnResponse. Skipping this End leaves any fault from the
        ''' update unobserved.
        ''' </summary>
        Function EndUpdateFoCshPositionTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateFoCshPositionTrnResponse
        
        ''' <summary>
        ''' GetFoCshPositionTrnTranApproval exchanges GetFoCshPositionTrnTranApprovalRequest for
        ''' GetFoCshPositionTrnTranApprovalResponse. A rename must move its three Action strings and
        ''' its Begin and End names together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApproval", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest) As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' Derived operation name: GetFoCshPositionTrnTranApproval. The Action and ReplyAction
        ''' repeat the blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApproval", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalResponse")>  _
        Function BeginGetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshPositionTrnTranApprovalResponse. A ServiceFault for the async call is
        ''' thrown here.
        ''' </summary>
        Function EndGetFoCshPositionTrnTranApproval(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' EditPlacementOmnibus is request-reply. The caller receives EditPlacementOmnibusResponse
        ''' after the service replies, or a ServiceFault if it fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibus", ReplyAction:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditPlacementOmnibus(ByVal request As PelnoVik.RS_CashService.EditPlacementOmnibusRequest) As PelnoVik.RS_CashService.EditPlacementOmnibusResponse
        
        ''' <summary>
        ''' Derived operation name: EditPlacementOmnibus. The request type must match the blocking
        ''' member's for the two to merge.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibus", ReplyAction:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusResponse")>  _
        Function BeginEditPlacementOmnibus(ByVal request As PelnoVik.RS_CashService.EditPlacementOmnibusRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns EditPlacementOmnibusResponse. If the caller does not call this End, the result
        ''' of the edit is never read.
        ''' </summary>
        Function EndEditPlacementOmnibus(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EditPlacementOmnibusResponse
        
        ''' <summary>
        ''' UploadCashPoolFund is a separate operation from GetCashPoolFund and has its own Action
        ''' and wrapper types. Its name shares only part of the text with that operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCashPoolFund(ByVal request As PelnoVik.RS_CashService.UploadCashPoolFundRequest) As PelnoVik.RS_CashService.UploadCashPoolFundResponse
        
        ''' <summary>
        ''' Derived operation name: UploadCashPoolFund. Only the request goes into the message. The
        ''' callback and state stay on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPoolFundResponse")>  _
        Function BeginUploadCashPoolFund(ByVal request As PelnoVik.RS_CashService.UploadCashPoolFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UploadCashPoolFundResponse. A ServiceFault for the upload is thrown here on the
        ''' async path.
        ''' </summary>
        Function EndUploadCashPoolFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadCashPoolFundResponse
        
        ''' <summary>
        ''' The fault Action is split over two lines only for length. The joined value is the Action
        ''' with "ServiceFaultFault" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest) As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse
        
        ''' <summary>
        ''' The Begin name keeps "Cby" exactly as it stands, so the derived name equals
        ''' GetAllPlacementExceptCbyFundGrpCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeResponse")>  _
        Function BeginGetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetAllPlacementExceptCbyFundGrpCodeResponse, the same type as the blocking call.
        ''' </summary>
        Function EndGetAllPlacementExceptCbyFundGrpCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetAllPlacementExceptCbyFundGrpCodeResponse
        
        ''' <summary>
        ''' GetFoCshBufferSetting and GetFoCshBufferSettingByFundCode, further down, are separate
        ''' operations. Their Actions share a prefix but are matched as whole strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBufferSetting(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest) As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse
        
        ''' <summary>
        ''' Derived operation name: GetFoCshBufferSetting. This Begin does not pair with the
        ''' ByFundCode variant, whose Begin has its own longer name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingResponse")>  _
        Function BeginGetFoCshBufferSetting(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshBufferSettingResponse. Missing reply members keep their constructed
        ''' defaults.
        ''' </summary>
        Function EndGetFoCshBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBufferSettingResponse
        
        ''' <summary>
        ''' Delete and update of buffer settings are request-reply. Each returns its own response
        ''' wrapper, and a ServiceFault reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBufferSetting(ByVal request As PelnoVik.RS_CashService.DeleteBufferSettingRequest) As PelnoVik.RS_CashService.DeleteBufferSettingResponse
        
        ''' <summary>
        ''' Derived operation name: DeleteBufferSetting. The delete is sent once Begin starts the
        ''' exchange, whether or not End is later called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/DeleteBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteBufferSettingResponse")>  _
        Function BeginDeleteBufferSetting(ByVal request As PelnoVik.RS_CashService.DeleteBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns DeleteBufferSettingResponse. A ServiceFault for the delete surfaces here.
        ''' </summary>
        Function EndDeleteBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.DeleteBufferSettingResponse
        
        ''' <summary>
        ''' UpdateBufferSetting has its own request and response wrappers, separate from
        ''' DeleteBufferSetting's, even though both act on buffer settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBufferSetting(ByVal request As PelnoVik.RS_CashService.UpdateBufferSettingRequest) As PelnoVik.RS_CashService.UpdateBufferSettingResponse
        
        ''' <summary>
        ''' Derived operation name: UpdateBufferSetting. The request type must stay
        ''' UpdateBufferSettingRequest to match the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UpdateBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateBufferSettingResponse")>  _
        Function BeginUpdateBufferSetting(ByVal request As PelnoVik.RS_CashService.UpdateBufferSettingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UpdateBufferSettingResponse. On the async path, this End is the only place a
        ''' failure of the update is raised.
        ''' </summary>
        Function EndUpdateBufferSetting(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UpdateBufferSettingResponse
        
        ''' <summary>
        ''' The fault Action here is split so that the whole text sits in the first piece and the
        ''' second piece adds nothing. The joined value is still the Action with "ServiceFaultFault"
        ''' appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest) As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse
        
        ''' <summary>
        ''' Derived operation name: GetFoCshBufferSettingByFundCode. The split fault constant on the
        ''' blocking member does not affect this pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeResponse")>  _
        Function BeginGetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns GetFoCshBufferSettingByFundCodeResponse, the same type as the blocking call.
        ''' </summary>
        Function EndGetFoCshBufferSettingByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetFoCshBufferSettingByFundCodeResponse
        
        ''' <summary>
        ''' UploadNorrotorCashFlow is used as it stands in the method name and in all three Action
        ''' strings. The request is sent as one message, and its size is limited by the binding's
        ''' message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlow", ReplyAction:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadNorrotorCashFlow(ByVal request As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest) As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse
        
        ''' <summary>
        ''' Derived operation name: UploadNorrotorCashFlow. The request type here matches the
        ''' blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlow", ReplyAction:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowResponse")>  _
        Function BeginUploadNorrotorCashFlow(ByVal request As PelnoVik.RS_CashService.UploadNorrotorCashFlowRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns UploadNorrotorCashFlowResponse. A ServiceFault for the upload is thrown here.
        ''' </summary>
        Function EndUploadNorrotorCashFlow(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.UploadNorrotorCashFlowResponse
        
        ''' <summary>
        ''' EmailPlacementSlip is request-reply. The caller waits for EmailPlacementSlipResponse,
        ''' and a ServiceFault from the service is thrown here, or from the End method when called
        ''' asynchronously.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/EmailPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CashService.ServiceFault), Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailPlacementSlip(ByVal request As PelnoVik.RS_CashService.EmailPlacementSlipRequest) As PelnoVik.RS_CashService.EmailPlacementSlipResponse
        
        ''' <summary>
        ''' Derived operation name: EmailPlacementSlip. Begin returns once the request is under way,
        ''' so the caller does not wait for the service while the reply is pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/EmailPlacementSlipResponse")>  _
        Function BeginEmailPlacementSlip(ByVal request As PelnoVik.RS_CashService.EmailPlacementSlipRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns EmailPlacementSlipResponse. This End is where the async caller learns whether
        ''' the service replied or raised a ServiceFault.
        ''' </summary>
        Function EndEmailPlacementSlip(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.EmailPlacementSlipResponse
        
    End Interface
    
End Namespace
