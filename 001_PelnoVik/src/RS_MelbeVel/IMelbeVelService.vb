' Declares the client-side WCF contract through which the program makes SOAP calls to one remote
' service. A caller gets a channel or proxy typed as IMelbeVelService and passes either one
' request object or a few plain values. WCF serializes the call with XmlSerializer, stamps the
' operation's Action string on it and waits for the reply. The service routes the call by that
' Action. Its reply is read back into a response object or a primitive, and a declared
' ServiceFault arrives as FaultException(Of ServiceFault). The interface holds no state and
' imposes no order of calls.
Namespace RS_MelbeVel
    
    ''' <summary>
    ''' Client-side view of the stock service contract; each member maps to one SOAP operation.
    ''' ConfigurationName, "RS_MelbeVel.IMelbeVelService", is the name an endpoint's contract
    ''' attribute in the application configuration has to use, not the CLR name of this interface.
    ''' Moving this interface to another namespace leaves endpoints working, but editing
    ''' ConfigurationName breaks every endpoint that names it. Every member is synchronous and none
    ''' is marked IsOneWay, so each call, Subs included, holds the calling thread until the reply, a
    ''' fault or the binding's SendTimeout. After a TimeoutException or CommunicationException the
    ''' channel is Faulted and has to be aborted rather than closed, because Close on a faulted
    ''' channel throws. Updating the service reference rewrites this file, so contract changes are
    ''' made on the service first and then pulled in here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_MelbeVel.IMelbeVelService")>  _
    Public Interface IMelbeVelService
        
        ''' <summary>
        ''' Joined, the reply action ends in GetFoEqtPositionTrn_CTM_Broker_Date_CycleResponse
        ''' ("...CycleRespo" plus "nse"), and the fault action ends in
        ''' ...Date_CycleServiceFaultFault. Attribute arguments must be constant expressions. These
        ''' pieces can therefore only be literals joined with &amp;, never variables or
        ''' configuration values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_Date_Cycle", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_Date_CycleRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_Date_CycleServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrn_CTM_Broker_Date_Cycle(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleResponse
        
        ''' <summary>
        ''' The action itself is split too: "...TradeDate_Stock" plus "Code" gives
        ''' ...TradeDate_StockCode, and the reply becomes ...StockCodeResponse. The service picks
        ''' the operation from the Action header. A character lost while rewrapping these lines
        ''' makes calls fail to dispatch, even though the method still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_TradeDate_Stock"& _ 
            "Code", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeResponse
        
        ''' <summary>
        ''' One of the few operations that takes plain values instead of a request object.
        ''' OperationContract sets no Name, so the request wrapper element is named after the method
        ''' and holds an element named v_dtTradeDate. Renaming either one changes the XML the
        ''' service expects. The Date is written as an xs:dateTime, time of day included. The Double
        ''' is read from the GetCurrentPurchaseLevelResult element of the reply wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCurrentPurchaseLevel", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCurrentPurchaseLevelResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCurrentPurchaseLevelServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentPurchaseLevel(ByVal v_dtTradeDate As Date) As Double
        
        ''' <summary>
        ''' Takes no arguments, so the request body is an empty GetCurrentThresholdTierAmt wrapper.
        ''' The returned Double depends only on state held by the service. The fault action joins to
        ''' ...GetCurrentThresholdTierAmtServiceFaultFault ("...ServiceFault" plus "Fault"). That is
        ''' the same rule as its neighbours: the Action followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCurrentThresholdTierAmt", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCurrentThresholdTierAmtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCurrentThresholdTierAmtServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentThresholdTierAmt() As Double
        
        ''' <summary>
        ''' Paired by name with UpdateEqtPositionMst_Broker below. This name and action read
        ''' GetFoEqt..., while the update's have no Fo after Update. Each action string has to be
        ''' kept exactly as spelled; making the names consistent would change what goes on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionMst_BrokerByStartFlag", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionMst_BrokerByStartFlagResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionMst_BrokerByStartFlagServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionMst_BrokerByStartFlag(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagResponse
        
        ''' <summary>
        ''' Returns a response object rather than a Boolean, so any outcome the service reports
        ''' besides a fault comes back inside UpdateEqtPositionMst_BrokerResponse. A reported
        ''' failure arrives as FaultException(Of ServiceFault). That type derives from
        ''' FaultException, which derives from CommunicationException. Catch blocks therefore have
        ''' to list the generic fault first, or the broader types swallow it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateEqtPositionMst_Broker", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateEqtPositionMst_BrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateEqtPositionMst_BrokerServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEqtPositionMst_Broker(ByVal request As PelnoVik.RS_MelbeVel.UpdateEqtPositionMst_BrokerRequest) As PelnoVik.RS_MelbeVel.UpdateEqtPositionMst_BrokerResponse
        
        ''' <summary>
        ''' The fault action splits as "...StockCodeServiceFaultFaul" plus "t". Name "ServiceFault"
        ''' and the RiskkSvc namespace given here must equal the fault detail element the service
        ''' writes. If they differ, the client cannot map the detail to ServiceFault and raises a
        ''' non-generic FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBrokerViewByStockCode", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBrokerViewByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBrokerViewByStockCodeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBrokerViewByStockCode(ByVal request As PelnoVik.RS_MelbeVel.GetBrokerViewByStockCodeRequest) As PelnoVik.RS_MelbeVel.GetBrokerViewByStockCodeResponse
        
        ''' <summary>
        ''' With SupportFaults:=True, the ServiceFault detail is read with XmlSerializer, the same
        ''' serializer used for the messages. Without it, WCF would read fault details with
        ''' DataContractSerializer. The flag has to stay in step with how the service writes its
        ''' faults, or the detail cannot be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/AutoPopulate_BrokerHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/AutoPopulate_BrokerHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/AutoPopulate_BrokerHoldingServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoPopulate_BrokerHolding(ByVal request As PelnoVik.RS_MelbeVel.AutoPopulate_BrokerHoldingRequest) As PelnoVik.RS_MelbeVel.AutoPopulate_BrokerHoldingResponse
        
        ''' <summary>
        ''' A ServiceFault reply does not fault the channel, unlike the timeout and communication
        ''' errors covered above. After catching FaultException(Of ServiceFault) from this or
        ''' another operation, the same client can go on making calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMelbeVelOrderByFund_View", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMelbeVelOrderByFund_ViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMelbeVelOrderByFund_ViewServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMelbeVelOrderByFund_View(ByVal request As PelnoVik.RS_MelbeVel.GetMelbeVelOrderByFund_ViewRequest) As PelnoVik.RS_MelbeVel.GetMelbeVelOrderByFund_ViewResponse
        
        ''' <summary>
        ''' The Multi and Single stock price reads, at this operation and the next, are separate
        ''' SOAP operations with their own actions. Each method accepts only its own request type,
        ''' so passing one's request to the other does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMultiStockPriceSingleFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMultiStockPriceSingleFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMultiStockPriceSingleFundServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiStockPriceSingleFund(ByVal request As PelnoVik.RS_MelbeVel.GetMultiStockPriceSingleFundRequest) As PelnoVik.RS_MelbeVel.GetMultiStockPriceSingleFundResponse
        
        ''' <summary>
        ''' Differs from GetMultiStockPriceSingleFund only in the word Single. Action values must be
        ''' unique within a contract, and WCF throws when it builds the channel factory if two
        ''' operations share one. A copied attribute block therefore needs the name changed in all
        ''' three strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSingleStockPriceSingleFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSingleStockPriceSingleFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSingleStockPriceSingleFundServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSingleStockPriceSingleFund(ByVal request As PelnoVik.RS_MelbeVel.GetSingleStockPriceSingleFundRequest) As PelnoVik.RS_MelbeVel.GetSingleStockPriceSingleFundResponse
        
        ''' <summary>
        ''' Here the fault action fits on one line and needs no joining: GetPriceAlertView followed
        ''' by ServiceFaultFault. Where a string is broken elsewhere, the split point is only
        ''' layout. The joined text is what counts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPriceAlertView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPriceAlertViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPriceAlertViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceAlertView(ByVal request As PelnoVik.RS_MelbeVel.GetPriceAlertViewRequest) As PelnoVik.RS_MelbeVel.GetPriceAlertViewResponse
        
        ''' <summary>
        ''' Joined, the reply action ends in GetFoEqtPriceAlertCalsavoByUserByStockResponse. It is split
        ''' mid-word and must stay exactly that when edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUserByStock", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUserByStockRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUserByStockService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPriceAlertCalsavoByUserByStock(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockResponse
        
        ''' <summary>
        ''' The sibling of the operation above, without ByStock in its name. Its reply joins to
        ''' ...CalsavoByUserResponse, and its fault action to ...CalsavoByUserServiceFaultFault
        ''' ("...Faul" plus "t").
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUser", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPriceAlertCalsavoByUserServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPriceAlertCalsavoByUser(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserResponse
        
        ''' <summary>
        ''' The call is request-reply, so the caller learns the outcome only from the returned
        ''' response object or from a ServiceFault. If the reply times out, the update may or may
        ''' not have been applied on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPriceAlertCalsavo", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPriceAlertCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPriceAlertCalsavoServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtPriceAlertCalsavo(ByVal request As PelnoVik.RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoRequest) As PelnoVik.RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoResponse
        
        ''' <summary>
        ''' Spelled GetManualByEventID, with a capital B. The next two are GetManualbyExDate and
        ''' GetManualbyUploadDate, with a lowercase by. Action matching is an exact string
        ''' comparison, so each string has to keep the casing the service uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetManualByEventID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetManualByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetManualByEventIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetManualByEventID(ByVal request As PelnoVik.RS_MelbeVel.GetManualByEventIDRequest) As PelnoVik.RS_MelbeVel.GetManualByEventIDResponse
        
        ''' <summary>
        ''' The reply action is GetManualbyExDateResponse and the fault action
        ''' GetManualbyExDateServiceFaultFault, both with the lowercase by. The method name and the
        ''' strings are kept identical in spelling, so a mismatch shows up plainly when the
        ''' reference is regenerated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetManualbyExDate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetManualbyExDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetManualbyExDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetManualbyExDate(ByVal request As PelnoVik.RS_MelbeVel.GetManualbyExDateRequest) As PelnoVik.RS_MelbeVel.GetManualbyExDateResponse
        
        ''' <summary>
        ''' Same shape as the ExDate lookup above: one request object in, one response object out.
        ''' Any inputs this lookup needs travel inside GetManualbyUploadDateRequest. Adding a
        ''' criterion therefore means changing that type, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetManualbyUploadDate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetManualbyUploadDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetManualbyUploadDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetManualbyUploadDate(ByVal request As PelnoVik.RS_MelbeVel.GetManualbyUploadDateRequest) As PelnoVik.RS_MelbeVel.GetManualbyUploadDateResponse
        
        ''' <summary>
        ''' The only operation here whose name starts UpdateBoEqt rather than UpdateFoEqt, and the
        ''' Action string spells it the same way. Its fault action is split as
        ''' "...ManualTrnServiceFau" plus "ltFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateBoEqtEvtDeclareManualTrn", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateBoEqtEvtDeclareManualTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateBoEqtEvtDeclareManualTrnServiceFau"& _ 
            "ltFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoEqtEvtDeclareManualTrn(ByVal request As PelnoVik.RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnRequest) As PelnoVik.RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnResponse
        
        ''' <summary>
        ''' The joined fault action is "...ByEvtIDServiceFaultFau" plus "lt", giving
        ''' ...ByEvtIDServiceFaultFault. This method is named with EvtID, while the lookup above
        ''' uses EventID. Each string follows its own method name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteManualEventByEvtID", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteManualEventByEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteManualEventByEvtIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteManualEventByEvtID(ByVal request As PelnoVik.RS_MelbeVel.DeleteManualEventByEvtIDRequest) As PelnoVik.RS_MelbeVel.DeleteManualEventByEvtIDResponse
        
        ''' <summary>
        ''' A Sub taking a plain Date. The request wrapper element is ClearOutdatedManualEvent,
        ''' named after the method, and it holds a v_ExDate element. Renaming the method or the
        ''' parameter changes the XML the service receives. The call still waits for a
        ''' ClearOutdatedManualEventResponse reply, which carries no value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/ClearOutdatedManualEvent", ReplyAction:="http://tempuri.org/IMelbeVelService/ClearOutdatedManualEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/ClearOutdatedManualEventServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ClearOutdatedManualEvent(ByVal v_ExDate As Date)
        
        ''' <summary>
        ''' ImportManualEventDecRequest is passed ByVal, but it is a reference to the caller's
        ''' object. WCF serializes it when the call is made, so changing the object after the call
        ''' returns has no effect on what the service received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/ImportManualEventDec", ReplyAction:="http://tempuri.org/IMelbeVelService/ImportManualEventDecResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/ImportManualEventDecServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportManualEventDec(ByVal request As PelnoVik.RS_MelbeVel.ImportManualEventDecRequest) As PelnoVik.RS_MelbeVel.ImportManualEventDecResponse
        
        ''' <summary>
        ''' The fault action joins "...TranApprovalServic" plus "eFaultFault". As with the other
        ''' request-object operations, the signature fixes only the request and response types.
        ''' Whatever criteria select the records are carried inside those types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnForTranApproval", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnForTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnForTranApprovalServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnForTranApproval(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalResponse
        
        ''' <summary>
        ''' The export comes back in a single response message. The client binding limits received
        ''' messages to MaxReceivedMessageSize, 65536 bytes by default. A large export therefore
        ''' fails on the client with a quota error unless the endpoint's binding raises that limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBloombergExport", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBloombergExportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBloombergExportServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBloombergExport(ByVal request As PelnoVik.RS_MelbeVel.GetBloombergExportRequest) As PelnoVik.RS_MelbeVel.GetBloombergExportResponse
        
        ''' <summary>
        ''' HstByqStkTrnID differs from GetFoEqtPositionTrnByqStkTrnID further down only by Hst. The
        ''' lowercase q is part of both names and all their action strings, and it has to stay as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByqStkTrnID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByqStkTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByqStkTrnIDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnHstByqStkTrnID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDResponse
        
        ''' <summary>
        ''' The action is split mid-word: "...OmnibusFund" plus "GrpCode". The reply is
        ''' "...OmnibusFundGrpCo" plus "deResponse". This is the Hst counterpart of
        ''' GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode. Two operations may not share an
        ''' Action, so dropping Hst from any string here would make channel creation throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFund"& _ 
            "GrpCode", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCo"& _ 
            "deResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCo"& _ 
            "deServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeResponse
        
        ''' <summary>
        ''' The fault action joins "...PositionTrnHstServiceFaultFau" plus "lt". If the reply is
        ''' lost after the service commits, the caller still sees a timeout. Calling again may then
        ''' apply the same update twice unless the request data or the service prevents it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnHst", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnHstServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtPositionTrnHst(ByVal request As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnHstRequest) As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnHstResponse
        
        ''' <summary>
        ''' A parameterless Function returning Boolean. The reply wrapper
        ''' GenerateStrategyOrderResponse carries a GenerateStrategyOrderResult element, which
        ''' becomes this value. What gets generated is decided entirely by the service, since
        ''' nothing is passed to narrow it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenerateStrategyOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/GenerateStrategyOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenerateStrategyOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateStrategyOrder() As Boolean
        
        ''' <summary>
        ''' Unlike GenerateStrategyOrder, this generator takes a request object and returns a
        ''' response object rather than a Boolean. Its outcome is read from
        ''' GenerateAdhocSellOrderResponse. Its buy counterpart, GenerateAdhocBuyOrder, comes
        ''' further down with its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenerateAdhocSellOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/GenerateAdhocSellOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenerateAdhocSellOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateAdhocSellOrder(ByVal request As PelnoVik.RS_MelbeVel.GenerateAdhocSellOrderRequest) As PelnoVik.RS_MelbeVel.GenerateAdhocSellOrderResponse
        
        ''' <summary>
        ''' The fault action joins "...CashAvailableServiceFault" plus "Fault". The Gen prefix here,
        ''' where other operations use Generate, is part of the action string and must be kept as
        ''' is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenFundListWithCashAvailable", ReplyAction:="http://tempuri.org/IMelbeVelService/GenFundListWithCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenFundListWithCashAvailableServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenFundListWithCashAvailable(ByVal request As PelnoVik.RS_MelbeVel.GenFundListWithCashAvailableRequest) As PelnoVik.RS_MelbeVel.GenFundListWithCashAvailableResponse
        
        ''' <summary>
        ''' The pool variants GetPoolFundCashAvailable, GetPoolFundCashAvailableListing and
        ''' GetPoolFundCashAvailableListing_Sell are separate operations with separate actions, not
        ''' overloads of this one. A WCF contract cannot overload operation names unless each
        ''' overload has a distinct Name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundCashAvailable", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundCashAvailableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCashAvailable(ByVal request As PelnoVik.RS_MelbeVel.GetFundCashAvailableRequest) As PelnoVik.RS_MelbeVel.GetFundCashAvailableResponse
        
        ''' <summary>
        ''' A single-line fault action: GetPoolOrderSummary followed by ServiceFaultFault. Its
        ''' response type belongs to this operation alone. Results from another summary or view
        ''' cannot be passed in its place without copying values across.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolOrderSummary", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolOrderSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolOrderSummaryServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolOrderSummary(ByVal request As PelnoVik.RS_MelbeVel.GetPoolOrderSummaryRequest) As PelnoVik.RS_MelbeVel.GetPoolOrderSummaryResponse
        
        ''' <summary>
        ''' The fault action joins "...WithdrawalOrdersServiceFault" plus "Fault". Full and partial
        ''' withdrawal generation are two operations, this one and GeneratePartialWithdrawalOrders
        ''' below. Each has its own request type, so passing the wrong one does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenerateFullWithdrawalOrders", ReplyAction:="http://tempuri.org/IMelbeVelService/GenerateFullWithdrawalOrdersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenerateFullWithdrawalOrdersServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateFullWithdrawalOrders(ByVal request As PelnoVik.RS_MelbeVel.GenerateFullWithdrawalOrdersRequest) As PelnoVik.RS_MelbeVel.GenerateFullWithdrawalOrdersResponse
        
        ''' <summary>
        ''' Replies are buffered before the call returns, which is WCF's default transfer mode. The
        ''' caller therefore gets either the whole GetMstEqtHoldingByFundResponse or an exception,
        ''' never a partly read result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMstEqtHoldingByFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMstEqtHoldingByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMstEqtHoldingByFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstEqtHoldingByFund(ByVal request As PelnoVik.RS_MelbeVel.GetMstEqtHoldingByFundRequest) As PelnoVik.RS_MelbeVel.GetMstEqtHoldingByFundResponse
        
        ''' <summary>
        ''' The fault action joins "...PartialWithdrawalOrdersServiceFa" plus "ultFault". Its
        ''' strings run parallel to GenerateFullWithdrawalOrders above and differ only in Partial
        ''' versus Full.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GeneratePartialWithdrawalOrders", ReplyAction:="http://tempuri.org/IMelbeVelService/GeneratePartialWithdrawalOrdersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GeneratePartialWithdrawalOrdersServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GeneratePartialWithdrawalOrders(ByVal request As PelnoVik.RS_MelbeVel.GeneratePartialWithdrawalOrdersRequest) As PelnoVik.RS_MelbeVel.GeneratePartialWithdrawalOrdersResponse
        
        ''' <summary>
        ''' The fault action joins "...RebalancingMasterViewServiceFaultFau" plus "lt". The contract
        ''' keeps nothing between calls, so the caller must hold on to whatever it needs from the
        ''' returned view.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetRebalancingMasterView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetRebalancingMasterViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetRebalancingMasterViewServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRebalancingMasterView(ByVal request As PelnoVik.RS_MelbeVel.GetRebalancingMasterViewRequest) As PelnoVik.RS_MelbeVel.GetRebalancingMasterViewResponse
        
        ''' <summary>
        ''' Returns True or False from the CheckExistStrategyOrderResult element. This check and
        ''' DeleteStrategyOrders or GenerateStrategyOrder are separate round trips. The answer can
        ''' be stale by the next call if another client acts in between; it does not lock anything.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/CheckExistStrategyOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/CheckExistStrategyOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/CheckExistStrategyOrderServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExistStrategyOrder() As Boolean
        
        ''' <summary>
        ''' A parameterless Sub, so the scope of the deletion is decided by the service alone and
        ''' the client cannot limit it. A return without an exception means the service sent a
        ''' normal reply. It says nothing about how many orders were removed, because no value comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteStrategyOrders", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteStrategyOrdersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteStrategyOrdersServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteStrategyOrders()
        
        ''' <summary>
        ''' The rebalance check takes a request object, unlike CheckExistStrategyOrder, which takes
        ''' nothing and returns a Boolean. The existence answer here has to be read out of
        ''' CheckExistRebalanceOrderResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/CheckExistRebalanceOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/CheckExistRebalanceOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/CheckExistRebalanceOrderServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExistRebalanceOrder(ByVal request As PelnoVik.RS_MelbeVel.CheckExistRebalanceOrderRequest) As PelnoVik.RS_MelbeVel.CheckExistRebalanceOrderResponse
        
        ''' <summary>
        ''' Returns an Integer from the CheckPendingPoolAllocationCountResult element. The value
        ''' reflects the moment the service answered and may change before the caller acts on it.
        ''' The fault action is split as "...CountService" plus "FaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/CheckPendingPoolAllocationCount", ReplyAction:="http://tempuri.org/IMelbeVelService/CheckPendingPoolAllocationCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/CheckPendingPoolAllocationCountService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckPendingPoolAllocationCount() As Integer
        
        ''' <summary>
        ''' Rebalance deletion takes a request object, unlike the parameterless
        ''' DeleteStrategyOrders. The caller's inputs travel in DeleteRebalanceOrdersRequest, and
        ''' the outcome returns in DeleteRebalanceOrdersResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteRebalanceOrders", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteRebalanceOrdersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteRebalanceOrdersServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteRebalanceOrders(ByVal request As PelnoVik.RS_MelbeVel.DeleteRebalanceOrdersRequest) As PelnoVik.RS_MelbeVel.DeleteRebalanceOrdersResponse
        
        ''' <summary>
        ''' The fault action joins "...WithdrawalOrderServiceFaultFau" plus "lt". This check and
        ''' DeleteWithdrawalOrders are two separate calls. Their results can disagree if the
        ''' service's data changes between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/CheckExistWithdrawalOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/CheckExistWithdrawalOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/CheckExistWithdrawalOrderServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExistWithdrawalOrder(ByVal request As PelnoVik.RS_MelbeVel.CheckExistWithdrawalOrderRequest) As PelnoVik.RS_MelbeVel.CheckExistWithdrawalOrderResponse
        
        ''' <summary>
        ''' No TransactionFlow attribute is set on this or any other operation here. A client
        ''' transaction scope therefore does not enclose the delete: it succeeds or fails on the
        ''' service independently of the caller's transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteWithdrawalOrders", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteWithdrawalOrdersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteWithdrawalOrdersServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteWithdrawalOrders(ByVal request As PelnoVik.RS_MelbeVel.DeleteWithdrawalOrdersRequest) As PelnoVik.RS_MelbeVel.DeleteWithdrawalOrdersResponse
        
        ''' <summary>
        ''' A single-line fault action: GetRTCOrderList followed by ServiceFaultFault. RTC appears
        ''' as it stands in several names here, such as GetPoolRTCFundView, GetRTCHoldingSummary and
        ''' AddRTCOrder. Each keeps that exact casing in its strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetRTCOrderList", ReplyAction:="http://tempuri.org/IMelbeVelService/GetRTCOrderListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetRTCOrderListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRTCOrderList(ByVal request As PelnoVik.RS_MelbeVel.GetRTCOrderListRequest) As PelnoVik.RS_MelbeVel.GetRTCOrderListResponse
        
        ''' <summary>
        ''' The reply action is GetPoolRTCFundViewResponse. The contract caches nothing, so every
        ''' call is a fresh round trip, and the response object is the only output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolRTCFundView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolRTCFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolRTCFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolRTCFundView(ByVal request As PelnoVik.RS_MelbeVel.GetPoolRTCFundViewRequest) As PelnoVik.RS_MelbeVel.GetPoolRTCFundViewResponse
        
        ''' <summary>
        ''' A read of fund strategy by name, distinct from GetFundsByStrategy further down. The two
        ''' are separate operations with their own request types, so neither can stand in for the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundStrategy", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundStrategyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundStrategy(ByVal request As PelnoVik.RS_MelbeVel.GetFundStrategyRequest) As PelnoVik.RS_MelbeVel.GetFundStrategyResponse
        
        ''' <summary>
        ''' The fault action joins "...CashAvailableListingService" plus "FaultFault". This listing
        ''' and the _Sell variant below share every word up to _Sell. Their strings differ only in
        ''' that tail, before Response or ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListing", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListingService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolFundCashAvailableListing(ByVal request As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableListingRequest) As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableListingResponse
        
        ''' <summary>
        ''' The reply action joins "...Listing_SellRespon" plus "se", and the fault action
        ''' "...Listing_SellService" plus "FaultFault". Dropping _Sell from either string would give
        ''' it the reply or fault action of the listing operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListing_Sell", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListing_SellRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableListing_SellService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolFundCashAvailableListing_Sell(ByVal request As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableListing_SellRequest) As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableListing_SellResponse
        
        ''' <summary>
        ''' The fault action is one unbroken string, GetRTCHoldingSummaryServiceFaultFault.
        ''' GetPoolRTCCurrentHolding, GetTotalRTCHolding and GetTotalRTCHoldingByPctFloor are
        ''' separate round trips. Combining their figures mixes values read at slightly different
        ''' moments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetRTCHoldingSummary", ReplyAction:="http://tempuri.org/IMelbeVelService/GetRTCHoldingSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetRTCHoldingSummaryServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRTCHoldingSummary(ByVal request As PelnoVik.RS_MelbeVel.GetRTCHoldingSummaryRequest) As PelnoVik.RS_MelbeVel.GetRTCHoldingSummaryResponse
        
        ''' <summary>
        ''' The buy counterpart of GenerateAdhocSellOrder, with the same request-object shape. Its
        ''' Action string is what the service uses to route the call. The two cannot be mixed up at
        ''' the call site, because each accepts only its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenerateAdhocBuyOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/GenerateAdhocBuyOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenerateAdhocBuyOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateAdhocBuyOrder(ByVal request As PelnoVik.RS_MelbeVel.GenerateAdhocBuyOrderRequest) As PelnoVik.RS_MelbeVel.GenerateAdhocBuyOrderResponse
        
        ''' <summary>
        ''' The fault action is one unbroken string, GetPoolRTCCurrentHoldingServiceFaultFault. A
        ''' holding read here can be out of date by the time GetPoolSellHoldingCheck below runs,
        ''' since they are separate calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolRTCCurrentHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolRTCCurrentHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolRTCCurrentHoldingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolRTCCurrentHolding(ByVal request As PelnoVik.RS_MelbeVel.GetPoolRTCCurrentHoldingRequest) As PelnoVik.RS_MelbeVel.GetPoolRTCCurrentHoldingResponse
        
        ''' <summary>
        ''' Named as a check, but it returns a response object rather than a Boolean. Any pass or
        ''' fail the service reports has to be read from GetPoolSellHoldingCheckResponse. A
        ''' ServiceFault is a separate path and reports an error, not the check's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolSellHoldingCheck", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolSellHoldingCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolSellHoldingCheckServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolSellHoldingCheck(ByVal request As PelnoVik.RS_MelbeVel.GetPoolSellHoldingCheckRequest) As PelnoVik.RS_MelbeVel.GetPoolSellHoldingCheckResponse
        
        ''' <summary>
        ''' Keyed by name on date, stock and NCat. UpdateSecurityMarginCat and
        ''' DeleteMarginByDateStockNCat follow. All three are request-object operations with their
        ''' own action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMarginByDateStockNCat", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMarginByDateStockNCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMarginByDateStockNCatServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMarginByDateStockNCat(ByVal request As PelnoVik.RS_MelbeVel.GetMarginByDateStockNCatRequest) As PelnoVik.RS_MelbeVel.GetMarginByDateStockNCatResponse
        
        ''' <summary>
        ''' The fault action joins "...SecurityMarginCatServiceFaultFaul" plus "t". The name uses
        ''' SecurityMarginCat, unlike the MarginByDateStockNCat lookup and delete around it. Each
        ''' string follows its own method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateSecurityMarginCat", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateSecurityMarginCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateSecurityMarginCatServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSecurityMarginCat(ByVal request As PelnoVik.RS_MelbeVel.UpdateSecurityMarginCatRequest) As PelnoVik.RS_MelbeVel.UpdateSecurityMarginCatResponse
        
        ''' <summary>
        ''' The fault action joins "...MarginByDateStockNCatServiceFaultF" plus "ault". If the reply
        ''' is lost after the service deletes, the caller sees a timeout. Calling again then runs
        ''' the delete against data that is already gone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteMarginByDateStockNCat", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteMarginByDateStockNCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteMarginByDateStockNCatServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteMarginByDateStockNCat(ByVal request As PelnoVik.RS_MelbeVel.DeleteMarginByDateStockNCatRequest) As PelnoVik.RS_MelbeVel.DeleteMarginByDateStockNCatResponse
        
        ''' <summary>
        ''' A single-line fault action. GetSecurityMarginCat and GetMarginByDateStockNCat are
        ''' distinct operations with distinct request types. Changing one leaves the other
        ''' untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSecurityMarginCat", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSecurityMarginCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSecurityMarginCatServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityMarginCat(ByVal request As PelnoVik.RS_MelbeVel.GetSecurityMarginCatRequest) As PelnoVik.RS_MelbeVel.GetSecurityMarginCatResponse
        
        ''' <summary>
        ''' The service stamps GetPoolFundCashAvailableResponse on its reply. That string is
        ''' distinct from GetFundCashAvailableResponse and from the two Listing replies, and it has
        ''' to stay that way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailable", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolFundCashAvailableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolFundCashAvailable(ByVal request As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableRequest) As PelnoVik.RS_MelbeVel.GetPoolFundCashAvailableResponse
        
        ''' <summary>
        ''' Whatever the service reports on saving comes back in SaveRTCAllocationResponse or as a
        ''' ServiceFault. A CommunicationException instead leaves the caller not knowing whether the
        ''' save happened.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/SaveRTCAllocation", ReplyAction:="http://tempuri.org/IMelbeVelService/SaveRTCAllocationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/SaveRTCAllocationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveRTCAllocation(ByVal request As PelnoVik.RS_MelbeVel.SaveRTCAllocationRequest) As PelnoVik.RS_MelbeVel.SaveRTCAllocationResponse
        
        ''' <summary>
        ''' GetTotalRTCHoldingByPctFloor below is a separate operation whose action only adds
        ''' ByPctFloor. The two strings share a prefix and must keep differing in that tail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetTotalRTCHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/GetTotalRTCHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetTotalRTCHoldingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalRTCHolding(ByVal request As PelnoVik.RS_MelbeVel.GetTotalRTCHoldingRequest) As PelnoVik.RS_MelbeVel.GetTotalRTCHoldingResponse
        
        ''' <summary>
        ''' The reply action is GetTotalRTCHoldingByPctFloorResponse, and the fault action joins
        ''' "...PctFloorServiceFaultFa" plus "ult". PctFloor is used as it stands in the name and in
        ''' every string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetTotalRTCHoldingByPctFloor", ReplyAction:="http://tempuri.org/IMelbeVelService/GetTotalRTCHoldingByPctFloorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetTotalRTCHoldingByPctFloorServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalRTCHoldingByPctFloor(ByVal request As PelnoVik.RS_MelbeVel.GetTotalRTCHoldingByPctFloorRequest) As PelnoVik.RS_MelbeVel.GetTotalRTCHoldingByPctFloorResponse
        
        ''' <summary>
        ''' The fault action joins "...Stock_TrnCodeServic" plus "eFaultFault". This deletion takes
        ''' a request object. DeleteAllFoEqtPositionTrn and DeleteAllTran, by contrast, take nothing
        ''' at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeletePoolAllocationByStock_TrnCode", ReplyAction:="http://tempuri.org/IMelbeVelService/DeletePoolAllocationByStock_TrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeletePoolAllocationByStock_TrnCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePoolAllocationByStock_TrnCode(ByVal request As PelnoVik.RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeRequest) As PelnoVik.RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeResponse
        
        ''' <summary>
        ''' The reply action joins "...PoolAllocationListRe" plus "sponse", and the fault action
        ''' "...PoolAllocationListSer" plus "viceFaultFault". Both keep the full
        ''' GetFoEqtPositionTrnPoolAllocationList stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnPoolAllocationList", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnPoolAllocationListRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnPoolAllocationListSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnPoolAllocationList(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListResponse
        
        ''' <summary>
        ''' The reply action joins "...ByMultipleStkTrnIDResp" plus "onse". Taking several IDs in
        ''' one request, as the name says, means one round trip instead of one per ID. The request
        ''' and reply grow with the count, though, and are bounded by the binding's quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByMultipleStkTrnID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByMultipleStkTrnIDResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByMultipleStkTrnIDSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByMultipleStkTrnID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDResponse
        
        ''' <summary>
        ''' The reply action splits as "...MultipleStkTrn" plus "IDResponse", and the fault action
        ''' as "...MultipleStkTrn" plus "IDServiceFaultFault". Reading with
        ''' GetFoEqtPositionTrnByMultipleStkTrnID and then updating here takes two calls, so rows
        ''' can change between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateAllocatedPoolTradeByMultipleStkTrnID", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateAllocatedPoolTradeByMultipleStkTrn"& _ 
            "IDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateAllocatedPoolTradeByMultipleStkTrn"& _ 
            "IDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAllocatedPoolTradeByMultipleStkTrnID(ByVal request As PelnoVik.RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDRequest) As PelnoVik.RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDResponse
        
        ''' <summary>
        ''' A single-line fault action, GetFundWithdrawalListServiceFaultFault. The contract imposes
        ''' no order between this list, CheckExistWithdrawalOrder and the withdrawal Generate
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundWithdrawalList", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundWithdrawalListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundWithdrawalListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundWithdrawalList(ByVal request As PelnoVik.RS_MelbeVel.GetFundWithdrawalListRequest) As PelnoVik.RS_MelbeVel.GetFundWithdrawalListResponse
        
        ''' <summary>
        ''' The fault action joins "...AllocationViewServiceFault" plus "Fault". The SubPool reads,
        ''' here and at the next operation, share no request types with the Pool reads elsewhere in
        ''' the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSubPoolFundAllocationView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSubPoolFundAllocationViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSubPoolFundAllocationViewServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSubPoolFundAllocationView(ByVal request As PelnoVik.RS_MelbeVel.GetSubPoolFundAllocationViewRequest) As PelnoVik.RS_MelbeVel.GetSubPoolFundAllocationViewResponse
        
        ''' <summary>
        ''' The fault action joins "...OrHoldingServic" plus "eFaultFault". The only input is the
        ''' request object. Any choice between cash and holding can therefore only be made through
        ''' GetSubPoolFundCashAvailableOrHoldingRequest or by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSubPoolFundCashAvailableOrHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSubPoolFundCashAvailableOrHoldingResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSubPoolFundCashAvailableOrHoldingServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSubPoolFundCashAvailableOrHolding(ByVal request As PelnoVik.RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingRequest) As PelnoVik.RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingResponse
        
        ''' <summary>
        ''' The fault action joins "...ByBrokerByCycleServic" plus "eFaultFault". Together with the
        ''' count read below and the CTM position read at the top, it groups by name on broker and
        ''' cycle. The contract does not require calling them in any order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteAllCTMDownloadByBrokerByCycle", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteAllCTMDownloadByBrokerByCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteAllCTMDownloadByBrokerByCycleServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAllCTMDownloadByBrokerByCycle(ByVal request As PelnoVik.RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleRequest) As PelnoVik.RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleResponse
        
        ''' <summary>
        ''' The reply action joins "...ByBrokerByCycleRespon" plus "se", and the fault action
        ''' "...ByBrokerByCycleSer" plus "viceFaultFault". A count read before
        ''' DeleteAllCTMDownloadByBrokerByCycle reflects only that moment; the later delete is not
        ''' tied to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCTMDownloadTradeCountByBrokerByCycle", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCTMDownloadTradeCountByBrokerByCycleRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCTMDownloadTradeCountByBrokerByCycleSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCTMDownloadTradeCountByBrokerByCycle(ByVal request As PelnoVik.RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleRequest) As PelnoVik.RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleResponse
        
        ''' <summary>
        ''' The reply action is one string; the fault action joins
        ''' "...InstructionOrderTableServiceFaultFaul" plus "t". SaveInstructionOrder, further down,
        ''' is the matching write by name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetInstructionOrderTable", ReplyAction:="http://tempuri.org/IMelbeVelService/GetInstructionOrderTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetInstructionOrderTableServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInstructionOrderTable(ByVal request As PelnoVik.RS_MelbeVel.GetInstructionOrderTableRequest) As PelnoVik.RS_MelbeVel.GetInstructionOrderTableResponse
        
        ''' <summary>
        ''' GetFoBndPositionTrn_Instruction, next, differs only by Bnd in place of Eqt. Each of its
        ''' three strings carries that difference, so the two actions never collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_Instruction", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_InstructionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrn_InstructionServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrn_Instruction(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_InstructionRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrn_InstructionResponse
        
        ''' <summary>
        ''' The fault action joins "...GetFoBndPositionTrn_InstructionServiceFa" plus "ultFault".
        ''' Its request and response types are separate from the Eqt version's. Code shared between
        ''' the two has to handle both types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoBndPositionTrn_Instruction", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoBndPositionTrn_InstructionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoBndPositionTrn_InstructionServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrn_Instruction(ByVal request As PelnoVik.RS_MelbeVel.GetFoBndPositionTrn_InstructionRequest) As PelnoVik.RS_MelbeVel.GetFoBndPositionTrn_InstructionResponse
        
        ''' <summary>
        ''' The fault action joins "...BreachTrnPositionTrnServiceFaultF" plus "ault". This update
        ''' and GetBreachApprovalStatus are independent calls, so a change made here shows up for
        ''' the client only after a fresh read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateBreachTrnPositionTrn", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateBreachTrnPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateBreachTrnPositionTrnServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachTrnPositionTrn(ByVal request As PelnoVik.RS_MelbeVel.UpdateBreachTrnPositionTrnRequest) As PelnoVik.RS_MelbeVel.UpdateBreachTrnPositionTrnResponse
        
        ''' <summary>
        ''' A single-line fault action. UpdateFoEqtPositionTrnForRTCManualOverwriting,
        ''' UpdateBreachTrnPositionTrn and UpdateAllocatedPoolTradeByMultipleStkTrnID are also
        ''' position-transaction updates by name. Each has its own request type and action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrn", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtPositionTrn(ByVal request As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnRequest) As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnResponse
        
        ''' <summary>
        ''' A parameterless Sub: the request is an empty DeleteAllFoEqtPositionTrn wrapper, so
        ''' nothing in the call limits what the service deletes. The fault action joins
        ''' "...PositionTrnServiceFaultFau" plus "lt".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteAllFoEqtPositionTrn", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteAllFoEqtPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteAllFoEqtPositionTrnServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoEqtPositionTrn()
        
        ''' <summary>
        ''' If a call times out and is repeated, the contract carries no key of its own to stop a
        ''' second add. Any such protection has to come from the request data or the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/AddRTCOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/AddRTCOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/AddRTCOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddRTCOrder(ByVal request As PelnoVik.RS_MelbeVel.AddRTCOrderRequest) As PelnoVik.RS_MelbeVel.AddRTCOrderResponse
        
        ''' <summary>
        ''' The action splits as "...ForRTCManualOverwriti" plus "ng", the reply as
        ''' "...ManualOverwritingRespons" plus "e", and the fault as "...ManualOverwriti" plus
        ''' "ngServiceFaultFault". All three keep the full stem, which keeps it apart from the plain
        ''' UpdateFoEqtPositionTrn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnForRTCManualOverwriti"& _ 
            "ng", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnForRTCManualOverwritingRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtPositionTrnForRTCManualOverwriti"& _ 
            "ngServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtPositionTrnForRTCManualOverwriting(ByVal request As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingRequest) As PelnoVik.RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingResponse
        
        ''' <summary>
        ''' The fault action joins "...ByOrderBreachIDServiceFaul" plus "tFault".
        ''' GetFoEqtOrderByAlloBreachID, further down, is its Allo counterpart with its own strings.
        ''' The two lookups never share a reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByOrderBreachID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByOrderBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByOrderBreachIDServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderByOrderBreachID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderByOrderBreachIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderByOrderBreachIDResponse
        
        ''' <summary>
        ''' The reply action joins "...ByCancellation_CDRespon" plus "se", and the fault action
        ''' "...Cancellation_CDServic" plus "eFaultFault". The _CD suffix is part of the wire name
        ''' and is kept as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByCancellation_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByCancellation_CDRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByCancellation_CDServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByCancellation_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...CancellationStockList_CDService" plus "FaultFault". The
        ''' contract does not link this list to GetFoEqtOrderDataByCancellation_CD, so a caller
        ''' wanting both makes two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtCancellationStockList_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtCancellationStockList_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtCancellationStockList_CDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtCancellationStockList_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtCancellationStockList_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtCancellationStockList_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...ByOrderIDServiceFaultF" plus "ault". Order data keyed by
        ''' group is read through GetFoEqtOrderDataByOrdGrpID instead, which has a different
        ''' response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrderID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrderIDServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByOrderID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByOrderIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByOrderIDResponse
        
        ''' <summary>
        ''' The fault action joins "...CombinationStockListServiceFault" plus "Fault". Like the
        ''' Cancellation, Amendment, ReAllocation and plain order stock lists, it is its own
        ''' operation rather than one list call with a mode argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtCombinationStockList", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtCombinationStockListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtCombinationStockListServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtCombinationStockList(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtCombinationStockListRequest) As PelnoVik.RS_MelbeVel.GetFoEqtCombinationStockListResponse
        
        ''' <summary>
        ''' The reply action joins "...Stock_Broker_TranTypeResp" plus "onse", and the fault action
        ''' "...TranTypeSer" plus "viceFaultFault". The underscores between the key parts must stay
        ''' where they are in all three strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStock_Broker_TranType", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStock_Broker_TranTypeResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStock_Broker_TranTypeSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByStock_Broker_TranType(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeResponse
        
        ''' <summary>
        ''' The fault action joins "...Data_BrokerByStockService" plus "FaultFault".
        ''' GetFoEqtOrderDataByStock_Broker_TranType, just above, uses similar words in a different
        ''' order. They are distinct actions and easy to confuse when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderData_BrokerByStock", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderData_BrokerByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderData_BrokerByStockService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderData_BrokerByStock(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderData_BrokerByStockRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderData_BrokerByStockResponse
        
        ''' <summary>
        ''' The fault action joins "...AmendmentStockListServiceFaultF" plus "ault". This list,
        ''' GetFoEqtOrderDataByAmendment_CD and GetOrderDataTableForAmendment are separate round
        ''' trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtAmendmentStockList", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtAmendmentStockListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtAmendmentStockListServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtAmendmentStockList(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtAmendmentStockListRequest) As PelnoVik.RS_MelbeVel.GetFoEqtAmendmentStockListResponse
        
        ''' <summary>
        ''' The fault action joins "...Amendment_CDService" plus "FaultFault". The Cancellation,
        ''' Amendment and ReAllocation _CD reads have actions that differ only in that middle word.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByAmendment_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByAmendment_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByAmendment_CDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByAmendment_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...ForAmendmentServiceFau" plus "ltFault". This name begins
        ''' GetOrderDataTable with no FoEqt, unlike its neighbours, and its strings follow that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAmendment", ReplyAction:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAmendmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAmendmentServiceFau"& _ 
            "ltFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOrderDataTableForAmendment(ByVal request As PelnoVik.RS_MelbeVel.GetOrderDataTableForAmendmentRequest) As PelnoVik.RS_MelbeVel.GetOrderDataTableForAmendmentResponse
        
        ''' <summary>
        ''' The fault action joins "...ForAllocationServiceFa" plus "ultFault". It differs from
        ''' GetOrderDataTableForAmendment only in the last word. Making one attribute block from the
        ''' other needs that word changed in all three strings, or channel creation fails on a
        ''' duplicate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAllocation", ReplyAction:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAllocationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetOrderDataTableForAllocationServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOrderDataTableForAllocation(ByVal request As PelnoVik.RS_MelbeVel.GetOrderDataTableForAllocationRequest) As PelnoVik.RS_MelbeVel.GetOrderDataTableForAllocationResponse
        
        ''' <summary>
        ''' A single-line fault action, GetBrokerageFeeByTableServiceFaultFault. GetCalBrokerageFee,
        ''' further down, is a separate operation with its own request type, so the two cannot be
        ''' swapped at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBrokerageFeeByTable", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBrokerageFeeByTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBrokerageFeeByTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBrokerageFeeByTable(ByVal request As PelnoVik.RS_MelbeVel.GetBrokerageFeeByTableRequest) As PelnoVik.RS_MelbeVel.GetBrokerageFeeByTableResponse
        
        ''' <summary>
        ''' The fault action joins "...AlloBreachIDServiceFault" plus "Fault". Allo is used as it
        ''' stands. Its counterpart, GetFoEqtOrderByOrderBreachID, comes earlier with a parallel set
        ''' of strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByAlloBreachID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByAlloBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderByAlloBreachIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderByAlloBreachID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderByAlloBreachIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderByAlloBreachIDResponse
        
        ''' <summary>
        ''' The fault action joins "...AllocationSummaryServiceFaul" plus "tFault".
        ''' GenerateMassAllocation, next, takes no parameter, so nothing read here is passed to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPoolFundAllocationSummary", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPoolFundAllocationSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPoolFundAllocationSummaryServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolFundAllocationSummary(ByVal request As PelnoVik.RS_MelbeVel.GetPoolFundAllocationSummaryRequest) As PelnoVik.RS_MelbeVel.GetPoolFundAllocationSummaryResponse
        
        ''' <summary>
        ''' A parameterless Sub: the request is an empty wrapper and the reply carries no value. The
        ''' caller learns what was allocated only by reading afterwards, for example with
        ''' GetPoolFundAllocationSummary. A declared failure arrives as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GenerateMassAllocation", ReplyAction:="http://tempuri.org/IMelbeVelService/GenerateMassAllocationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GenerateMassAllocationServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GenerateMassAllocation()
        
        ''' <summary>
        ''' The fault action joins "...ReAllocationStockList_CDService" plus "FaultFault". The
        ''' capital A in ReAllocation is part of the name and of every string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtReAllocationStockList_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtReAllocationStockList_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtReAllocationStockList_CDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtReAllocationStockList_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtReAllocationStockList_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtReAllocationStockList_CDResponse
        
        ''' <summary>
        ''' The reply action joins "...ByReAllocation_CDRespon" plus "se", and the fault action
        ''' "...ReAllocation_CDServic" plus "eFaultFault". The stock list above is not passed on
        ''' automatically; the caller copies what it needs into this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByReAllocation_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByReAllocation_CDRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByReAllocation_CDServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByReAllocation_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDResponse
        
        ''' <summary>
        ''' A single-line set of strings following the Action, Response, ServiceFaultFault pattern.
        ''' It is a separate call from GetSettlementLength further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSettleDate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSettleDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSettleDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettleDate(ByVal request As PelnoVik.RS_MelbeVel.GetSettleDateRequest) As PelnoVik.RS_MelbeVel.GetSettleDateResponse
        
        ''' <summary>
        ''' A single-line fault action, GetExchangeByStockCodeServiceFaultFault. It is separate from
        ''' the exchange-rate reads near the end (GetERate, GetExchangeRateMultiFund and others),
        ''' whose names share a prefix but not an action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetExchangeByStockCode", ReplyAction:="http://tempuri.org/IMelbeVelService/GetExchangeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetExchangeByStockCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchangeByStockCode(ByVal request As PelnoVik.RS_MelbeVel.GetExchangeByStockCodeRequest) As PelnoVik.RS_MelbeVel.GetExchangeByStockCodeResponse
        
        ''' <summary>
        ''' The fault action joins "...AllFundDateStockServiceFa" plus "ultFault".
        ''' GetAvgCostSCByDateFundStock, next, orders the same words differently. The two are
        ''' separate actions and must not be swapped when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByAllFundDateStock", ReplyAction:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByAllFundDateStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByAllFundDateStockServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAvgCostSCByAllFundDateStock(ByVal request As PelnoVik.RS_MelbeVel.GetAvgCostSCByAllFundDateStockRequest) As PelnoVik.RS_MelbeVel.GetAvgCostSCByAllFundDateStockResponse
        
        ''' <summary>
        ''' The fault action joins "...ByDateFundStockServiceFault" plus "Fault". With the AllFund
        ''' variant above and the FCEQT variant below, there are three average-cost reads, each a
        ''' separate operation with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByDateFundStock", ReplyAction:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByDateFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetAvgCostSCByDateFundStockServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAvgCostSCByDateFundStock(ByVal request As PelnoVik.RS_MelbeVel.GetAvgCostSCByDateFundStockRequest) As PelnoVik.RS_MelbeVel.GetAvgCostSCByDateFundStockResponse
        
        ''' <summary>
        ''' The reply action is GetAvgCostFCEQT_ByDateFundGrpStockResponse, and the fault action
        ''' joins "..._ByDateFundGrpStockServic" plus "eFaultFault". FCEQT and the underscore after
        ''' it are kept exactly in every string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetAvgCostFCEQT_ByDateFundGrpStock", ReplyAction:="http://tempuri.org/IMelbeVelService/GetAvgCostFCEQT_ByDateFundGrpStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetAvgCostFCEQT_ByDateFundGrpStockServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAvgCostFCEQT_ByDateFundGrpStock(ByVal request As PelnoVik.RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockRequest) As PelnoVik.RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockResponse
        
        ''' <summary>
        ''' The fault action joins "...ByFundStockCPServiceFa" plus "ultFault". CP is used as it
        ''' stands in the name and in every string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByFundStockCP", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByFundStockCPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByFundStockCPServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByFundStockCP(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPResponse
        
        ''' <summary>
        ''' A single-line fault action, GetNAVByFundServiceFaultFault. GetTotalNAVByFundGrpDate and
        ''' GetNAVTWRRByFundDate are separate round trips, so combining them gives figures read at
        ''' different moments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetNAVByFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetNAVByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetNAVByFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVByFund(ByVal request As PelnoVik.RS_MelbeVel.GetNAVByFundRequest) As PelnoVik.RS_MelbeVel.GetNAVByFundResponse
        
        ''' <summary>
        ''' Single-line strings. The broker exposure reads by fund and by company are two operations
        ''' whose strings differ only in their last word.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBrokerExpoByFund(ByVal request As PelnoVik.RS_MelbeVel.GetBrokerExpoByFundRequest) As PelnoVik.RS_MelbeVel.GetBrokerExpoByFundResponse
        
        ''' <summary>
        ''' A single-line fault action, GetBrokerExpoByCompanyServiceFaultFault. Its counterpart is
        ''' GetBrokerExpoByFund, just above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByCompany", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBrokerExpoByCompanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBrokerExpoByCompany(ByVal request As PelnoVik.RS_MelbeVel.GetBrokerExpoByCompanyRequest) As PelnoVik.RS_MelbeVel.GetBrokerExpoByCompanyResponse
        
        ''' <summary>
        ''' The reply action joins "...StockCode_Allo_CDRes" plus "ponse", and the fault action
        ''' "...Allo_CDSer" plus "viceFaultFault". Allo and _CD are both part of the wire name here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStockCode_Allo_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStockCode_Allo_CDRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByStockCode_Allo_CDSer"& _ 
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByStockCode_Allo_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...OrderStockList_CDServiceFaultFa" plus "ult". It differs from
        ''' the Cancellation, Amendment and ReAllocation stock lists by having no middle word.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderStockList_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderStockList_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderStockList_CDServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderStockList_CD(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderStockList_CDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderStockList_CDResponse
        
        ''' <summary>
        ''' The action splits as "...OmnibusFund" plus "GrpCode", the reply as "...OmnibusFundGrpCo"
        ''' plus "deResponse", and the fault as "...OmnibusFundGrpCo" plus "deServiceFaultFault". It
        ''' is the non-Hst twin of the Hst operation earlier. The strings are identical apart from
        ''' Hst, so a slip here would collide with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByOrdGrpID_OmnibusFund"& _ 
            "GrpCode", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCo"& _ 
            "deResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCo"& _ 
            "deServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeResponse
        
        ''' <summary>
        ''' The fault action joins "...ByOrdGrpIDServiceFault" plus "Fault". OrdGrpID keys both this
        ''' order read and the position read above, but the two return different response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrdGrpID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrdGrpIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtOrderDataByOrdGrpIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtOrderDataByOrdGrpID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDResponse
        
        ''' <summary>
        ''' The first of six fee and tax calculations: GetCalClearingFee, GetCalStampDutyFee,
        ''' GetCalBrokerageFee, GetCalVATF, GetCalSalesTax and GetCalTransactionLevy. Each is a
        ''' separate synchronous call, so needing all six costs six round trips. Each amount is
        ''' computed by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalClearingFee", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalClearingFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalClearingFeeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalClearingFee(ByVal request As PelnoVik.RS_MelbeVel.GetCalClearingFeeRequest) As PelnoVik.RS_MelbeVel.GetCalClearingFeeResponse
        
        ''' <summary>
        ''' Single-line strings in the GetCal pattern. Its request type is its own, so inputs it
        ''' shares with the other fee calls have to be set on each request separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalStampDutyFee", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalStampDutyFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalStampDutyFeeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalStampDutyFee(ByVal request As PelnoVik.RS_MelbeVel.GetCalStampDutyFeeRequest) As PelnoVik.RS_MelbeVel.GetCalStampDutyFeeResponse
        
        ''' <summary>
        ''' Single-line strings. It is distinct from GetBrokerageFeeByTable, earlier, and the Cal
        ''' prefix is part of both the method and the action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalBrokerageFee", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalBrokerageFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalBrokerageFeeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalBrokerageFee(ByVal request As PelnoVik.RS_MelbeVel.GetCalBrokerageFeeRequest) As PelnoVik.RS_MelbeVel.GetCalBrokerageFeeResponse
        
        ''' <summary>
        ''' GetCalVATF is used as it stands in all three strings: GetCalVATF, GetCalVATFResponse and
        ''' GetCalVATFServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalVATF", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalVATFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalVATFServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalVATF(ByVal request As PelnoVik.RS_MelbeVel.GetCalVATFRequest) As PelnoVik.RS_MelbeVel.GetCalVATFResponse
        
        ''' <summary>
        ''' The amount arrives inside GetCalSalesTaxResponse as computed by the service. Changing a
        ''' rate or rule therefore means changing the service, not this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalSalesTax", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalSalesTaxResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalSalesTaxServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalSalesTax(ByVal request As PelnoVik.RS_MelbeVel.GetCalSalesTaxRequest) As PelnoVik.RS_MelbeVel.GetCalSalesTaxResponse
        
        ''' <summary>
        ''' The last of the GetCal group. Its fault action, GetCalTransactionLevyServiceFaultFault,
        ''' follows the same rule as the other five: the Action followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCalTransactionLevy", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCalTransactionLevyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCalTransactionLevyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCalTransactionLevy(ByVal request As PelnoVik.RS_MelbeVel.GetCalTransactionLevyRequest) As PelnoVik.RS_MelbeVel.GetCalTransactionLevyResponse
        
        ''' <summary>
        ''' Manager is part of this name and of GetManagerBreachOrderRequest_CD further down. They
        ''' are different operations with different actions and request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetManagerAlloBreach_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetManagerAlloBreach_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetManagerAlloBreach_CDServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetManagerAlloBreach_CD(ByVal request As PelnoVik.RS_MelbeVel.GetManagerAlloBreach_CDRequest) As PelnoVik.RS_MelbeVel.GetManagerAlloBreach_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...ByFundGrpDateServiceFaultFa" plus "ult". FundGrp also appears
        ''' in GetFoTransByFundGrp and GetFundsByFundGrp, and each of those is its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetTotalNAVByFundGrpDate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetTotalNAVByFundGrpDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetTotalNAVByFundGrpDateServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalNAVByFundGrpDate(ByVal request As PelnoVik.RS_MelbeVel.GetTotalNAVByFundGrpDateRequest) As PelnoVik.RS_MelbeVel.GetTotalNAVByFundGrpDateResponse
        
        ''' <summary>
        ''' GetNAVTWRRByFundDate is used as it stands in the method and in its action and reply
        ''' strings. It is fetched separately from GetNAVByFund.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetNAVTWRRByFundDate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetNAVTWRRByFundDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetNAVTWRRByFundDateServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVTWRRByFundDate(ByVal request As PelnoVik.RS_MelbeVel.GetNAVTWRRByFundDateRequest) As PelnoVik.RS_MelbeVel.GetNAVTWRRByFundDateResponse
        
        ''' <summary>
        ''' The fault action joins "...ByStatusServiceFault" plus "Fault". The ByActive and
        ''' ByStockCode_Active reads below are separate operations, not status values passed through
        ''' this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStatus", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStatusServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByStatus(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStatusRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStatusResponse
        
        ''' <summary>
        ''' The fault action joins "...BreachOrderRequest_CDService" plus "FaultFault". The word
        ''' Request is inside the operation name, so its request type is
        ''' GetManagerBreachOrderRequest_CDRequest, with Request appearing twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetManagerBreachOrderRequest_CD", ReplyAction:="http://tempuri.org/IMelbeVelService/GetManagerBreachOrderRequest_CDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetManagerBreachOrderRequest_CDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetManagerBreachOrderRequest_CD(ByVal request As PelnoVik.RS_MelbeVel.GetManagerBreachOrderRequest_CDRequest) As PelnoVik.RS_MelbeVel.GetManagerBreachOrderRequest_CDResponse
        
        ''' <summary>
        ''' The fault action joins "...StockAllocatedHoldingServiceFaultFau" plus "lt".
        ''' GetStockAllocatedHoldingResponse cannot stand in for the RTC or fund holding responses
        ''' elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetStockAllocatedHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/GetStockAllocatedHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetStockAllocatedHoldingServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAllocatedHolding(ByVal request As PelnoVik.RS_MelbeVel.GetStockAllocatedHoldingRequest) As PelnoVik.RS_MelbeVel.GetStockAllocatedHoldingResponse
        
        ''' <summary>
        ''' Single-line strings. The three GetFundsBy reads that start here, by manager, fund group
        ''' and strategy, are separate operations rather than one call with a selector.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundsByManager", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundsByManagerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundsByManagerServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundsByManager(ByVal request As PelnoVik.RS_MelbeVel.GetFundsByManagerRequest) As PelnoVik.RS_MelbeVel.GetFundsByManagerResponse
        
        ''' <summary>
        ''' Single-line strings GetFundsByFundGrp, GetFundsByFundGrpResponse and
        ''' GetFundsByFundGrpServiceFaultFault, matching the method name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundsByFundGrp", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundsByFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundsByFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundsByFundGrp(ByVal request As PelnoVik.RS_MelbeVel.GetFundsByFundGrpRequest) As PelnoVik.RS_MelbeVel.GetFundsByFundGrpResponse
        
        ''' <summary>
        ''' Single-line strings. It shares no types with GetFundStrategy, earlier, although both
        ''' deal with strategy by name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundsByStrategy", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundsByStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundsByStrategyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundsByStrategy(ByVal request As PelnoVik.RS_MelbeVel.GetFundsByStrategyRequest) As PelnoVik.RS_MelbeVel.GetFundsByStrategyResponse
        
        ''' <summary>
        ''' Single-line strings. Stock details here and GetMstStockView further down are separate
        ''' reads. Each reply is a snapshot of the service's data when it answered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetStockDetails", ReplyAction:="http://tempuri.org/IMelbeVelService/GetStockDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetStockDetailsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockDetails(ByVal request As PelnoVik.RS_MelbeVel.GetStockDetailsRequest) As PelnoVik.RS_MelbeVel.GetStockDetailsResponse
        
        ''' <summary>
        ''' Single-line strings. GetLatestLimitEngine, its SingleRow form and its SingleRow_Batch
        ''' form are three operations. Their actions share a prefix, and WCF requires each full
        ''' Action to be unique within the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngine", ReplyAction:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestLimitEngine(ByVal request As PelnoVik.RS_MelbeVel.GetLatestLimitEngineRequest) As PelnoVik.RS_MelbeVel.GetLatestLimitEngineResponse
        
        ''' <summary>
        ''' The fault action joins "...SingleRowServiceFau" plus "ltFault". One row per call means
        ''' one round trip per row; the _Batch variant, next, puts several into one request, as its
        ''' name says.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRow", ReplyAction:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRowServiceFau"& _ 
            "ltFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestLimitEngineSingleRow(ByVal request As PelnoVik.RS_MelbeVel.GetLatestLimitEngineSingleRowRequest) As PelnoVik.RS_MelbeVel.GetLatestLimitEngineSingleRowResponse
        
        ''' <summary>
        ''' The reply action is GetLatestLimitEngineSingleRow_BatchResponse, and the fault action
        ''' joins "..._BatchServic" plus "eFaultFault". One batched call replaces many single-row
        ''' calls, but its request and reply grow with the batch and must fit the binding's quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRow_Batch", ReplyAction:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRow_BatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetLatestLimitEngineSingleRow_BatchServic"& _ 
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestLimitEngineSingleRow_Batch(ByVal request As PelnoVik.RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchRequest) As PelnoVik.RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchResponse
        
        ''' <summary>
        ''' Single-line strings. Nothing in the contract makes SaveOrderSingleFund or the other
        ''' saves check against this list of brokers. Any such check has to be made by the caller or
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFundValidBrokers", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFundValidBrokersResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFundValidBrokersServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundValidBrokers(ByVal request As PelnoVik.RS_MelbeVel.GetFundValidBrokersRequest) As PelnoVik.RS_MelbeVel.GetFundValidBrokersResponse
        
        ''' <summary>
        ''' The fault action joins "...BreachesMultiFundServiceFaultFa" plus "ult". The multi-fund
        ''' and single-fund breach reads are separate operations, following the same pattern as the
        ''' exchange-rate and price reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetLimitBreachesMultiFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetLimitBreachesMultiFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetLimitBreachesMultiFundServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimitBreachesMultiFund(ByVal request As PelnoVik.RS_MelbeVel.GetLimitBreachesMultiFundRequest) As PelnoVik.RS_MelbeVel.GetLimitBreachesMultiFundResponse
        
        ''' <summary>
        ''' The fault action joins "...SingleFundServiceFault" plus "Fault". The multi-fund form is
        ''' GetLimitBreachesMultiFund, just above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetLimitBreachesSingleFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetLimitBreachesSingleFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetLimitBreachesSingleFundServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimitBreachesSingleFund(ByVal request As PelnoVik.RS_MelbeVel.GetLimitBreachesSingleFundRequest) As PelnoVik.RS_MelbeVel.GetLimitBreachesSingleFundResponse
        
        ''' <summary>
        ''' The fault action joins "...ApprovalStatusServiceFaultFau" plus "lt". The ServiceContract
        ''' declares no callback contract. A caller waiting for approval therefore has to call again
        ''' to see a change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetBreachApprovalStatus", ReplyAction:="http://tempuri.org/IMelbeVelService/GetBreachApprovalStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetBreachApprovalStatusServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachApprovalStatus(ByVal request As PelnoVik.RS_MelbeVel.GetBreachApprovalStatusRequest) As PelnoVik.RS_MelbeVel.GetBreachApprovalStatusResponse
        
        ''' <summary>
        ''' Single-line strings. SaveOrderSingleFund, SaveInstructionOrder and
        ''' SaveDiscreationarOrder are three separate saves with separate request types; none is a
        ''' mode of another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/SaveOrderSingleFund", ReplyAction:="http://tempuri.org/IMelbeVelService/SaveOrderSingleFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/SaveOrderSingleFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveOrderSingleFund(ByVal request As PelnoVik.RS_MelbeVel.SaveOrderSingleFundRequest) As PelnoVik.RS_MelbeVel.SaveOrderSingleFundResponse
        
        ''' <summary>
        ''' Single-line strings. The read side, by name, is GetInstructionOrderTable, earlier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/SaveInstructionOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/SaveInstructionOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/SaveInstructionOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveInstructionOrder(ByVal request As PelnoVik.RS_MelbeVel.SaveInstructionOrderRequest) As PelnoVik.RS_MelbeVel.SaveInstructionOrderResponse
        
        ''' <summary>
        ''' SaveDiscreationarOrder is spelled this way in the method and in all three strings. The
        ''' service dispatches on that exact spelling, so it has to stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/SaveDiscreationarOrder", ReplyAction:="http://tempuri.org/IMelbeVelService/SaveDiscreationarOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/SaveDiscreationarOrderServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveDiscreationarOrder(ByVal request As PelnoVik.RS_MelbeVel.SaveDiscreationarOrderRequest) As PelnoVik.RS_MelbeVel.SaveDiscreationarOrderResponse
        
        ''' <summary>
        ''' Single-line strings. It is a separate call from GetSettleDate, earlier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetSettlementLength", ReplyAction:="http://tempuri.org/IMelbeVelService/GetSettlementLengthResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetSettlementLengthServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementLength(ByVal request As PelnoVik.RS_MelbeVel.GetSettlementLengthRequest) As PelnoVik.RS_MelbeVel.GetSettlementLengthResponse
        
        ''' <summary>
        ''' The fault action joins "...PrintConfirmationServiceFault" plus "Fault". The data comes
        ''' back in one response object; turning it into a printed form happens outside this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetDataForPrintConfirmation", ReplyAction:="http://tempuri.org/IMelbeVelService/GetDataForPrintConfirmationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetDataForPrintConfirmationServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataForPrintConfirmation(ByVal request As PelnoVik.RS_MelbeVel.GetDataForPrintConfirmationRequest) As PelnoVik.RS_MelbeVel.GetDataForPrintConfirmationResponse
        
        ''' <summary>
        ''' The fault action joins "...ByStockCodeServiceF" plus "aultFault".
        ''' GetFoEqtPositionTrnByStockCode_Active, below, adds _Active to every string. Without that
        ''' suffix it would collide with this operation's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCode", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByStockCode(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStockCodeRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStockCodeResponse
        
        ''' <summary>
        ''' Single-line strings GetMstFundView, GetMstFundViewResponse and
        ''' GetMstFundViewServiceFaultFault. GetMstStockView, later, follows the same Mst view
        ''' pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMstFundView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMstFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstFundView(ByVal request As PelnoVik.RS_MelbeVel.GetMstFundViewRequest) As PelnoVik.RS_MelbeVel.GetMstFundViewResponse
        
        ''' <summary>
        ''' GetFOTransByFund uses FO in capitals, while GetFoTransByFundGrp, next, uses Fo. Action
        ''' matching is case-sensitive, so each string keeps its own casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFOTransByFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFOTransByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFOTransByFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFOTransByFund(ByVal request As PelnoVik.RS_MelbeVel.GetFOTransByFundRequest) As PelnoVik.RS_MelbeVel.GetFOTransByFundResponse
        
        ''' <summary>
        ''' Single-line strings with the Fo casing, unlike GetFOTransByFund just above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoTransByFundGrp", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoTransByFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoTransByFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTransByFundGrp(ByVal request As PelnoVik.RS_MelbeVel.GetFoTransByFundGrpRequest) As PelnoVik.RS_MelbeVel.GetFoTransByFundGrpResponse
        
        ''' <summary>
        ''' Single-line strings GetMstStockView, GetMstStockViewResponse and
        ''' GetMstStockViewServiceFaultFault, matching the method name exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetMstStockView", ReplyAction:="http://tempuri.org/IMelbeVelService/GetMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetMstStockViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstStockView(ByVal request As PelnoVik.RS_MelbeVel.GetMstStockViewRequest) As PelnoVik.RS_MelbeVel.GetMstStockViewResponse
        
        ''' <summary>
        ''' The fault action joins "...ByAll_FServiceFault" plus "Fault". All_F is used as it stands
        ''' in the name and in every string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByAll_F", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByAll_FResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByAll_FServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByAll_F(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByAll_FRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByAll_FResponse
        
        ''' <summary>
        ''' The fault action joins "...ByActiveServiceFault" plus "Fault". ByActive and
        ''' ByStockCode_Active share the word Active but are separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByActive", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByActiveResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByActiveServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByActive(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByActiveRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByActiveResponse
        
        ''' <summary>
        ''' The reply action joins "...ByStockCode_ActiveRespo" plus "nse", and the fault action
        ''' "...ByStockCode_ActiveServ" plus "iceFaultFault". Each keeps _Active, which keeps it
        ''' distinct from GetFoEqtPositionTrnByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCode_Active", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCode_ActiveRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByStockCode_ActiveServ"& _ 
            "iceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByStockCode_Active(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveResponse
        
        ''' <summary>
        ''' The fault action joins "...ByqStkTrnIDService" plus "FaultFault". The lowercase q
        ''' matches GetFoEqtPositionTrnHstByqStkTrnID, earlier, and the two differ only by Hst.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByqStkTrnID", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByqStkTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtPositionTrnByqStkTrnIDService"& _ 
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtPositionTrnByqStkTrnID(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDRequest) As PelnoVik.RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDResponse
        
        ''' <summary>
        ''' A parameterless Sub, like DeleteAllFoEqtPositionTrn. No argument narrows it, and the
        ''' empty reply only confirms that the service finished without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/DeleteAllTran", ReplyAction:="http://tempuri.org/IMelbeVelService/DeleteAllTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/DeleteAllTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllTran()
        
        ''' <summary>
        ''' Single-line strings. The batch update and GetFoEqtBatchTrn, next, are two calls; what
        ''' the update wrote can be seen only through a later read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtBatchTran", ReplyAction:="http://tempuri.org/IMelbeVelService/UpdateFoEqtBatchTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/UpdateFoEqtBatchTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtBatchTran(ByVal request As PelnoVik.RS_MelbeVel.UpdateFoEqtBatchTranRequest) As PelnoVik.RS_MelbeVel.UpdateFoEqtBatchTranResponse
        
        ''' <summary>
        ''' Single-line strings GetFoEqtBatchTrn, GetFoEqtBatchTrnResponse and
        ''' GetFoEqtBatchTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetFoEqtBatchTrn", ReplyAction:="http://tempuri.org/IMelbeVelService/GetFoEqtBatchTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetFoEqtBatchTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoEqtBatchTrn(ByVal request As PelnoVik.RS_MelbeVel.GetFoEqtBatchTrnRequest) As PelnoVik.RS_MelbeVel.GetFoEqtBatchTrnResponse
        
        ''' <summary>
        ''' Single-line strings. Closed prices come back in GetPriceClosedResponse, separate from
        ''' the Multi and Single stock price reads earlier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetPriceClosed", ReplyAction:="http://tempuri.org/IMelbeVelService/GetPriceClosedResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetPriceClosedServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceClosed(ByVal request As PelnoVik.RS_MelbeVel.GetPriceClosedRequest) As PelnoVik.RS_MelbeVel.GetPriceClosedResponse
        
        ''' <summary>
        ''' Single-line strings GetERate, GetERateResponse and GetERateServiceFaultFault. GetERate
        ''' is used as it stands, alongside the three GetExchangeRate reads that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetERate", ReplyAction:="http://tempuri.org/IMelbeVelService/GetERateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetERateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetERate(ByVal request As PelnoVik.RS_MelbeVel.GetERateRequest) As PelnoVik.RS_MelbeVel.GetERateResponse
        
        ''' <summary>
        ''' The fault action joins "...MultiFundServiceFaultFa" plus "ult". The multi-fund,
        ''' single-fund and single-row exchange-rate reads are three operations, following the same
        ''' pattern as the limit-engine reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateMultiFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetExchangeRateMultiFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateMultiFundServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchangeRateMultiFund(ByVal request As PelnoVik.RS_MelbeVel.GetExchangeRateMultiFundRequest) As PelnoVik.RS_MelbeVel.GetExchangeRateMultiFundResponse
        
        ''' <summary>
        ''' The fault action joins "...SingleFundServiceFault" plus "Fault". It has the same tail as
        ''' GetLimitBreachesSingleFund but a different stem, so the full strings stay unique.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleFundServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchangeRateSingleFund(ByVal request As PelnoVik.RS_MelbeVel.GetExchangeRateSingleFundRequest) As PelnoVik.RS_MelbeVel.GetExchangeRateSingleFundResponse
        
        ''' <summary>
        ''' The fault action joins "...SingleRowServiceFaultFa" plus "ult". As with
        ''' GetLatestLimitEngineSingleRow, it reads one row per call, and this contract has no
        ''' batched form of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleRow", ReplyAction:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleRowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetExchangeRateSingleRowServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchangeRateSingleRow(ByVal request As PelnoVik.RS_MelbeVel.GetExchangeRateSingleRowRequest) As PelnoVik.RS_MelbeVel.GetExchangeRateSingleRowResponse
        
        ''' <summary>
        ''' Single-line strings GetVetoMultiFund, GetVetoMultiFundResponse and
        ''' GetVetoMultiFundServiceFaultFault. Veto is used as it stands, and the contract has no
        ''' single-fund form of this read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetVetoMultiFund", ReplyAction:="http://tempuri.org/IMelbeVelService/GetVetoMultiFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetVetoMultiFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoMultiFund(ByVal request As PelnoVik.RS_MelbeVel.GetVetoMultiFundRequest) As PelnoVik.RS_MelbeVel.GetVetoMultiFundResponse
        
        ''' <summary>
        ''' Single-line strings GetCurrentHolding, GetCurrentHoldingResponse and
        ''' GetCurrentHoldingServiceFaultFault. It is distinct from GetCurrentPurchaseLevel at the
        ''' top, which takes a plain Date; this one takes a request object and returns one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMelbeVelService/GetCurrentHolding", ReplyAction:="http://tempuri.org/IMelbeVelService/GetCurrentHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IMelbeVelService/GetCurrentHoldingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentHolding(ByVal request As PelnoVik.RS_MelbeVel.GetCurrentHoldingRequest) As PelnoVik.RS_MelbeVel.GetCurrentHoldingResponse
    End Interface
    
End Namespace
