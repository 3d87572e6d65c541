Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_MatchingEngine
    
    ''' <summary>
    ''' Client contract for the matching engine. WCF finds the client endpoint through
    ''' ConfigurationName, so the contract attribute of the endpoint configuration must read
    ''' RS_MatchingEngine.IMatchingEngineService exactly. Renaming the interface or its namespace
    ''' does not affect that lookup, but changing this string does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_MatchingEngine.IMatchingEngineService")>  _
    Public Interface IMatchingEngineService
        
        ''' <summary>
        ''' Every operation below follows this pattern. The Action is the tempuri.org namespace, the
        ''' contract name and the operation name, and the ReplyAction adds Response. The fault
        ''' Action adds ServiceFaultFault, so ".../UpdateFoCTMPositionTrn" becomes
        ''' ".../UpdateFoCTMPositionTrnServiceFaultFault". The fault Name and Namespace must match
        ''' the detail element the service writes. If they differ, the caller gets a plain
        ''' FaultException instead of FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMPositionTrn", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoCTMPositionTrn(ByVal request As UpdateFoCTMPositionTrnRequest) As UpdateFoCTMPositionTrnResponse
        
        ''' <summary>
        ''' IsOneWay is not set here or on any operation below, so every call is request-reply. The
        ''' calling thread waits until the reply, a fault or the binding's send timeout arrives, and
        ''' a missed deadline surfaces as TimeoutException. GetFoCTMPositionTrnRequest is used by
        ''' this operation alone, so changing its members reshapes only this message and leaves the
        ''' other operations untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrn", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrn(ByVal request As GetFoCTMPositionTrnRequest) As GetFoCTMPositionTrnResponse
        
        ''' <summary>
        ''' The Action is given explicitly, so renaming the VB method leaves the Action header sent
        ''' for this call unchanged. The string, not the method name, is what must equal the service
        ''' side. A typo such as "ByNotMatched" would reach the service as an action it has no
        ''' operation for, and the call fails instead of running GetFoCTMPositionTrnByNotMatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByNotMatch", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByNotMatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByNotMatchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByNotMatch(ByVal request As GetFoCTMPositionTrnByNotMatchRequest) As GetFoCTMPositionTrnByNotMatchResponse
        
        ''' <summary>
        ''' This operation and GetFoCTMPositionTrnByMatchedTrade_Cycle further down differ in
        ''' "Match" versus "Matched" and in the "_Cycle" suffix. They have different Actions and
        ''' different request types, so neither can be sent in place of the other. When editing one
        ''' of them, check that the other's three strings were not touched by mistake.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchTrade", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchTradeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchTradeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByMatchTrade(ByVal request As GetFoCTMPositionTrnByMatchTradeRequest) As GetFoCTMPositionTrnByMatchTradeResponse
        
        ''' <summary>
        ''' Returns a response object, unlike DeleteFoCTMPositionTrnByUnMatched below, which returns
        ''' nothing. Callers of the two deletes therefore handle results differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByBrokerBIC", ReplyAction:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByBrokerBICResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByBrokerBICServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeleteFoCTMPositionTrnByBrokerBIC(ByVal request As DeleteFoCTMPositionTrnByBrokerBICRequest) As DeleteFoCTMPositionTrnByBrokerBICResponse
        
        ''' <summary>
        ''' Unlike the Function operations, this Sub takes bare parameters instead of a request
        ''' object. In the default wrapped style the names v_dtTradeDate and v_iCycle become element
        ''' names in the request body. Renaming them changes the message, and the service would not
        ''' read the values under the new names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByUnMatched", ReplyAction:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByUnMatchedResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMPositionTrnByUnMatchedServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub DeleteFoCTMPositionTrnByUnMatched(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
        
        ''' <summary>
        ''' This Action is split over two lines with "&amp; _". The joined string must read exactly
        ''' "...ByBIC_Date_CycleServiceFaultFault". A stray space or dropped character at the break
        ''' gives a different Action, and the fault no longer maps to ServiceFault. The same rule
        ''' holds for every split string below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBIC_Date_Cycle", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBIC_Date_CycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBIC_Date_CycleServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByBIC_Date_Cycle(ByVal request As GetFoCTMPositionTrnByBIC_Date_CycleRequest) As GetFoCTMPositionTrnByBIC_Date_CycleResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is applied per operation, not once for the contract. Removing it
        ''' from this declaration alone switches only GetFoCTMPositionTrnByCTMID back to
        ''' DataContractSerializer. That changes the element names and ordering expected for its
        ''' request and response, while every other operation keeps the XmlSerializer format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByCTMID", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByCTMIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByCTMIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByCTMID(ByVal request As GetFoCTMPositionTrnByCTMIDRequest) As GetFoCTMPositionTrnByCTMIDResponse
        
        ''' <summary>
        ''' Split Action and fault Action. "...ServiceF" joined with "aultFault" must give
        ''' "...MatchedTrade_CycleServiceFaultFault" exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchedTrade_Cycle", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchedTrade_CycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByMatchedTrade_CycleServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByMatchedTrade_Cycle(ByVal request As GetFoCTMPositionTrnByMatchedTrade_CycleRequest) As GetFoCTMPositionTrnByMatchedTrade_CycleResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split here. "..._AllR" joined with
        ''' "esponse" must give "...TradeDate_AllResponse", with no character lost at either break.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBrokerBIC_TradeDate_All", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMPositionTrnByBrokerBIC_TradeDate_All(ByVal request As GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest) As GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResponse
        
        ''' <summary>
        ''' A client-side TimeoutException says nothing about whether the service already applied
        ''' the update. Sending the same UpdateRefNumberRequest again after a timeout can therefore
        ''' apply it a second time. Any retry logic for this and the other Update, Insert and Delete
        ''' operations has to allow for that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdateRefNumber", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdateRefNumberResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdateRefNumberServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateRefNumber(ByVal request As UpdateRefNumberRequest) As UpdateRefNumberResponse
        
        ''' <summary>
        ''' XmlSerializer writes only public members that can be both read and written. A property
        ''' of GetStockLocalCodeByExtCodeRequest with only a getter is left out of the message with
        ''' no error, so a value added that way would never reach the service. The same holds for
        ''' properties of the response type on the way back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetStockLocalCodeByExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetStockLocalCodeByExtCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetStockLocalCodeByExtCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetStockLocalCodeByExtCode(ByVal request As GetStockLocalCodeByExtCodeRequest) As GetStockLocalCodeByExtCodeResponse
        
        ''' <summary>
        ''' Split fault Action. "...SourceTypeServiceFault" joined with "Fault" must give
        ''' "...SourceTypeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetExtCodeByLocalCodeAndSourceType", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetExtCodeByLocalCodeAndSourceTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetExtCodeByLocalCodeAndSourceTypeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetExtCodeByLocalCodeAndSourceType(ByVal request As GetExtCodeByLocalCodeAndSourceTypeRequest) As GetExtCodeByLocalCodeAndSourceTypeResponse
        
        ''' <summary>
        ''' The reply must fit within the client binding's maxReceivedMessageSize. If
        ''' GetFoCTMMapStockPdfResponse comes back larger, the call fails with a
        ''' CommunicationException (a QuotaExceededException inside) rather than delivering a
        ''' truncated result. Raising that limit in configuration is the only client-side remedy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockPdf", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapStockPdf(ByVal request As GetFoCTMMapStockPdfRequest) As GetFoCTMMapStockPdfResponse
        
        ''' <summary>
        ''' Catching FaultException(Of ServiceFault) from this call leaves the channel usable, so
        ''' the same client can go on to the next operation. Other CommunicationException errors
        ''' fault the channel. After those the channel has to be aborted and a new one created
        ''' before calling again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByExtCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByExtCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapStockByExtCode(ByVal request As GetFoCTMMapStockByExtCodeRequest) As GetFoCTMMapStockByExtCodeResponse
        
        ''' <summary>
        ''' Operation names must be unique within a contract. Adding another
        ''' GetFoCTMMapStockBySourceType overload with a different request type would fail when the
        ''' contract description is built, unless OperationContract Name is set to something
        ''' distinct. The overload would also need its own Action string, or the two would collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockBySourceType", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockBySourceTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockBySourceTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapStockBySourceType(ByVal request As GetFoCTMMapStockBySourceTypeRequest) As GetFoCTMMapStockBySourceTypeResponse
        
        ''' <summary>
        ''' The fault Namespace is the default data contract namespace for a CLR namespace named
        ''' RiskkSvc, which is unrelated to the tempuri.org prefix of the Actions. The two must not
        ''' be brought into line with each other. Each has to match its own counterpart on the
        ''' service, and changing either breaks a different part of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByLocalCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByLocalCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapStockByLocalCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapStockByLocalCode(ByVal request As GetFoCTMMapStockByLocalCodeRequest) As GetFoCTMMapStockByLocalCodeResponse
        
        ''' <summary>
        ''' No TransactionFlow attribute appears on this or any other operation, so each call is its
        ''' own unit on the service. If a caller runs UpdateFoCTMMapStockPdf and then another
        ''' operation that fails, the update is not undone by that later failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapStockPdf", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapStockPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapStockPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoCTMMapStockPdf(ByVal request As UpdateFoCTMMapStockPdfRequest) As UpdateFoCTMMapStockPdfResponse
        
        ''' <summary>
        ''' Deleting with DeleteFoCTMMapStockByExtCode and then adding with InsertFoCTMMapStock
        ''' takes two separate messages. If the insert faults after the delete succeeded, the delete
        ''' stays done. A caller using that sequence must be ready to recover from the state in
        ''' between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMMapStockByExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMMapStockByExtCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/DeleteFoCTMMapStockByExtCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeleteFoCTMMapStockByExtCode(ByVal request As DeleteFoCTMMapStockByExtCodeRequest) As DeleteFoCTMMapStockByExtCodeResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException. In a VB Try block, the
        ''' Catch for the typed fault must come before any Catch for plain FaultException or
        ''' CommunicationException, or the broader clause takes it first. The ServiceFault itself is
        ''' in the Detail property, read by XmlSerializer because SupportFaults is True.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/InsertFoCTMMapStock", ReplyAction:="http://tempuri.org/IMatchingEngineService/InsertFoCTMMapStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/InsertFoCTMMapStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function InsertFoCTMMapStock(ByVal request As InsertFoCTMMapStockRequest) As InsertFoCTMMapStockResponse
        
        ''' <summary>
        ''' ServiceContractAttribute sets no Namespace, which is why every Action here starts with
        ''' tempuri.org. Setting one later would leave these explicit Action, ReplyAction and fault
        ''' Action strings as they are. Each would then have to be edited by hand to keep matching
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetNorrotorCashMappingCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetNorrotorCashMappingCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetNorrotorCashMappingCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetNorrotorCashMappingCode(ByVal request As GetNorrotorCashMappingCodeRequest) As GetNorrotorCashMappingCodeResponse
        
        ''' <summary>
        ''' The position of a declaration in this interface has no effect on the wire. Moving
        ''' GetFundLocalCodeByExtCode elsewhere changes nothing. Changing its Action, ReplyAction or
        ''' fault strings, or the members of its request and response types, does change what is
        ''' sent and received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFundLocalCodeByExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFundLocalCodeByExtCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFundLocalCodeByExtCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFundLocalCodeByExtCode(ByVal request As GetFundLocalCodeByExtCodeRequest) As GetFundLocalCodeByExtCodeResponse
        
        ''' <summary>
        ''' Only the synchronous form is declared, so the caller's thread waits for the whole round
        ''' trip of GetFoCTMMapFundPdf. A caller that must stay responsive has to run the call on
        ''' another thread itself, because the contract offers no asynchronous pair for this Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdf", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapFundPdf(ByVal request As GetFoCTMMapFundPdfRequest) As GetFoCTMMapFundPdfResponse
        
        ''' <summary>
        ''' Option Strict On at the top makes the request parameter strictly typed. Passing the
        ''' request of another operation, for example a GetFoCTMMapStockByExtCodeRequest, is a
        ''' compile error, not a runtime surprise. The Fund and Stock lookups by ExtCode therefore
        ''' cannot be mixed up at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByExtCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByExtCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapFundPdfByExtCode(ByVal request As GetFoCTMMapFundPdfByExtCodeRequest) As GetFoCTMMapFundPdfByExtCodeResponse
        
        ''' <summary>
        ''' The fault Name and Namespace are the same on every operation. One Catch for
        ''' FaultException(Of ServiceFault) around several calls, including UpdateFoCTMMapFundPdf,
        ''' handles faults from any of them. The caller can tell which call failed only by where the
        ''' exception was raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapFundPdf", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapFundPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdateFoCTMMapFundPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoCTMMapFundPdf(ByVal request As UpdateFoCTMMapFundPdfRequest) As UpdateFoCTMMapFundPdfResponse
        
        ''' <summary>
        ''' This declaration differs from GetFoCTMMapStockByLocalCode only in the Fund and Pdf parts
        ''' of each string. When one declaration is copied to make another, the Action, ReplyAction
        ''' and fault Action must all be changed. Otherwise two operations share an Action and
        ''' cannot be told apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByLocalCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByLocalCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfByLocalCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapFundPdfByLocalCode(ByVal request As GetFoCTMMapFundPdfByLocalCodeRequest) As GetFoCTMMapFundPdfByLocalCodeResponse
        
        ''' <summary>
        ''' A single request object carries the upload. Whatever it holds travels in one message, so
        ''' the binding's message size limits apply to the whole upload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UploadFoCTMMapFundandStock", ReplyAction:="http://tempuri.org/IMatchingEngineService/UploadFoCTMMapFundandStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UploadFoCTMMapFundandStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UploadFoCTMMapFundandStock(ByVal request As UploadFoCTMMapFundandStockRequest) As UploadFoCTMMapFundandStockResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split. The joined ReplyAction must end in
        ''' "_LocalCodeResponse", and the joined fault Action must end in
        ''' "_LocalCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_LocalCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_LocalCodeRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_LocalCodeSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapFundPdfBySourceType_LocalCode(ByVal request As GetFoCTMMapFundPdfBySourceType_LocalCodeRequest) As GetFoCTMMapFundPdfBySourceType_LocalCodeResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split. The joined ReplyAction must end in
        ''' "_ExtCodeResponse", and the joined fault Action must end in "_ExtCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_ExtCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_ExtCodeRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetFoCTMMapFundPdfBySourceType_ExtCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCTMMapFundPdfBySourceType_ExtCode(ByVal request As GetFoCTMMapFundPdfBySourceType_ExtCodeRequest) As GetFoCTMMapFundPdfBySourceType_ExtCodeResponse
        
        ''' <summary>
        ''' XmlSerializer ignores XML elements it does not recognise. If the body of the reply uses
        ''' element names that do not match the GetPortHoldingMatchByCPResponse type, the call still
        ''' succeeds, with no fault raised. The unmatched members are simply left at their defaults,
        ''' such as Nothing or 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetPortHoldingMatchByCP", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetPortHoldingMatchByCPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetPortHoldingMatchByCPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetPortHoldingMatchByCP(ByVal request As GetPortHoldingMatchByCPRequest) As GetPortHoldingMatchByCPResponse
        
        ''' <summary>
        ''' Takes no argument and returns nothing, so the caller has no way to narrow what the
        ''' service acts on. Because the call is request-reply, a failure on the service still comes
        ''' back as FaultException(Of ServiceFault) rather than being lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/DeleteAllExtRec", ReplyAction:="http://tempuri.org/IMatchingEngineService/DeleteAllExtRecResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/DeleteAllExtRecServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub DeleteAllExtRec()
        
        ''' <summary>
        ''' Nothing in the contract ties UpdatePHMExtRec to DeleteAllExtRec above. A caller that
        ''' clears with DeleteAllExtRec and then writes with UpdatePHMExtRec makes two separate
        ''' calls. A failure between them leaves the cleared state in place, with no automatic
        ''' rollback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMExtRec", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdatePHMExtRecResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMExtRecServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePHMExtRec(ByVal request As UpdatePHMExtRecRequest) As UpdatePHMExtRecResponse
        
        ''' <summary>
        ''' Reading with GetPHMSettLegByCPCode and later writing with UpdatePHMSettLeg are two
        ''' calls, and the contract holds no lock between them. Another client can change the same
        ''' data after it is read here and before the update is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetPHMSettLegByCPCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetPHMSettLegByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetPHMSettLegByCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetPHMSettLegByCPCode(ByVal request As GetPHMSettLegByCPCodeRequest) As GetPHMSettLegByCPCodeResponse
        
        ''' <summary>
        ''' If an earlier communication error has faulted the channel, this call throws
        ''' CommunicationObjectFaultedException before anything is sent. An exception of that kind
        ''' means UpdatePHMSettLeg never reached the service. This is unlike a timeout, which leaves
        ''' that question open.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMSettLeg", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdatePHMSettLegResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMSettLegServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePHMSettLeg(ByVal request As UpdatePHMSettLegRequest) As UpdatePHMSettLegResponse
        
        ''' <summary>
        ''' A caller of UpdatePHMTrn can meet three kinds of failure: FaultException(Of
        ''' ServiceFault) when the service reports a ServiceFault, TimeoutException when no reply
        ''' arrives in time, and CommunicationException for transport failures. Only the first
        ''' proves that the service received and answered the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMTrn", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdatePHMTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePHMTrn(ByVal request As UpdatePHMTrnRequest) As UpdatePHMTrnResponse
        
        ''' <summary>
        ''' Like DeleteAllExtRec, this has no parameters and no result. The service alone decides
        ''' the scope, and completion without an exception is the only confirmation the caller gets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/DeleteAll", ReplyAction:="http://tempuri.org/IMatchingEngineService/DeleteAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/DeleteAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub DeleteAll()
        
        ''' <summary>
        ''' With XmlSerializer, a value-type member of the response that is missing from the XML
        ''' keeps its default, for example 0 or False. A missing value then cannot be told apart
        ''' from a real 0 unless the response type carries a matching Specified member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetDataByCPCode", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetDataByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetDataByCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetDataByCPCode(ByVal request As GetDataByCPCodeRequest) As GetDataByCPCodeResponse
        
        ''' <summary>
        ''' Size limits apply on the sending side too. The service binding's maxReceivedMessageSize
        ''' caps how large an UpdatePHMExcelColRequest may be. An oversized request is rejected
        ''' before the operation runs, and the client sees a communication error rather than a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMExcelCol", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdatePHMExcelColResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdatePHMExcelColServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePHMExcelCol(ByVal request As UpdatePHMExcelColRequest) As UpdatePHMExcelColResponse
        
        ''' <summary>
        ''' The first call of an XmlSerializer-formatted operation in a process builds the
        ''' serializers for its request and response types. That first call takes noticeably longer
        ''' than later calls of the same operation, which should be allowed for when setting the
        ''' send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetPHMExcelCol", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetPHMExcelColResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetPHMExcelColServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetPHMExcelCol(ByVal request As GetPHMExcelColRequest) As GetPHMExcelColResponse
        
        ''' <summary>
        ''' Large string or array members in GetPHMTableResponse must also fit within the binding's
        ''' reader quotas, such as maxStringContentLength and maxArrayLength. Exceeding any of them
        ''' fails the call even when the whole message is under maxReceivedMessageSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetPHMTable", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetPHMTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetPHMTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetPHMTable(ByVal request As GetPHMTableRequest) As GetPHMTableResponse
        
        ''' <summary>
        ''' The Action is compared ordinally, case included, so "GetMapDataBySourceId" would be a
        ''' different action from the "BySourceID" written here. Keep the capitalisation exactly as
        ''' the service declares it, in this string and in the ReplyAction and fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetMapDataBySourceID", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetMapDataBySourceIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetMapDataBySourceIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetMapDataBySourceID(ByVal request As GetMapDataBySourceIDRequest) As GetMapDataBySourceIDResponse
        
        ''' <summary>
        ''' This call is request-reply, so a caller that issues GetMapDataBySourceID only after
        ''' UpdateUploadMap returns sends the two in order. Calls started from different threads or
        ''' channels at once have no such ordering.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/UpdateUploadMap", ReplyAction:="http://tempuri.org/IMatchingEngineService/UpdateUploadMapResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/UpdateUploadMapServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateUploadMap(ByVal request As UpdateUploadMapRequest) As UpdateUploadMapResponse
        
        ''' <summary>
        ''' A new operation needs its own OperationContract, FaultContract and XmlSerializerFormat
        ''' attributes, following the pattern of this declaration. Without the FaultContract, a
        ''' ServiceFault from that operation arrives only as a plain FaultException. Without
        ''' SupportFaults True, its detail would be read by DataContractSerializer instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/GetSourceIDTable", ReplyAction:="http://tempuri.org/IMatchingEngineService/GetSourceIDTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/GetSourceIDTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSourceIDTable(ByVal request As GetSourceIDTableRequest) As GetSourceIDTableResponse
        
        ''' <summary>
        ''' The report comes back inside the response object. Like every Function here, a failure
        ''' arrives as FaultException(Of ServiceFault) instead of an empty or partial response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMatchingEngineService/CTMMatchedTradeReport", ReplyAction:="http://tempuri.org/IMatchingEngineService/CTMMatchedTradeReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMatchingEngineService/CTMMatchedTradeReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function CTMMatchedTradeReport(ByVal request As CTMMatchedTradeReportRequest) As CTMMatchedTradeReportResponse
        
    End Interface
    
End Namespace
