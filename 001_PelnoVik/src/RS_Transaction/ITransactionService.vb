Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Transaction
    
    ''' <summary>
    ''' ConfigurationName must match the contract named on the client endpoint in the application
    ''' configuration, or the channel cannot be created from configuration. The type is marked as
    ''' tool-generated. The Action strings, fault contracts and serializer settings on each member
    ''' describe the service's wire format, so they must agree with the service and not be tuned on
    ''' this side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Transaction.ITransactionService")>  _
    Public Interface ITransactionService
        
        ''' <summary>
        ''' Every operation here follows one Action pattern: the contract prefix plus the method
        ''' name, with "Response" added for ReplyAction and "ServiceFaultFault" added for the fault
        ''' Action. New or edited members should copy this pattern exactly, because the service
        ''' dispatches on the Action text. The call is synchronous, so the caller's thread waits
        ''' until a reply arrives or until the binding's send timeout raises a TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EqtDeal", ReplyAction:="http://tempuri.org/ITransactionService/EqtDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/EqtDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EqtDeal(ByVal request As EqtDealRequest) As EqtDealResponse
        
        ''' <summary>
        ''' The fault contract's Name and Namespace fix the element name and namespace of the fault
        ''' detail. The client matches incoming detail on both. If either differs from what the
        ''' service writes, the detail is not recognised, and the caller gets a plain FaultException
        ''' instead of FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateEqtTransaction", ReplyAction:="http://tempuri.org/ITransactionService/UpdateEqtTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateEqtTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEqtTransaction(ByVal request As UpdateEqtTransactionRequest) As UpdateEqtTransactionResponse
        
        ''' <summary>
        ''' SupportFaults:=true sends the ServiceFault detail through XmlSerializer, the same
        ''' serializer used for this operation's request and response. Without it,
        ''' DataContractSerializer would handle the fault detail. That serializer can fail to read a
        ''' detail written for XmlSerializer, even though the fault Action still matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/TransferGridViewTable", ReplyAction:="http://tempuri.org/ITransactionService/TransferGridViewTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/TransferGridViewTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferGridViewTable(ByVal request As TransferGridViewTableRequest) As TransferGridViewTableResponse
        
        ''' <summary>
        ''' A FaultException(Of ServiceFault) from this call leaves the channel usable, because the
        ''' service answered with a well-formed fault. Other communication failures can leave the
        ''' channel Faulted. A Faulted channel must be aborted and replaced before any operation of
        ''' this contract is called again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/RollEQTCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/RollEQTCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/RollEQTCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollEQTCorpEvt(ByVal request As RollEQTCorpEvtRequest) As RollEQTCorpEvtResponse
        
        ''' <summary>
        ''' Action values must be unique across the contract, and WCF refuses to build the contract
        ''' description if two operations share one. When copying a member as a template for a new
        ''' operation, change the name in all three Actions, not only in the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDate", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByUTAccPayDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByUTAccPayDate(ByVal request As GetTranByUTAccPayDateRequest) As GetTranByUTAccPayDateResponse
        
        ''' <summary>
        ''' The method name also names the operation in the contract description, because no
        ''' OperationContract Name is given. Two members cannot share that name, so an overload of
        ''' this method with another request type would need its own Name and its own three Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDate", ReplyAction:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUTTBBy2SpecDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUTTBBy2SpecDate(ByVal request As GetUTTBBy2SpecDateRequest) As GetUTTBBy2SpecDateResponse
        
        ''' <summary>
        ''' The only shape this declaration gives the call is its request and response types. The
        ''' XML that XmlSerializer writes and reads comes from those types' members and attributes,
        ''' so changing them changes the message body even when this line stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUp", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareIDLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareIDLookUp(ByVal request As GetEvtDeclareIDLookUpRequest) As GetEvtDeclareIDLookUpResponse
        
        ''' <summary>
        ''' This operation and GetEvtDeclareTrnListNStatus, next, have separate Actions and separate
        ''' request and response types. A response from one cannot be read as the other, so code
        ''' that switches between them must also switch the types it builds and reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByID", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareTrnByID(ByVal request As GetEvtDeclareTrnByIDRequest) As GetEvtDeclareTrnByIDResponse
        
        ''' <summary>
        ''' Every operation in this contract declares the same ServiceFault detail type. One Catch
        ''' of FaultException(Of ServiceFault) therefore handles the declared fault for any call
        ''' here. Faults the contract does not declare still arrive as the base FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEvtDeclareTrnListNStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEvtDeclareTrnListNStatus(ByVal request As GetEvtDeclareTrnListNStatusRequest) As GetEvtDeclareTrnListNStatusResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCurEqtCorpList", ReplyAction:="http://tempuri.org/ITransactionService/GetCurEqtCorpListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCurEqtCorpListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurEqtCorpList(ByVal request As GetCurEqtCorpListRequest) As GetCurEqtCorpListResponse
        
        ''' <summary>
        ''' Configuration finds this contract through the ConfigurationName string, not through the
        ''' CLR name. Renaming the interface or moving its namespace therefore leaves the configured
        ''' endpoint working only while that attribute value stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAfterCorpEvtList", ReplyAction:="http://tempuri.org/ITransactionService/GetAfterCorpEvtListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAfterCorpEvtListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAfterCorpEvtList(ByVal request As GetAfterCorpEvtListRequest) As GetAfterCorpEvtListResponse
        
        ''' <summary>
        ''' Unlike most operations, CalRatio takes bare parameters instead of one request object and
        ''' returns a bare Decimal. The parameter names and their order define the request body, and
        ''' the method name defines its wrapper element. Renaming or reordering any of them here,
        ''' without the same change on the service, means the service no longer finds the values it
        ''' expects. What each v_iRatioType value selects is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/CalRatio", ReplyAction:="http://tempuri.org/ITransactionService/CalRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/CalRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, ByVal v_dTotalUnit As Decimal) As Decimal
        
        ''' <summary>
        ''' After CalRatio's bare parameters, the contract returns to the single request-object and
        ''' response-object form. Under XmlSerializerFormat the two forms build their message bodies
        ''' differently, so moving an operation from one form to the other changes the wire format
        ''' and needs the same change on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateEqtCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEqtCorpEvt(ByVal request As UpdateEqtCorpEvtRequest) As UpdateEqtCorpEvtResponse
        
        ''' <summary>
        ''' The "Un" in this name appears in all three Actions, so this is a different operation
        ''' from any member without it. Adding or dropping it in one Action alone would send calls
        ''' under an Action that no longer pairs with the rest of this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnDeclareCorpEvt(ByVal request As GetUnDeclareCorpEvtRequest) As GetUnDeclareCorpEvtResponse
        
        ''' <summary>
        ''' This operation and DeleteDeclareCorpEvt, next, differ only by "Un" in the name, the
        ''' Actions and the request and response types. Because each method accepts only its own
        ''' request type, the compiler stops one operation's request from being sent under the
        ''' other's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/DeleteUnDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteUnDeclareCorpEvt(ByVal request As DeleteUnDeclareCorpEvtRequest) As DeleteUnDeclareCorpEvtResponse
        
        ''' <summary>
        ''' Nothing in this declaration shows whether a repeated call is harmless. A timeout on this
        ''' side does not reveal whether the service received the message, so a retry may reach a
        ''' service that already processed the first one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/DeleteDeclareCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteDeclareCorpEvt(ByVal request As DeleteDeclareCorpEvtRequest) As DeleteDeclareCorpEvtResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines and joins to
        ''' ".../GetBoEqtEvtDeclareTrnByExeDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDate", ReplyAction:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetBoEqtEvtDeclareTrnByExeDateServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoEqtEvtDeclareTrnByExeDate(ByVal request As GetBoEqtEvtDeclareTrnByExeDateRequest) As GetBoEqtEvtDeclareTrnByExeDateResponse
        
        ''' <summary>
        ''' Each operation carries its own copy of the FaultContract attribute; none is inherited
        ''' from the interface. A change to the fault type, Name or Namespace must be applied to
        ''' every member, including this one, or the operations will disagree about which fault
        ''' detail they can read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByCycleEvtDecIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByCycleEvtDecID(ByVal request As GetTranByCycleEvtDecIDRequest) As GetTranByCycleEvtDecIDResponse
        
        ''' <summary>
        ''' For this operation the three values are ".../GenerateCorpEvt",
        ''' ".../GenerateCorpEvtResponse" and ".../GenerateCorpEvtServiceFaultFault". Checking that
        ''' this same relation holds is a quick way to confirm any member has been edited correctly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GenerateCorpEvt", ReplyAction:="http://tempuri.org/ITransactionService/GenerateCorpEvtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GenerateCorpEvtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateCorpEvt(ByVal request As GenerateCorpEvtRequest) As GenerateCorpEvtResponse
        
        ''' <summary>
        ''' This operation and UpdateStatusByEvtID, next, share the "ByEvtID" suffix, but they have
        ''' separate Actions and types. Editing the declaration of one does not change the other,
        ''' and each call sends only its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateSettleCurrByEvtIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleCurrByEvtID(ByVal request As UpdateSettleCurrByEvtIDRequest) As UpdateSettleCurrByEvtIDResponse
        
        ''' <summary>
        ''' A normal return shows only that the service sent a non-fault reply. Any outcome the
        ''' service reports beyond that has to be read from the members of the response object,
        ''' because the declaration returns nothing else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateStatusByEvtID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateStatusByEvtIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateStatusByEvtIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStatusByEvtID(ByVal request As UpdateStatusByEvtIDRequest) As UpdateStatusByEvtIDResponse
        
        ''' <summary>
        ''' The name is used as it stands in all three Actions and is matched character by
        ''' character, including case. The spelling must therefore stay identical in the signature
        ''' and in each Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavo", ReplyAction:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/DupEqtSecurityCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupEqtSecurityCalsavo(ByVal request As DupEqtSecurityCalsavoRequest) As DupEqtSecurityCalsavoResponse
        
        ''' <summary>
        ''' The interface declares only synchronous methods and offers no Begin/End or Task-based
        ''' variant. A caller that must not block its thread has to run this call on another thread
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EqtTransfer", ReplyAction:="http://tempuri.org/ITransactionService/EqtTransferResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/EqtTransferServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EqtTransfer(ByVal request As EqtTransferRequest) As EqtTransferResponse
        
        ''' <summary>
        ''' The letters keep the case shown, "CDS" upper case and "Acc" mixed, in the signature and
        ''' in all three Actions. Because Actions are compared as exact text, changing the case of
        ''' any letter is a wire change, not a cosmetic one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCDSAcc", ReplyAction:="http://tempuri.org/ITransactionService/GetCDSAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCDSAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDSAcc(ByVal request As GetCDSAccRequest) As GetCDSAccResponse
        
        ''' <summary>
        ''' The split literals join with no separator. Action is
        ''' ".../ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode",
        ''' ReplyAction is the same plus "Response", and the fault Action is the same plus
        ''' "ServiceFaultFault". When editing, keep each joined value exact; a stray space at a
        ''' break changes the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate_TrnCo"& _ 
            "de", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionDataByFund_Stock_CP_TradeDate_TrnCo"& _ 
            "deServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal request As GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest) As GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse
        
        ''' <summary>
        ''' Joined, ReplyAction is ".../GetTransactionDataByPurchaseDate_ContraTradeResponse" and
        ''' the fault Action is ".../GetTransactionDataByPurchaseDate_ContraTradeServiceFaultFault".
        ''' The breaks fall inside words, so the pieces must be concatenated exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTrade", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTradeR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionDataByPurchaseDate_ContraTradeS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal request As GetTransactionDataByPurchaseDate_ContraTradeRequest) As GetTransactionDataByPurchaseDate_ContraTradeResponse
        
        ''' <summary>
        ''' Joined, ReplyAction is ".../GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse" and the
        ''' fault Action is ".../GetLorvoVexPositionTrnByTradeDateCP_EQTSBLServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBL", ReplyAction:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrnByTradeDateCP_EQTSBLSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal request As GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest) As GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse
        
        ''' <summary>
        ''' "EQT" is upper case here, while EqtDeal and EqtTransfer use "Eqt". Each Action keeps the
        ''' case written in it, so the names cannot be brought to one style on this side without
        ''' breaking dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetEQTHandlingFee", ReplyAction:="http://tempuri.org/ITransactionService/GetEQTHandlingFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetEQTHandlingFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTHandlingFee(ByVal request As GetEQTHandlingFeeRequest) As GetEQTHandlingFeeResponse
        
        ''' <summary>
        ''' This operation, GetEQTHandlingFee and GetselectedHandlingFee, next, are three distinct
        ''' operations. They share only the ServiceFault detail type and the serializer setting;
        ''' their Actions and their request and response types are separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateHandlingFeeList", ReplyAction:="http://tempuri.org/ITransactionService/UpdateHandlingFeeListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateHandlingFeeListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHandlingFeeList(ByVal request As UpdateHandlingFeeListRequest) As UpdateHandlingFeeListResponse
        
        ''' <summary>
        ''' Action matching is case-sensitive, so the lower-case "s" in GetselectedHandlingFee must
        ''' stay in all three Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetselectedHandlingFee", ReplyAction:="http://tempuri.org/ITransactionService/GetselectedHandlingFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetselectedHandlingFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetselectedHandlingFee(ByVal request As GetselectedHandlingFeeRequest) As GetselectedHandlingFeeResponse
        
        ''' <summary>
        ''' Like the other request-object operations, this one takes exactly one argument.
        ''' XmlSerializerFormat applies to both that request and the response, so any type used here
        ''' must be one XmlSerializer can handle, such as a public type with a parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTable", ReplyAction:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveToTmpCorpEvtTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveToTmpCorpEvtTable(ByVal request As SaveToTmpCorpEvtTableRequest) As SaveToTmpCorpEvtTableResponse
        
        ''' <summary>
        ''' Besides ServiceFault, this call can end in an undeclared fault, a communication error or
        ''' a timeout. Only the first surfaces as the typed FaultException(Of ServiceFault). The
        ''' others need their own Catch blocks if the caller is to tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ExecuteCshModule", ReplyAction:="http://tempuri.org/ITransactionService/ExecuteCshModuleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ExecuteCshModuleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteCshModule(ByVal request As ExecuteCshModuleRequest) As ExecuteCshModuleResponse
        
        ''' <summary>
        ''' This operation, EqtDeal and SBLDeal are separate operations, each with its own "...Deal"
        ''' Action and its own request and response types. A request object built for one cannot be
        ''' passed to another, because each signature accepts only its own type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/PropDeal", ReplyAction:="http://tempuri.org/ITransactionService/PropDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/PropDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PropDeal(ByVal request As PropDealRequest) As PropDealResponse
        
        ''' <summary>
        ''' This operation and GetTransactionView, next, are separate, and their Actions differ only
        ''' by the "View" suffix. The shorter name is contained in the longer one, so a text search
        ''' for "GetTransaction" also finds GetTransactionView,
        ''' GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode and others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransaction", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransaction(ByVal request As GetTransactionRequest) As GetTransactionResponse
        
        ''' <summary>
        ''' The Action strings are plain literals, not computed from the method name. Renaming the
        ''' method with a refactoring tool therefore leaves all three Actions unchanged, which keeps
        ''' the wire contract stable. Renaming the wire operation means editing the literals by
        ''' hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransactionView", ReplyAction:="http://tempuri.org/ITransactionService/GetTransactionViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransactionViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionView(ByVal request As GetTransactionViewRequest) As GetTransactionViewResponse
        
        ''' <summary>
        ''' Whatever the request carries travels in one message, and the reply comes back in one
        ''' message. A message larger than the binding's size quota makes the call fail with a
        ''' communication error; nothing is split into smaller messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/BatchTranProcess", ReplyAction:="http://tempuri.org/ITransactionService/BatchTranProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/BatchTranProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BatchTranProcess(ByVal request As BatchTranProcessRequest) As BatchTranProcessResponse
        
        ''' <summary>
        ''' The response is read in full before the method returns. A reply larger than the client
        ''' binding's maximum received message size fails the call instead of returning a partial
        ''' result, so large result sets need that quota raised in the client configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByEventID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByEventIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByEventID(ByVal request As GetTranByEventIDRequest) As GetTranByEventIDResponse
        
        ''' <summary>
        ''' This operation and GetTranByEventID differ only in the part after "GetTranBy", and each
        ''' has its own request type. The method a caller invokes decides which Action goes out;
        ''' nothing on this side chooses between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTranByVoucherID", ReplyAction:="http://tempuri.org/ITransactionService/GetTranByVoucherIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTranByVoucherIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByVoucherID(ByVal request As GetTranByVoucherIDRequest) As GetTranByVoucherIDResponse
        
        ''' <summary>
        ''' Keep "LorvoVex" and the rest of the name exactly as written in all three Actions. The
        ''' same token appears in GetLorvoVexPositionTrnByTradeDateCP_EQTSBL and
        ''' GetLorvoVexPositionTrn_SBL_Outstanding, which are separate operations with their own
        ''' Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateLorvoVexPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexPositionTrn(ByVal request As UpdateLorvoVexPositionTrnRequest) As UpdateLorvoVexPositionTrnResponse
        
        ''' <summary>
        ''' "View" is part of this operation name like any other letters, and the whole Action is
        ''' matched as one string. On the wire, this operation has no link to GetTransactionView or
        ''' the other names that contain "View".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateServiceView", ReplyAction:="http://tempuri.org/ITransactionService/UpdateServiceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateServiceViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateServiceView(ByVal request As UpdateServiceViewRequest) As UpdateServiceViewResponse
        
        ''' <summary>
        ''' Joined, the fault Action is ".../GetLstTrnByProductTypeNPrincipalServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipal", ReplyAction:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLstTrnByProductTypeNPrincipalServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLstTrnByProductTypeNPrincipal(ByVal request As GetLstTrnByProductTypeNPrincipalRequest) As GetLstTrnByProductTypeNPrincipalResponse
        
        ''' <summary>
        ''' This operation and GetAccountViewListing, next, differ only in the first word after
        ''' "Get". Each has its own request and response types, so calling the wrong method without
        ''' also swapping the types does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetClientViewListing", ReplyAction:="http://tempuri.org/ITransactionService/GetClientViewListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetClientViewListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewListing(ByVal request As GetClientViewListingRequest) As GetClientViewListingResponse
        
        ''' <summary>
        ''' Caller code never reads the ReplyAction strings, but they are part of the contract
        ''' description. Keeping each one exactly equal to the Action plus "Response" keeps that
        ''' description in line with the replies the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAccountViewListing", ReplyAction:="http://tempuri.org/ITransactionService/GetAccountViewListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAccountViewListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountViewListing(ByVal request As GetAccountViewListingRequest) As GetAccountViewListingResponse
        
        ''' <summary>
        ''' This name uses "Trans", while many others here use "Trn" or "Tran". The abbreviation
        ''' varies from member to member and must stay as each Action has it rather than being made
        ''' consistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetClientViewTrans", ReplyAction:="http://tempuri.org/ITransactionService/GetClientViewTransResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetClientViewTransServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewTrans(ByVal request As GetClientViewTransRequest) As GetClientViewTransResponse
        
        ''' <summary>
        ''' This operation and UpdateFoTradingLossTrn, next, differ only in the verb. They have
        ''' different request types, so a request built for one cannot be reused for the other; the
        ''' other type must be built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveFoTradingLossTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFoTradingLossTrn(ByVal request As SaveFoTradingLossTrnRequest) As SaveFoTradingLossTrnResponse
        
        ''' <summary>
        ''' The "Fo" prefix is shared with SaveFoTradingLossTrn but not with GetTradingLossTrn or
        ''' GetBndTradingLossTrn below. Names are matched exactly, so the prefix cannot be added to
        ''' or removed from one of them to line the group up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateFoTradingLossTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoTradingLossTrn(ByVal request As UpdateFoTradingLossTrnRequest) As UpdateFoTradingLossTrnResponse
        
        ''' <summary>
        ''' The Actions spell "Loss", while GetTradingLostByID further down has a different
        ''' spelling. Both are live operation names matched exactly, so they must not be merged or
        ''' made to agree on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTradingLossTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTradingLossTrn(ByVal request As GetTradingLossTrnRequest) As GetTradingLossTrnResponse
        
        ''' <summary>
        ''' The inserted "Bnd" makes this a different operation from GetTradingLossTrn, with
        ''' separate request and response types. Code that handles both results needs to work with
        ''' each type separately, even where the two results look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetBndTradingLossTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetBndTradingLossTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetBndTradingLossTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTradingLossTrn(ByVal request As GetBndTradingLossTrnRequest) As GetBndTradingLossTrnResponse
        
        ''' <summary>
        ''' The operation name is used as it stands in all three Actions, so it must not be
        ''' respelled here alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTradingLostByID", ReplyAction:="http://tempuri.org/ITransactionService/GetTradingLostByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTradingLostByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTradingLostByID(ByVal request As GetTradingLostByIDRequest) As GetTradingLostByIDResponse
        
        ''' <summary>
        ''' Joined, the fault Action is ".../GetLorvoVexPositionTrn_SBL_OutstandingServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_Outstanding", ReplyAction:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_OutstandingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetLorvoVexPositionTrn_SBL_OutstandingServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal request As GetLorvoVexPositionTrn_SBL_OutstandingRequest) As GetLorvoVexPositionTrn_SBL_OutstandingResponse
        
        ''' <summary>
        ''' "SBL" is upper case and stands at the start of this name and of SBLAdHodMaturity. Other
        ''' names carry it after "Get", as "_SBL_", or inside "EQTSBL". Each spelling belongs to its
        ''' own Action and is kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SBLDeal", ReplyAction:="http://tempuri.org/ITransactionService/SBLDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SBLDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SBLDeal(ByVal request As SBLDealRequest) As SBLDealResponse
        
        ''' <summary>
        ''' The operation name is used as it stands in all three Actions. A spelling change on this
        ''' side alone would send an Action the service does not dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SBLAdHodMaturity", ReplyAction:="http://tempuri.org/ITransactionService/SBLAdHodMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SBLAdHodMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SBLAdHodMaturity(ByVal request As SBLAdHodMaturityRequest) As SBLAdHodMaturityResponse
        
        ''' <summary>
        ''' This operation, GetSBLBillingDrillDown, AddSBLBillingTrn and UpdateSBLBillingStatus all
        ''' contain "SBLBilling", but each has a separate Action and separate types. This name ends
        ''' in "Tran" while AddSBLBillingTrn ends in "Trn", and both must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLBillingTran", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLBillingTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLBillingTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLBillingTran(ByVal request As GetSBLBillingTranRequest) As GetSBLBillingTranResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines and joins to
        ''' ".../GetTotalSBLUnitByFundByStockServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStock", ReplyAction:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTotalSBLUnitByFundByStockServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotalSBLUnitByFundByStock(ByVal request As GetTotalSBLUnitByFundByStockRequest) As GetTotalSBLUnitByFundByStockResponse
        
        ''' <summary>
        ''' Each method blocks until its reply arrives. Calling this and other operations one after
        ''' another on one thread therefore makes each call wait for the previous reply, and the
        ''' total time is the sum of the round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLGeneratedTran", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLGeneratedTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLGeneratedTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLGeneratedTran(ByVal request As GetSBLGeneratedTranRequest) As GetSBLGeneratedTranResponse
        
        ''' <summary>
        ''' A large result here must fit within the client's received-message and reader quotas.
        ''' When the binding buffers messages, XmlSerializer reads the reply only after the whole
        ''' message has been received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDown", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDownResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLBillingDrillDownServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLBillingDrillDown(ByVal request As GetSBLBillingDrillDownRequest) As GetSBLBillingDrillDownResponse
        
        ''' <summary>
        ''' "Unsettle" appears exactly as written in all three Actions. The service matches the full
        ''' Action text, so this word must not be changed to another form on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnsettleSBLTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleSBLTrn(ByVal request As GetUnsettleSBLTrnRequest) As GetUnsettleSBLTrnResponse
        
        ''' <summary>
        ''' Nothing on this side stops the same request from being sent twice, for example by a
        ''' retry after a timeout. A second send is a second message with the same Action, and
        ''' whether that is harmless depends on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/AddSBLBillingTrn", ReplyAction:="http://tempuri.org/ITransactionService/AddSBLBillingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/AddSBLBillingTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddSBLBillingTrn(ByVal request As AddSBLBillingTrnRequest) As AddSBLBillingTrnResponse
        
        ''' <summary>
        ''' Only the request type appears in the signature, so every input for this call travels
        ''' inside that request object. Changing what is sent means changing that type, not this
        ''' declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatus", ReplyAction:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateSBLBillingStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSBLBillingStatus(ByVal request As UpdateSBLBillingStatusRequest) As UpdateSBLBillingStatusResponse
        
        ''' <summary>
        ''' "Mst" is kept as written in the method name and in all three Actions. It is part of the
        ''' operation name and is matched as text like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetMstSBLByStock", ReplyAction:="http://tempuri.org/ITransactionService/GetMstSBLByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetMstSBLByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstSBLByStock(ByVal request As GetMstSBLByStockRequest) As GetMstSBLByStockResponse
        
        ''' <summary>
        ''' This operation and SBLAdHodMaturity both end in "Maturity", but they are separate
        ''' operations. RollSBLMaturityInterest, below, is a third one that takes no request, so it
        ''' cannot pass parameters to either of these.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ExecuteSBLMaturity", ReplyAction:="http://tempuri.org/ITransactionService/ExecuteSBLMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ExecuteSBLMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteSBLMaturity(ByVal request As ExecuteSBLMaturityRequest) As ExecuteSBLMaturityResponse
        
        ''' <summary>
        ''' Joined, the fault Action is ".../GetSBLTotalMaturedUnitByMasterIDServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterID", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLTotalMaturedUnitByMasterIDServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLTotalMaturedUnitByMasterID(ByVal request As GetSBLTotalMaturedUnitByMasterIDRequest) As GetSBLTotalMaturedUnitByMasterIDResponse
        
        ''' <summary>
        ''' Deserialization builds a new response object on every call. A response kept from an
        ''' earlier call holds the values the service sent at that time, and nothing on this side
        ''' refreshes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCLAByParcelID", ReplyAction:="http://tempuri.org/ITransactionService/GetCLAByParcelIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCLAByParcelIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCLAByParcelID(ByVal request As GetCLAByParcelIDRequest) As GetCLAByParcelIDResponse
        
        ''' <summary>
        ''' This is a Sub with no parameters, but it is not marked one-way. The call still blocks
        ''' until the service sends back an empty reply, and it can still throw FaultException(Of
        ''' ServiceFault). A normal return is the only confirmation the caller gets that the roll
        ''' completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/RollSBLMaturityInterest", ReplyAction:="http://tempuri.org/ITransactionService/RollSBLMaturityInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/RollSBLMaturityInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RollSBLMaturityInterest()
        
        ''' <summary>
        ''' This operation uses the request-object form, unlike RollSBLMaturityInterest just above,
        ''' which takes no parameters. The form is part of each operation's contract, so adding
        ''' parameters to that Sub or removing the request type here would each change the wire
        ''' format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLHoldingView", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLHoldingViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLHoldingViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLHoldingView(ByVal request As GetSBLHoldingViewRequest) As GetSBLHoldingViewResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines and joins to
        ''' ".../GetSBLInterestByMasterIDDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDate", ReplyAction:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSBLInterestByMasterIDDateServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLInterestByMasterIDDate(ByVal request As GetSBLInterestByMasterIDDateRequest) As GetSBLInterestByMasterIDDateResponse
        
        ''' <summary>
        ''' This operation and IncomeAdjSplitTran, next, share the "IncomeAdj" prefix and the "Tran"
        ''' suffix but have separate Actions. Each takes its own request type, so the compiler
        ''' catches a request built for one being passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTran", ReplyAction:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/IncomeAdjUpdateTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IncomeAdjUpdateTran(ByVal request As IncomeAdjUpdateTranRequest) As IncomeAdjUpdateTranResponse
        
        ''' <summary>
        ''' The request object is passed ByVal, so the caller's reference is never replaced. Values
        ''' produced by the service come back only through the returned response, unlike the ByRef
        ''' r_iRec in GetAMLTransactionMonitoring.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/IncomeAdjSplitTran", ReplyAction:="http://tempuri.org/ITransactionService/IncomeAdjSplitTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/IncomeAdjSplitTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IncomeAdjSplitTran(ByVal request As IncomeAdjSplitTranRequest) As IncomeAdjSplitTranResponse
        
        ''' <summary>
        ''' Joined, the fault Action is ".../GetFoDORDAVIOTransactionTrn_ErrorServiceFaultFault". The
        ''' underscore is part of the operation name and must stay in every Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_Error", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrn_Error(ByVal request As GetFoDORDAVIOTransactionTrn_ErrorRequest) As GetFoDORDAVIOTransactionTrn_ErrorResponse
        
        ''' <summary>
        ''' Four other operations here share the "FoDORDAVIOTransactionTrn" stem: two end in
        ''' "_Error" or "_ErrorCount", and two end in "ByUploadFlagEXC" or
        ''' "ByUploadFlagEXCBondUpload". Each is a separate Action, so the full name, not the stem,
        ''' decides which operation a call reaches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateFoDORDAVIOTransactionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOTransactionTrn(ByVal request As UpdateFoDORDAVIOTransactionTrnRequest) As UpdateFoDORDAVIOTransactionTrnResponse
        
        ''' <summary>
        ''' This operation has no request parameters and returns a bare Double read from the reply.
        ''' The return type is part of the reply schema; declaring a different type here without the
        ''' service changing too makes the reply fail to deserialize. Joined, the fault Action is
        ''' ".../GetFoDORDAVIOTransactionTrn_ErrorCountServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCount", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrn_ErrorCountServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double
        
        ''' <summary>
        ''' GetXenosSchedulerExceptionCount and GetXenosSchedulerException, below, share the "Xenos"
        ''' stem with this one, but all three are separate operations. This one takes a request
        ''' object, while the Count variant takes nothing and returns a bare Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ValidateXenosImportData", ReplyAction:="http://tempuri.org/ITransactionService/ValidateXenosImportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ValidateXenosImportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateXenosImportData(ByVal request As ValidateXenosImportDataRequest) As ValidateXenosImportDataResponse
        
        ''' <summary>
        ''' Joined, the fault Action is
        ''' ".../GetFoDORDAVIOTransactionTrnByUploadFlagEXCServiceFaultFault". This operation and
        ''' GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload are separate operations with separate
        ''' Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXC", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC(ByVal request As GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest) As GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse
        
        ''' <summary>
        ''' Joined, ReplyAction is ".../GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse" and
        ''' the fault Action is
        ''' ".../GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadServiceFaultFault". The name differs
        ''' from GetFoDORDAVIOTransactionTrnByUploadFlagEXC only by its suffix, so check which of the two
        ''' an edit targets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload", ReplyAction:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpl"& _ 
            "oadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpl"& _ 
            "oadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(ByVal request As GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest) As GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse
        
        ''' <summary>
        ''' Joined, ReplyAction is ".../ImportFromProgramInvestorTranUploadFileResponse" and the
        ''' fault Action is ".../ImportFromProgramInvestorTranUploadFileServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFile", ReplyAction:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFileRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ImportFromProgramInvestorTranUploadFileServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportFromProgramInvestorTranUploadFile(ByVal request As ImportFromProgramInvestorTranUploadFileRequest) As ImportFromProgramInvestorTranUploadFileResponse
        
        ''' <summary>
        ''' Unlike the other operations, r_iRec is passed ByRef. It is sent in the request, and the
        ''' value in the reply overwrites the caller's variable when the call returns, so the caller
        ''' must not rely on the value it passed in. v_dtEndDate is written as an xs:dateTime, and
        ''' its Kind decides whether a time-zone offset goes with it. The split fault Action joins
        ''' to ".../GetAMLTransactionMonitoringServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoring", ReplyAction:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAMLTransactionMonitoringServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetAMLTransactionMonitoring(ByVal v_dtEndDate As Date, ByRef r_iRec As Integer)
        
        ''' <summary>
        ''' This operation has no request parameters and returns a bare Integer. As with the other
        ''' bare results, the type must match the reply schema. Joined, the fault Action is
        ''' ".../GetXenosSchedulerExceptionCountServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCount", ReplyAction:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionCountServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetXenosSchedulerExceptionCount() As Integer
        
        ''' <summary>
        ''' Joined, the fault Action is ".../GetXenosSchedulerExceptionServiceFaultFault". This is a
        ''' separate operation from GetXenosSchedulerExceptionCount, with its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerException", ReplyAction:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetXenosSchedulerExceptionServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetXenosSchedulerException(ByVal request As GetXenosSchedulerExceptionRequest) As GetXenosSchedulerExceptionResponse
        
        ''' <summary>
        ''' XmlSerializer fills the response type from the reply body. Reply elements the type does
        ''' not declare are skipped, and declared members missing from the reply keep their default
        ''' values. As a result, a service-side addition does not break this call, but a
        ''' service-side rename leaves the matching member at its default without any error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreen", ReplyAction:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetPosTrnForEditingScreenServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPosTrnForEditingScreen(ByVal request As GetPosTrnForEditingScreenRequest) As GetPosTrnForEditingScreenResponse
        
        ''' <summary>
        ''' The order of members in this interface has no effect on dispatch, which goes by Action.
        ''' A new operation can go anywhere inside the interface, as long as its three Actions
        ''' follow the shared pattern and repeat no existing Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateTransactionBatchID", ReplyAction:="http://tempuri.org/ITransactionService/UpdateTransactionBatchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateTransactionBatchIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTransactionBatchID(ByVal request As UpdateTransactionBatchIDRequest) As UpdateTransactionBatchIDResponse
        
    End Interface
    
End Namespace
