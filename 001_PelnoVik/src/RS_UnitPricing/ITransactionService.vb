Namespace RS_UnitPricing
    ''' <summary>
    ''' This contract is generated from the service's metadata, and its attributes must keep
    ''' matching what the service exposes. A hand edit is replaced when the service reference is
    ''' updated. A change the service does not share also compiles cleanly and only fails when the
    ''' call is made.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_UnitPricing.ITransactionService")>  _
    Public Interface ITransactionService
        
        ''' <summary>
        ''' The service matches on the Action string, not on the method name, and compares it as
        ''' exact, case-sensitive text. ReplyAction is the action plus "Response", so this call
        ''' expects ".../ITransactionService/EqtDealResponse" back. tempuri.org is the namespace WCF
        ''' uses when a service sets none, so these strings stay valid only while the service keeps
        ''' that default namespace and the contract name ITransactionService.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EqtDeal", ReplyAction:="http://tempuri.org/ITransactionService/EqtDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/EqtDealServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EqtDeal(ByVal request As PelnoVik.RS_UnitPricing.EqtDealRequest) As PelnoVik.RS_UnitPricing.EqtDealResponse
        
        ''' <summary>
        ''' The fault actions in this interface are all built the same way: the operation's Action,
        ''' then the detail type name ServiceFault, then Fault. Here that gives
        ''' ".../UpdateEqtTransactionServiceFaultFault". A fault sent under that action with a
        ''' ServiceFault detail reaches the caller as FaultException(Of ServiceFault), and its
        ''' Detail property holds the deserialized object. A fault with any other detail arrives as
        ''' a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateEqtTransaction", ReplyAction:="http://tempuri.org/ITransactionService/UpdateEqtTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateEqtTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEqtTransaction(ByVal request As PelnoVik.RS_UnitPricing.UpdateEqtTransactionRequest) As PelnoVik.RS_UnitPricing.UpdateEqtTransactionResponse
        
        ''' <summary>
        ''' SupportFaults:=True tells WCF to read the ServiceFault detail with XmlSerializer, the
        ''' serializer already used for this operation's request and response. With it False, the
        ''' detail would go through DataContractSerializer, which reads XML by different rules. The
        ''' detail namespace follows the pattern a data contract gets by default from a CLR
        ''' namespace, here RiskkSvc. It differs from the tempuri namespace used in the actions, so
        ''' the two must not be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/TransferGridViewTable", ReplyAction:="http://tempuri.org/ITransactionService/TransferGridViewTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/TransferGridViewTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferGridViewTable(ByVal request As PelnoVik.RS_UnitPricing.TransferGridViewTableRequest) As PelnoVik.RS_UnitPricing.TransferGridViewTableResponse
        
        ''' <summary>
        ''' No operation here sets IsOneWay, so this is request-reply. The calling thread waits for
        ''' the reply, a fault or the binding's SendTimeout, which is one minute unless configured.
        ''' If the service needs 90 seconds, the client throws TimeoutException at 60 while the
        ''' service may keep working. No Begin/End or Task variant is declared, so a call made from
        ''' a UI thread freezes that thread for the whole wait.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/RollEQTCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/RollEQTCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/RollEQTCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollEQTCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.RollEQTCorpEvtRequest) As PelnoVik.RS_UnitPricing.RollEQTCorpEvtResponse
        
        ''' <summary>
        ''' The request and response classes define what travels, not this signature. XmlSerializer
        ''' writes only their public read/write properties and public fields, and it needs a public
        ''' parameterless constructor to build the response. A value kept in a private field or a
        ''' read-only property never leaves the client, and no error reports that it was left
        ''' behind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDate", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByUTAccPayDate(ByVal request As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateRequest) As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateResponse
        
        ''' <summary>
        ''' WCF rejects a contract in which two operations share an Action, throwing
        ''' InvalidOperationException while the client channel is being set up, before any message
        ''' is sent. Copying this block to add an operation and forgetting to edit the Action
        ''' therefore fails on the first use of the proxy, not on the first call of the new method.
        ''' The digit 2 in this action is matched as text like every other character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDate", ReplyAction:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTTBBy2SpecDate(ByVal request As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateRequest) As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateResponse
        
        ''' <summary>
        ''' This lookup and GetEvtDeclareTrnByID are two round trips, each with its own request
        ''' type. An ID read from this response reflects the service's data at the moment of this
        ''' call. The contract carries no version or token that ties it to a later by-ID call, so a
        ''' caller that feeds one into the other must handle the second call finding different data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUp", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareIDLookUp(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpResponse
        
        ''' <summary>
        ''' Each operation here that takes a message object takes its own request class and returns
        ''' its own response class. Handing GetEvtDeclareTrnByID a request built for
        ''' GetEvtDeclareTrnListNStatus or GetEvtDeclareIDLookUp therefore does not compile. That
        ''' type check is the client's only guard against mixing the three, since their actions
        ''' differ only after the shared text GetEvtDeclare.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByID", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareTrnByID(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException, which derives from
        ''' CommunicationException, so catch blocks around this call must list them from most to
        ''' least specific. With Catch ex As CommunicationException first, a ServiceFault from the
        ''' service lands there and its Detail is never read. TimeoutException is not a
        ''' CommunicationException and needs its own Catch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatusServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusResponse
        
        ''' <summary>
        ''' A list reply arrives as one message, and the binding refuses any received message larger
        ''' than maxReceivedMessageSize, which is 65,536 bytes unless configured. A 70,000-byte
        ''' reply fails on the client with a CommunicationException naming the exceeded quota, even
        ''' though the service finished its work. The limit is set on the endpoint's binding, and
        ''' nothing in this contract changes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCurEqtCorpList", ReplyAction:="http://tempuri.org/ITransactionService/GetCurEqtCorpListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCurEqtCorpListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurEqtCorpList(ByVal request As PelnoVik.RS_UnitPricing.GetCurEqtCorpListRequest) As PelnoVik.RS_UnitPricing.GetCurEqtCorpListResponse
        
        ''' <summary>
        ''' Action is written out in full, so it does not follow the method name. Renaming
        ''' GetAfterCorpEvtList in Visual Basic leaves ".../GetAfterCorpEvtList" on the wire.
        ''' Editing the Action string without a matching change on the service makes the service
        ''' turn the message away, and the client sees that as ActionNotSupportedException rather
        ''' than as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAfterCorpEvtList", ReplyAction:="http://tempuri.org/ITransactionService/GetAfterCorpEvtListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAfterCorpEvtListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAfterCorpEvtList(ByVal request As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListRequest) As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListResponse
        
        ''' <summary>
        ''' CalRatio takes bare parameters instead of a request message type. Under XmlSerializer,
        ''' each parameter name becomes an element name inside a "CalRatio" wrapper, and the result
        ''' returns as "CalRatioResult" inside "CalRatioResponse". Renaming the method or any
        ''' parameter changes those element names even though Action stays fixed, and the service
        ''' then no longer matches them. The Decimal arguments travel as xs:decimal, so their
        ''' precision is kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/CalRatio", ReplyAction:="http://tempuri.org/ITransactionService/CalRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/CalRatioServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, ByVal v_dTotalUnit As Decimal) As Decimal
        
        ''' <summary>
        ''' The contract sets no SessionMode and marks no operation IsInitiating or IsTerminating.
        ''' Nothing here therefore enforces an order among this call and RollEQTCorpEvt,
        ''' GetCurEqtCorpList, GetAfterCorpEvtList or GenerateCorpEvt, even though they share
        ''' CorpEvt in their names. Any order they need is kept only by the callers and the service,
        ''' and each call reaches the service with just the data in its own request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEqtCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtRequest) As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtResponse
        
        ''' <summary>
        ''' A text search for DeclareCorpEvt matches GetUnDeclareCorpEvt, DeleteUnDeclareCorpEvt and
        ''' DeleteDeclareCorpEvt alike. A replace on that fragment therefore edits three different
        ''' operations at once. Each of the three has its own Action, ReplyAction and fault Action,
        ''' and the three strings of any one operation have to change together or not at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtResponse
        
        ''' <summary>
        ''' This operation and DeleteDeclareCorpEvt have separate actions and separate message
        ''' types. A request built for one cannot be sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteUnDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtResponse
        
        ''' <summary>
        ''' The action differs from DeleteUnDeclareCorpEvt only by the "Un" in the name. The service
        ''' dispatches on the full string, so the two must stay distinct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtResponse
        
        ''' <summary>
        ''' The fault action is split across two lines and joins into
        ''' ".../GetBoEqtEvtDeclareTrnByExeDateServiceFaultFault". Any space or line break added
        ''' inside a quoted piece becomes part of the action and breaks the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDate", ReplyAction:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDateServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoEqtEvtDeclareTrnByExeDate(ByVal request As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateRequest) As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateResponse
        
        ''' <summary>
        ''' On a SOAP 1.1 binding such as BasicHttpBinding, the Action travels as the HTTP
        ''' SOAPAction header. On SOAP 1.2 bindings with WS-Addressing it travels in the Action
        ''' header of the envelope. Either way the service dispatches on
        ''' ".../GetTranByCycleEvtDecID" taken from the message, so a message whose body fits but
        ''' whose action is wrong is still refused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByCycleEvtDecID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDRequest) As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDResponse
        
        ''' <summary>
        ''' If this call times out, the client cannot tell whether the service finished it. Calling
        ''' it again may repeat the work unless the service guards against that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GenerateCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/GenerateCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GenerateCorpEvtServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.GenerateCorpEvtRequest) As PelnoVik.RS_UnitPricing.GenerateCorpEvtResponse
        
        ''' <summary>
        ''' XmlSerializer skips elements it does not recognise and leaves absent ones at whatever
        ''' value the response class's constructor set. If the service drops a field from this
        ''' reply, the client gets Nothing or 0 for it without any error. If the service adds a
        ''' field, it is ignored. Neither change shows up until someone reads the wrong value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleCurrByEvtID(ByVal request As PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDRequest) As PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDResponse
        
        ''' <summary>
        ''' UpdateStatusByEvtID and UpdateSettleCurrByEvtID take different requests, so applying
        ''' both to one event takes two round trips. If the second call fails, whatever the first
        ''' did on the service has still finished. The client must decide how to handle that
        ''' half-done state, because nothing in this contract undoes the first call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateStatusByEvtID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateStatusByEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateStatusByEvtIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStatusByEvtID(ByVal request As PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDRequest) As PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDResponse
        
        ''' <summary>
        ''' The method name, Action, ReplyAction, fault Action and both message type names all carry
        ''' the same text, DupEqtSecurityCalsavo, but they are independent strings and identifiers.
        ''' Changing the request class name leaves the Action as it is, and changing the Action
        ''' leaves the class names as they are. Keeping them in step is done by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavo", ReplyAction:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupEqtSecurityCalsavo(ByVal request As PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoRequest) As PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoResponse
        
        ''' <summary>
        ''' XmlSerializer builds serialization code for the request and response types the first
        ''' time they are needed in a process. The first call through this contract is therefore
        ''' noticeably slower than later ones. That cost is paid once per process, not per call,
        ''' unless serializers were pre-generated for the assembly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EqtTransfer", ReplyAction:="http://tempuri.org/ITransactionService/EqtTransferResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/EqtTransferServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EqtTransfer(ByVal request As PelnoVik.RS_UnitPricing.EqtTransferRequest) As PelnoVik.RS_UnitPricing.EqtTransferResponse
        
        ''' <summary>
        ''' The address and binding this call uses come from the client endpoint whose contract
        ''' attribute equals this interface's ConfigurationName, RS_UnitPricing.ITransactionService.
        ''' Every operation of a proxy built on that endpoint shares it. A binding change made for
        ''' one of them, such as a longer timeout, therefore applies to GetCDSAcc and to all the
        ''' others as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCDSAcc", ReplyAction:="http://tempuri.org/ITransactionService/GetCDSAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCDSAccServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDSAcc(ByVal request As PelnoVik.RS_UnitPricing.GetCDSAccRequest) As PelnoVik.RS_UnitPricing.GetCDSAccResponse
        
        ''' <summary>
        ''' Action, ReplyAction and the fault action are each split over two lines. Joined, the
        ''' action is ".../GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode" and the reply adds
        ''' "Response". The underscores are part of the text the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate"& _ 
            "_TrnCode", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate"& _ 
            "_TrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate"& _ 
            "_TrnCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest) As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse
        
        ''' <summary>
        ''' The split falls inside "ContraTrade". The joined strings are
        ''' ".../GetTransactionDataByPurchaseDate_ContraTrade" and the same text followed by
        ''' "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTrad"& _ 
            "e", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTrad"& _ 
            "eResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTrad"& _ 
            "eServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeRequest) As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceFaultF" and "ault". Joined, it reads
        ''' ".../GetLorvoVexPositionTrnByTradeDateCP_EQTSBLServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBL", ReplyAction:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBLServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal request As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest) As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse
        
        ''' <summary>
        ''' GetEQTHandlingFee, UpdateHandlingFeeList and GetselectedHandlingFee share HandlingFee in
        ''' their actions but differ in case. EQT here is upper case, and selected below is lower
        ''' case. Because actions are compared exactly, each must keep its case as written, even
        ''' where it does not match the pattern of its neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEQTHandlingFee", ReplyAction:="http://tempuri.org/ITransactionService/GetEQTHandlingFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEQTHandlingFeeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTHandlingFee(ByVal request As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeRequest) As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeResponse
        
        ''' <summary>
        ''' If this request carries a collection, XmlSerializer writes one element per item. A list
        ''' of 500 rows therefore makes a message roughly 500 times the size of one row. The request
        ''' is limited by the service's own received-size limit in the same way that the reply is
        ''' limited by the client's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateHandlingFeeList", ReplyAction:="http://tempuri.org/ITransactionService/UpdateHandlingFeeListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateHandlingFeeListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHandlingFeeList(ByVal request As PelnoVik.RS_UnitPricing.UpdateHandlingFeeListRequest) As PelnoVik.RS_UnitPricing.UpdateHandlingFeeListResponse
        
        ''' <summary>
        ''' Visual Basic identifiers ignore case, so GetSelectedHandlingFee and
        ''' GetselectedHandlingFee are the same name to the compiler. Recasing the method changes
        ''' nothing on the wire. The three strings keep their lower-case s, and a recased Action
        ''' would no longer match what the service compares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetselectedHandlingFee", ReplyAction:="http://tempuri.org/ITransactionService/GetselectedHandlingFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetselectedHandlingFeeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetselectedHandlingFee(ByVal request As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeRequest) As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeResponse
        
        ''' <summary>
        ''' The contract carries nothing that links this call to later ones, such as a session or a
        ''' correlation ID. If callers rely on data this call leaves on the service for a later
        ''' operation, whatever identifies that data has to travel in the request fields of both
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTable", ReplyAction:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveToTmpCorpEvtTable(ByVal request As PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableRequest) As PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableResponse
        
        ''' <summary>
        ''' The client cannot tell from a timeout whether the service ran this call. A blind retry
        ''' may run it a second time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ExecuteCshModule", ReplyAction:="http://tempuri.org/ITransactionService/ExecuteCshModuleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/ExecuteCshModuleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteCshModule(ByVal request As PelnoVik.RS_UnitPricing.ExecuteCshModuleRequest) As PelnoVik.RS_UnitPricing.ExecuteCshModuleResponse
        
        ''' <summary>
        ''' EqtDeal, PropDeal and SBLDeal share the Deal suffix, yet they are separate operations
        ''' with separate request and response types. A caller choosing among them does so in its
        ''' own code, and this contract does not route one to another. Only the text before Deal
        ''' tells their actions apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/PropDeal", ReplyAction:="http://tempuri.org/ITransactionService/PropDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/PropDealServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PropDeal(ByVal request As PelnoVik.RS_UnitPricing.PropDealRequest) As PelnoVik.RS_UnitPricing.PropDealResponse
        
        ''' <summary>
        ''' ".../GetTransaction" is the leading part of the actions for GetTransactionView,
        ''' GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode and
        ''' GetTransactionDataByPurchaseDate_ContraTrade. The service dispatches on the whole
        ''' string, so these stay distinct. A message built with one of the longer actions cut short
        ''' at GetTransaction would reach this operation instead of failing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransaction", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransaction(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionRequest) As PelnoVik.RS_UnitPricing.GetTransactionResponse
        
        ''' <summary>
        ''' What a caller can bind or show from this reply depends on the public members of the
        ''' response type. A column the service adds does not appear on the client until the
        ''' response class gains a matching public member. Until then the XML for that column
        ''' arrives and is dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionView", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionView(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionViewRequest) As PelnoVik.RS_UnitPricing.GetTransactionViewResponse
        
        ''' <summary>
        ''' A timeout or dropped connection does not show how far the service got with the batch.
        ''' The state should be checked before the call is repeated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/BatchTranProcess", ReplyAction:="http://tempuri.org/ITransactionService/BatchTranProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/BatchTranProcessServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchTranProcess(ByVal request As PelnoVik.RS_UnitPricing.BatchTranProcessRequest) As PelnoVik.RS_UnitPricing.BatchTranProcessResponse
        
        ''' <summary>
        ''' GetTranByEventID and GetTranByVoucherID differ only in the key their names point to,
        ''' EventID or VoucherID. The contract treats them as unrelated operations. Results from
        ''' calling both are not guaranteed to agree if data changes between the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByEventID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByEventIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByEventID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByEventIDRequest) As PelnoVik.RS_UnitPricing.GetTranByEventIDResponse
        
        ''' <summary>
        ''' A lookup that finds nothing can come back either as a ServiceFault or as a normal
        ''' response with empty content. The contract allows both, and only the service decides
        ''' which, so a caller should handle both rather than rely on one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByVoucherID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByVoucherIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByVoucherIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByVoucherID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByVoucherIDRequest) As PelnoVik.RS_UnitPricing.GetTranByVoucherIDResponse
        
        ''' <summary>
        ''' UpdateLorvoVexPositionTrn has its own request type, separate from the response types of
        ''' GetLorvoVexPositionTrnByTradeDateCP_EQTSBL and GetLorvoVexPositionTrn_SBL_Outstanding.
        ''' An object read through either Get call cannot be passed straight to this operation. Any
        ''' fields carried across have to be copied in the caller's code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexPositionTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnRequest) As PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnResponse
        
        ''' <summary>
        ''' Like the other operations whose names begin with Update, this is a Function that returns
        ''' a response type, not a Sub. Success is known only when the reply arrives. A caller that
        ''' ignores the returned object still waits for it and still receives a ServiceFault if one
        ''' is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateServiceView", ReplyAction:="http://tempuri.org/ITransactionService/UpdateServiceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateServiceViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateServiceView(ByVal request As PelnoVik.RS_UnitPricing.UpdateServiceViewRequest) As PelnoVik.RS_UnitPricing.UpdateServiceViewResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceFaultFa" and "ult". Joined, it reads
        ''' ".../GetLstTrnByProductTypeNPrincipalServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipal", ReplyAction:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipalServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLstTrnByProductTypeNPrincipal(ByVal request As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalRequest) As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalResponse
        
        ''' <summary>
        ''' The actions of GetClientViewListing and GetAccountViewListing differ only in the word
        ''' before ViewListing. Replacing Client with Account inside this block would turn it into a
        ''' second copy of GetAccountViewListing, which WCF rejects as a duplicate action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetClientViewListing", ReplyAction:="http://tempuri.org/ITransactionService/GetClientViewListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetClientViewListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewListing(ByVal request As PelnoVik.RS_UnitPricing.GetClientViewListingRequest) As PelnoVik.RS_UnitPricing.GetClientViewListingResponse
        
        ''' <summary>
        ''' Large listings are also limited by the binding's reader quotas, separately from
        ''' maxReceivedMessageSize. For example, maxStringContentLength defaults to 8,192, so a
        ''' single text value longer than that fails the reply even when the whole message is well
        ''' under 65,536 bytes. The client then throws before the response object is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAccountViewListing", ReplyAction:="http://tempuri.org/ITransactionService/GetAccountViewListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAccountViewListingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountViewListing(ByVal request As PelnoVik.RS_UnitPricing.GetAccountViewListingRequest) As PelnoVik.RS_UnitPricing.GetAccountViewListingResponse
        
        ''' <summary>
        ''' This call depends on no earlier call in the contract. Whatever client identification it
        ''' needs must sit in its own request, because the service receives nothing from
        ''' GetClientViewListing or from any other operation through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetClientViewTrans", ReplyAction:="http://tempuri.org/ITransactionService/GetClientViewTransResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetClientViewTransServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewTrans(ByVal request As PelnoVik.RS_UnitPricing.GetClientViewTransRequest) As PelnoVik.RS_UnitPricing.GetClientViewTransResponse
        
        ''' <summary>
        ''' Save and UpdateFoTradingLossTrn are separate operations with their own actions and
        ''' message types. The choice between them is made by the caller, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFoTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnResponse
        
        ''' <summary>
        ''' Fo appears in this name and in SaveFoTradingLossTrn, but not in GetTradingLossTrn,
        ''' GetBndTradingLossTrn or GetTradingLostByID below. The write and read actions are not
        ''' named symmetrically, so a search for FoTradingLoss finds only these two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnResponse
        
        ''' <summary>
        ''' ".../GetTradingLossTrn" is matched exactly, so it stays separate from
        ''' ".../GetBndTradingLossTrn", even though one is the other with Bnd removed. The two carry
        ''' different request and response types and are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTradingLossTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.GetTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.GetTradingLossTrnResponse
        
        ''' <summary>
        ''' Calls made one after another on one proxy are sent and answered in turn, each blocking
        ''' the caller. Fetching this and GetTradingLossTrn back to back therefore takes the sum of
        ''' both round trips. For example, two calls of 3 seconds each take about 6 seconds before
        ''' the second result is in hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetBndTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetBndTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetBndTradingLossTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnResponse
        
        ''' <summary>
        ''' The action reads GetTradingLostByID, with Lost, while its neighbours read TradingLoss.
        ''' The service matches the text as written, so the method and its three strings must keep
        ''' this spelling for as long as the service does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTradingLostByID", ReplyAction:="http://tempuri.org/ITransactionService/GetTradingLostByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTradingLostByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTradingLostByID(ByVal request As PelnoVik.RS_UnitPricing.GetTradingLostByIDRequest) As PelnoVik.RS_UnitPricing.GetTradingLostByIDResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceFaultF" and "ault". Joined, it reads
        ''' ".../GetLorvoVexPositionTrn_SBL_OutstandingServiceFaultFault", with the underscores kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_Outstanding", ReplyAction:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_OutstandingResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_OutstandingServiceFaultF"& _ 
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal request As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingRequest) As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingResponse
        
        ''' <summary>
        ''' A FaultException's Message property holds the fault reason text, while the fields of
        ''' ServiceFault are read from Detail. A handler for this or any other call that logs only
        ''' Message may lose what the detail carries, so it should read both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SBLDeal", ReplyAction:="http://tempuri.org/ITransactionService/SBLDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/SBLDealServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SBLDeal(ByVal request As PelnoVik.RS_UnitPricing.SBLDealRequest) As PelnoVik.RS_UnitPricing.SBLDealResponse
        
        ''' <summary>
        ''' The action text is SBLAdHodMaturity, with Hod, and like GetTradingLostByID it must stay
        ''' spelled exactly as written. SBLAdHodMaturity and ExecuteSBLMaturity are different
        ''' operations with different request types, so a request prepared for one cannot be sent
        ''' through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SBLAdHodMaturity", ReplyAction:="http://tempuri.org/ITransactionService/SBLAdHodMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/SBLAdHodMaturityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SBLAdHodMaturity(ByVal request As PelnoVik.RS_UnitPricing.SBLAdHodMaturityRequest) As PelnoVik.RS_UnitPricing.SBLAdHodMaturityResponse
        
        ''' <summary>
        ''' GetSBLBillingTran and GetSBLBillingDrillDown share the prefix GetSBLBilling, but their
        ''' request and response classes are distinct. A value from one response that the caller
        ''' wants to pass to the other has to be copied into the other's request by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLBillingTran", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLBillingTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLBillingTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLBillingTran(ByVal request As PelnoVik.RS_UnitPricing.GetSBLBillingTranRequest) As PelnoVik.RS_UnitPricing.GetSBLBillingTranResponse
        
        ''' <summary>
        ''' Whatever this returns reflects the service's data at the time of this call. If the
        ''' caller compares it with rows from GetSBLBillingTran or GetMstSBLByStock fetched in other
        ''' calls, the figures can disagree whenever data changes between those calls, since each
        ''' call sees its own moment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStock", ReplyAction:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalSBLUnitByFundByStock(ByVal request As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockRequest) As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockResponse
        
        ''' <summary>
        ''' EndpointNotFoundException derives from CommunicationException and is thrown when the
        ''' service address cannot be reached. It says nothing about this operation's action. It
        ''' surfaces on whichever call happens to be the first after the service becomes
        ''' unreachable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLGeneratedTran", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLGeneratedTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLGeneratedTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLGeneratedTran(ByVal request As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranRequest) As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranResponse
        
        ''' <summary>
        ''' If a caller invokes this once per row it expands, each invocation is a full blocking
        ''' round trip. Expanding 50 rows means 50 calls in sequence, each bounded by the
        ''' SendTimeout, so the total wait grows with the row count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDown", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDownResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDownServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLBillingDrillDown(ByVal request As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownRequest) As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownResponse
        
        ''' <summary>
        ''' XmlSerializerFormat defaults to Document style and Literal use when Style and Use are
        ''' not set, and no operation in this contract sets them. The request body is therefore
        ''' plain XML shaped by its class inside the SOAP envelope, with no SOAP encoding rules
        ''' applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleSBLTrn(ByVal request As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnRequest) As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnResponse
        
        ''' <summary>
        ''' If the reply is lost after the service has processed the request, repeating the call
        ''' sends the same request again. The service then receives it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/AddSBLBillingTrn", ReplyAction:="http://tempuri.org/ITransactionService/AddSBLBillingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/AddSBLBillingTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddSBLBillingTrn(ByVal request As PelnoVik.RS_UnitPricing.AddSBLBillingTrnRequest) As PelnoVik.RS_UnitPricing.AddSBLBillingTrnResponse
        
        ''' <summary>
        ''' No TransactionFlow attribute appears in this contract, so a client-side TransactionScope
        ''' does not make AddSBLBillingTrn and UpdateSBLBillingStatus commit or roll back together.
        ''' Each call completes on the service on its own, whatever happens to the caller's scope
        ''' afterwards.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatus", ReplyAction:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatusServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSBLBillingStatus(ByVal request As PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusRequest) As PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusResponse
        
        ''' <summary>
        ''' Under XmlSerializer, the property names of the request class become element names.
        ''' Renaming a property in that class changes the XML the service receives, unless an
        ''' XmlElement attribute pins the old name. Such a change compiles and only fails, or is
        ''' silently ignored, at run time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetMstSBLByStock", ReplyAction:="http://tempuri.org/ITransactionService/GetMstSBLByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetMstSBLByStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstSBLByStock(ByVal request As PelnoVik.RS_UnitPricing.GetMstSBLByStockRequest) As PelnoVik.RS_UnitPricing.GetMstSBLByStockResponse
        
        ''' <summary>
        ''' As with RollSBLMaturityInterest, a timeout here leaves the outcome unknown to the
        ''' client. Calling it again may repeat the work unless the service guards against that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ExecuteSBLMaturity", ReplyAction:="http://tempuri.org/ITransactionService/ExecuteSBLMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/ExecuteSBLMaturityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteSBLMaturity(ByVal request As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityRequest) As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceFault" and "Fault". Together they form the
        ''' usual "ServiceFaultFault" suffix after the operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterID", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLTotalMaturedUnitByMasterID(ByVal request As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDRequest) As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDResponse
        
        ''' <summary>
        ''' ServiceFault is the only fault type declared, for this and for every other operation in
        ''' the contract. A Catch for FaultException(Of ServiceFault) around any call here therefore
        ''' covers every typed fault the client can receive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCLAByParcelID", ReplyAction:="http://tempuri.org/ITransactionService/GetCLAByParcelIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCLAByParcelIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCLAByParcelID(ByVal request As PelnoVik.RS_UnitPricing.GetCLAByParcelIDRequest) As PelnoVik.RS_UnitPricing.GetCLAByParcelIDResponse
        
        ''' <summary>
        ''' RollSBLMaturityInterest sends an empty request and receives an empty reply, but it is
        ''' not one-way. The caller blocks until the service finishes, and a ServiceFault is raised
        ''' here. After a timeout the client cannot tell whether the work completed. Calling it
        ''' again may run the work twice unless the service guards against that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/RollSBLMaturityInterest", ReplyAction:="http://tempuri.org/ITransactionService/RollSBLMaturityInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/RollSBLMaturityInterestServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RollSBLMaturityInterest()
        
        ''' <summary>
        ''' The WCF proxy keeps no cache of responses. Showing the same view twice means two round
        ''' trips, and the second result may differ from the first if the service's data changed in
        ''' between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLHoldingView", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLHoldingViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLHoldingViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLHoldingView(ByVal request As PelnoVik.RS_UnitPricing.GetSBLHoldingViewRequest) As PelnoVik.RS_UnitPricing.GetSBLHoldingViewResponse
        
        ''' <summary>
        ''' If the request carries a date taken from DateTime.Now, its Kind is Local, and
        ''' XmlSerializer sends it with the machine's UTC offset. A client at UTC+8 sending midnight
        ''' sends 00:00+08:00, which a service reading in UTC sees as 16:00 on the previous day. A
        ''' date with Kind Unspecified goes out with no offset, and one with Kind Utc goes out with
        ''' Z.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDate", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLInterestByMasterIDDate(ByVal request As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateRequest) As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateResponse
        
        ''' <summary>
        ''' The verb sits in the middle of this name, after IncomeAdj, unlike UpdateEqtTransaction
        ''' or UpdateFoTradingLossTrn, where it leads. A search for operations whose names start
        ''' with Update will not find this one or IncomeAdjSplitTran.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTran", ReplyAction:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IncomeAdjUpdateTran(ByVal request As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranRequest) As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranResponse
        
        ''' <summary>
        ''' IncomeAdjUpdateTran and IncomeAdjSplitTran take different request types, so a request
        ''' prepared for one cannot be sent as the other. Moving between them means building the
        ''' other request and copying the needed fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/IncomeAdjSplitTran", ReplyAction:="http://tempuri.org/ITransactionService/IncomeAdjSplitTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/IncomeAdjSplitTranServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IncomeAdjSplitTran(ByVal request As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranRequest) As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranResponse
        
        ''' <summary>
        ''' This list and GetFoDORDAVIOTransactionTrn_ErrorCount are separate calls. A count taken before
        ''' or after this call is not guaranteed to equal the number of rows it returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_Error", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrn_Error(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorResponse
        
        ''' <summary>
        ''' This takes a request object, while GetFoDORDAVIOTransactionTrn_ErrorCount takes nothing.
        ''' A count taken after this call reflects whatever this call changed only if this call
        ''' finished before the count request reached the service. That holds when the two run one
        ''' after another on the same thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOTransactionTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnRequest) As PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnResponse
        
        ''' <summary>
        ''' The error count comes back as a Double, not an Integer. Storing it in an Integer needs
        ''' an explicit conversion under Option Strict On. The fault action is split into
        ''' "ServiceFaultFa" and "ult", which join with no gap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCount", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCountServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double
        
        ''' <summary>
        ''' This returns a response type rather than only throwing. Whether a validation problem
        ''' comes back inside the response or as a ServiceFault is up to the service, so callers
        ''' need to check the response content as well as catch the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ValidateXenosImportData", ReplyAction:="http://tempuri.org/ITransactionService/ValidateXenosImportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/ValidateXenosImportDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateXenosImportData(ByVal request As PelnoVik.RS_UnitPricing.ValidateXenosImportDataRequest) As PelnoVik.RS_UnitPricing.ValidateXenosImportDataResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceFaul" and "tFault". Joined, it reads
        ''' ".../GetFoDORDAVIOTransactionTrnByUploadFlagEXCServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXC", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCServiceFaul"& _ 
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse
        
        ''' <summary>
        ''' All three action strings are split inside the word "Upload". This operation's action
        ''' text starts with the text of the GetFoDORDAVIOTransactionTrnByUploadFlagEXC action above. The
        ''' two still dispatch separately only because the service compares the whole string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpl"& _ 
            "oad", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpl"& _ 
            "oadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpl"& _ 
            "oadServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse
        
        ''' <summary>
        ''' The fault action is split between "ServiceF" and "aultFault". Joined, it reads
        ''' ".../ImportFromProgramInvestorTranUploadFileServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFile", ReplyAction:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFileServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportFromProgramInvestorTranUploadFile(ByVal request As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileRequest) As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileResponse
        
        ''' <summary>
        ''' ByRef r_iRec makes the parameter travel both ways. The caller's value goes out in the
        ''' request, and the service's value comes back in the reply and overwrites the caller's
        ''' variable when the call returns. If the call throws, the assignment never happens and the
        ''' variable keeps its old value, so it must not be read as a result after an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoring", ReplyAction:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoringServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetAMLTransactionMonitoring(ByVal v_dtEndDate As Date, ByRef r_iRec As Integer)
        
        ''' <summary>
        ''' The count comes back as a bare Integer with no request parameters, while
        ''' GetXenosSchedulerException uses message types. The count and the list are separate
        ''' calls, so the count can differ from the number of rows the next call returns if the data
        ''' changes in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCount", ReplyAction:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCountServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetXenosSchedulerExceptionCount() As Integer
        
        ''' <summary>
        ''' The action ".../GetXenosSchedulerException" is the leading part of
        ''' ".../GetXenosSchedulerExceptionCount". A replace that shortens the count's action to
        ''' this text would produce a duplicate action, which WCF rejects when the contract is
        ''' loaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerException", ReplyAction:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetXenosSchedulerException(ByVal request As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionRequest) As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionResponse
        
        ''' <summary>
        ''' Nothing in this contract reserves or locks what this call returns. If a caller edits the
        ''' result and sends it back through another operation, changes made by others in between
        ''' are not detected by anything here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreen", ReplyAction:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreenServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPosTrnForEditingScreen(ByVal request As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenRequest) As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenResponse
        
        ''' <summary>
        ''' If this call throws, the client cannot tell from the exception alone whether the service
        ''' applied it. A timeout in particular leaves the outcome unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateTransactionBatchID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateTransactionBatchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UnitPricing.ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateTransactionBatchIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTransactionBatchID(ByVal request As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDRequest) As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDResponse
        
    End Interface
    
End Namespace
