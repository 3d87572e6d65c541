' Declares the WCF service contract that a client channel or proxy uses to call a remote service
' over SOAP. Each member is a request-reply operation, identified on the wire by its Action and
' ReplyAction strings. Every operation declares ServiceFault as a typed fault, and every operation
' uses XmlSerializer for both message bodies and faults. Some operations pass plain Date, Integer,
' Double and Boolean arguments and return a Double; the rest take one request object and return
' one response object. The contract's ConfigurationName is the key an endpoint entry in
' configuration must name to bind to this interface.
Namespace RS_OmgeoAdapter
    
    ''' <summary>
    ''' ConfigurationName must equal the contract value of the client endpoint in configuration;
    ''' renaming it here alone makes creating a client from configuration fail to find an endpoint.
    ''' No Namespace is set on the ServiceContract, so the default contract namespace applies, and
    ''' it forms the prefix of every action string below. GeneratedCodeAttribute marks the interface
    ''' as tool-produced, so hand edits are lost if the proxy is regenerated from the service's
    ''' metadata.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_OmgeoAdapter.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' Eight scalar arguments go out in declaration order and one Double comes back. In
        ''' XmlSerializer wrapped messages the parameter names become element names, so renaming or
        ''' reordering a parameter changes the request body, and the server would then no longer
        ''' read that value. The server dispatches on the Action string. Because of the
        ''' FaultContract, a ServiceFault thrown by the server surfaces on the client as
        ''' FaultException(Of ServiceFault) rather than a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' This is the first operation that passes a single request object and receives a single
        ''' response object. Arguments and results travel inside those types, so changes to what is
        ''' sent belong there. Action and ReplyAction must still match the server's strings exactly
        ''' for the call to be routed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Takes four scalars. Compared with GetBondPrice it carries no frequency, coupon, Boolean
        ''' or purchase date, and its rate argument is named v_dYTM instead of v_dY. The contract
        ''' performs no range checks, so zero, negative or inverted dates reach the server as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Takes GetBondPrice's inputs with v_dP in place of v_dY and without the purchase date,
        ''' and returns a Double. The last parameter is typed Boolean whatever its prefix suggests.
        ''' Its exact name is what appears in the message, so the caller passes a Boolean as
        ''' declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' Pairs with GetShortTermBndPrice, taking v_dPrice where that operation takes v_dYTM. The
        ''' date parameters are spelled v_dtValueDate and v_dtMaturityDate, unlike GetBondYield's
        ''' v_dtValdate and v_dtMatDate. These spellings are the element names sent, so aligning
        ''' them would change the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' This is the only operation with ByRef parameters. WCF sends v_dE and v_da in the
        ''' request, reads their new values from the reply, and writes them back into the caller's
        ''' variables alongside the Double return value. They sit between ByVal arguments, and
        ''' declaration order fixes the XML element order, so that order must not change. All six
        ''' Date parameters are value types, so any left unset is sent as Date.MinValue rather than
        ''' omitted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' Request object in, response object out. A server failure arrives as FaultException(Of
        ''' ServiceFault), whose Detail holds the ServiceFault object. Catching that type lets the
        ''' caller read the server's error content instead of only a message string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As GetNAVbyValueDateRequest) As GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' The action strings follow one pattern: contract namespace, contract name, then operation
        ''' name, with Response appended for the reply. The fault action appends the fault name
        ''' followed by Fault. A renamed method must keep these literal strings, or the server will
        ''' not recognise the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As BondEVTRequest) As BondEVTResponse
        
        ''' <summary>
        ''' SupportFaults:=True makes XmlSerializer, not the data contract serializer, read the
        ''' fault detail. ServiceFault must therefore be serializable by XmlSerializer for the typed
        ''' fault to be rebuilt on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As LoadBondHoldingbyStockRequest) As LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' This is a separate server operation from LoadBondHoldingbyStock, with its own request
        ''' type and action strings. WCF dispatches by action, not by argument shape, so the method
        ''' the caller invokes alone decides which handler runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As LoadBondHoldingbyStocknFundRequest) As LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The underscore is part of the operation name and therefore of all three action strings.
        ''' Removing it from the method name without matching the server would change the actions
        ''' the server compares against.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As GetFoBndTranbyTradeDate_UploadedflagRequest) As GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' Although the name suggests an update, this is still request-reply with a response
        ''' object. The caller blocks until the server finishes, and a server failure comes back as
        ''' a fault rather than being dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As UpdateFoBndTrnbyDTRequest) As UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Shares UpdateFoBndTrnbyDT's name stem but has its own request and response types and its
        ''' own actions. The two cannot be swapped by changing only the request object, because each
        ''' call reaches a different server handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As UpdateFoBndTrnbyDTWSRequest) As UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' Each call here is a separate request, and the contract declares no ordering between this
        ''' and the Get operations with similar names. Any read-then-update sequencing is up to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As UpdateFoBndTranUploadedFlagRequest) As UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Its request and response types are distinct from UpdateFoBndTranUploadedFlag's, even
        ''' though both names end in a flag update. Passing one operation's request to the other
        ''' does not compile, which keeps the two calls from being crossed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As UpdateBondTranOmgeoFlagRequest) As UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' The result comes inside the response object, which XmlSerializer builds from the reply
        ''' body. Elements in the reply that the response type does not declare are skipped rather
        ''' than raising an error, so a server-side addition goes unnoticed until the type is
        ''' updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As GetFoBndTranbyUploadedFlagRequest) As GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' The ReplyAction and fault Action literals are split with &amp; _ across lines, and WCF
        ''' compares the joined text. An edit that adds a space or breaks the join changes the
        ''' action, so the reply or fault no longer matches. Attribute arguments must be constants,
        ''' which is why only constant concatenation can appear here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingRespo"& _
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFa"& _
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As GetFoBndTranbyUploadedFlagwithHoldingRequest) As GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' One request object per call, with results read from the response after it returns. A
        ''' timeout or transport failure surfaces as TimeoutException or CommunicationException, not
        ''' as the declared ServiceFault, so callers need to handle both kinds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As GetDataDynamicallyRequest) As GetDataDynamicallyResponse
        
        ''' <summary>
        ''' No IsInitiating or IsTerminating setting is given on this or any other operation. The
        ''' contract therefore imposes no call order, and any operation may be the first or last
        ''' call on a channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As InitializeBondPurchaseDTRequest) As InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' Sends one request object and waits for its response. No ProtectionLevel is set here or
        ''' on the contract, so message protection follows whatever binding the endpoint is
        ''' configured with.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As AssignVetoandLimitTableRequest) As AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' Every operation shares the one ServiceFault type, so a caught fault does not by itself
        ''' say which operation failed. Code that handles faults from several of these calls must
        ''' track which call it made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As BndDTwithLimitRequest) As BndDTwithLimitResponse
        
        ''' <summary>
        ''' A lookup whose key travels inside the request object. The contract says nothing about
        ''' the reply when no record matches, so callers should inspect the response contents rather
        ''' than assume data is present.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' The Bo in this name and the Fo in neighbouring names are different operation names in
        ''' the action strings. The server treats them as unrelated operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' The whole response is received as one XmlSerializer message. If a large reply exceeds
        ''' the binding's maximum received message size, the client sees a CommunicationException
        ''' instead of a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' This call changes data on the server over request-reply. If the reply is lost after the
        ''' server has acted, the client sees a timeout or communication error even though the
        ''' change may have been applied, so a blind retry could apply it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Pairs with AddFoBndTransaction the same way UpdateFoBndTrnbyDTWS pairs with
        ''' UpdateFoBndTrnbyDT. It has separate types and actions, so the server handles the two as
        ''' different operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As AddFoBndTransactionWSRequest) As AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' The request and response type names follow the operation-name-plus-Request/Response
        ''' convention used throughout. Each operation therefore has its own wrapper pair, and
        ''' changing one operation's message shape does not affect another's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As GetHoldingForBndImpairmentRequest) As GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' Several selection values travel together in one request object rather than as separate
        ''' parameters. Adding a filter means changing the request type, not this signature,
        ''' provided the server reads the new element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As GetTrnbyFundStockTradeDTProdTypeRequest) As GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' Like every operation here it is synchronous, with no Begin/End or Task-returning variant
        ''' declared. A caller that must stay responsive has to run the call off its own thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As GetTrnbyMstBuyIDAccDateRequest) As GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' The digit in the name is part of the operation name and appears unchanged in each of its
        ''' action strings, so it must be kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As GetSettlement4ReversalRequest) As GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' Request object in, response object out. As with the rest, the contract declares no
        ''' caching, so each call makes a round trip to the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As GetSettbySettIDRequest) As GetSettbySettIDResponse
        
        ''' <summary>
        ''' The spelling in this method name is repeated in all three action strings. The method
        ''' name and those strings must only change together with the server's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As GetBNDCounponTrnRequest) As GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' A lookup whose inputs ride in the request object. Date values inside it are sent through
        ''' XmlSerializer as dateTime text, so Kind and time-zone handling follow that serializer's
        ''' rules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As GetHoldingbyHistDateStockFundRequest) As GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' Request and response objects. Nothing in the contract limits how many items the response
        ''' carries; that limit, if any, is decided on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As GetTop1HoldingbyStockRequest) As GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' First of three operations sharing the GetReverseRepo prefix. Each has its own request
        ''' type, so the compiler catches a request object passed to the wrong one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As GetReverseRepoBndbyFundCodeRequest) As GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' Differs from GetReverseRepoREdata by a single letter in its name and actions. A typo in
        ''' the action text would route to the other existing server operation rather than fail
        ''' outright.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As GetReverseRepoRDdataRequest) As GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' Counterpart of GetReverseRepoRDdata, with its own request, response and action strings.
        ''' Only the one-letter difference in the name separates the two on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As GetReverseRepoREdataRequest) As GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' First of four view operations whose names differ only by Bond versus FoBond and Fund
        ''' versus Stock. Each pairs with its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As GetBondMstFundViewRequest) As GetBondMstFundViewResponse
        
        ''' <summary>
        ''' Same shape as GetBondMstFundView but a distinct operation with distinct action strings.
        ''' Responses from the two are not interchangeable types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As GetBondMstStockViewRequest) As GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Uses the FoBond prefix where the previous two use BondMst. This name difference is what
        ''' the server dispatches on, so the two pairs must not be mixed up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As GetFoBondFundViewRequest) As GetFoBondFundViewResponse
        
        ''' <summary>
        ''' Last of the four view operations, with its own request and response pair and action
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As GetFoBondStockViewRequest) As GetFoBondStockViewResponse
        
        ''' <summary>
        ''' Changes server data through request-reply. As with AddFoBndTransaction, a lost reply
        ''' leaves the outcome unknown to the caller, so repeating the call needs care.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As UpdateFoBndTransactionRequest) As UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' Sends one request object and receives one response. A failure reported by the server
        ''' arrives as the declared ServiceFault, while transport problems arrive as communication
        ''' exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As UpdateInstructionDTRequest) As UpdateInstructionDTResponse
        
        ''' <summary>
        ''' Separate operation from UpdateBreachAppDetDT, with its own types. Calling one does not
        ''' invoke the other, so a caller needing both must make two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As UpdateBreachAppDTRequest) As UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Distinct from UpdateBreachAppDT only by Det in its name and action strings. It has its
        ''' own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As UpdateBreachAppDetDTRequest) As UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' The only Sub in the contract and the only operation with no parameters. It is not marked
        ''' IsOneWay, so the caller still waits for an empty reply, and server faults are reported
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' One Double in and one Double out, with the result produced on the server. Each call
        ''' costs a full round trip, even for a single numeric conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' The spelling of this name is carried verbatim into all three action strings. Any change
        ''' to the name has to be matched on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadate", ReplyAction:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondFoDORDAVIOTranUpadate(ByVal request As BondFoDORDAVIOTranUpadateRequest) As BondFoDORDAVIOTranUpadateResponse
        
        ''' <summary>
        ''' Request object in, response object out. Like the others, it surfaces server errors as
        ''' FaultException(Of ServiceFault) with the detail read by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstClientSIFlag(ByVal request As GetMstClientSIFlagRequest) As GetMstClientSIFlagResponse
        
        ''' <summary>
        ''' Last operation of the contract, in the same request/response object form as most others.
        ''' Adding a new operation after it needs matching Action, ReplyAction and fault strings, or
        ''' the server cannot dispatch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As GetFoBndPositionTrnTranApprovalRequest) As GetFoBndPositionTrnTranApprovalResponse
        
    End Interface
    
End Namespace
