' Defines the WCF service contract that callers use to talk to the remote IWelneRioService
' endpoint. Every operation is a request-reply SOAP call with its own explicit Action and
' ReplyAction URI, messages serialized by XmlSerializer, and a declared ServiceFault detail. Six
' operations take plain Date, Integer, Double and Boolean arguments and return a Double. One takes
' no arguments and returns nothing. The rest each take a single request object and return its
' paired response object. The contract holds no state and sets no call order; any sequence, such
' as reading transactions before updating their flags, is kept by callers and the service.
Namespace RS_RadarDerivative
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the
    ''' application configuration, or the channel factory cannot find the endpoint. No Namespace is
    ''' given, so the contract uses the default namespace, which the Action URIs below repeat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarDerivative.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' Eight scalar arguments travel as XML elements named after the parameters, so renaming or
        ''' retyping one here changes the message the service must read. SupportFaults:=true makes
        ''' the ServiceFault detail go through XmlSerializer too. The fault Name and Namespace must
        ''' match what the service writes; otherwise callers get a plain FaultException instead of
        ''' FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' Unlike the scalar pricing calls, this takes one request object and returns one response
        ''' object, so inputs and outputs live in the public members of those paired types. Under
        ''' XmlSerializer, only public read/write members with a public parameterless constructor on
        ''' the type are carried.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Sends only four scalars. It has no frequency, coupon rate, Boolean or purchase-date
        ''' argument, so a caller moving from GetBondPrice cannot pass those through this call. The
        ''' contract does no range check on v_iBasis; any rejection comes back from the service as a
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Shares GetBondPrice's frequency, basis, coupon-rate and Boolean inputs, but sends v_dP
        ''' where that call sends v_dY and has no purchase-date argument. The two calls are not
        ''' mirror images on the wire. The Boolean's element name is v_dLCDNCDHol exactly as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' Its first parameter is v_dtValueDate, with a capital D, where GetShortTermBndPrice uses
        ''' v_dtValuedate. XML element names are case-sensitive, so service and contract must agree
        ''' letter for letter. An element XmlSerializer does not recognise is skipped, and the
        ''' argument keeps its default value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' v_dE and v_da are ByRef, so they are written into the request and read back from the
        ''' reply. After the call they hold the service's values, alongside the Double result.
        ''' Passing an expression instead of a variable discards those returned values. The eleven
        ''' arguments mix four dates, so argument order must match this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' A ServiceFault raised by the service reaches the caller as FaultException(Of
        ''' ServiceFault). Timeouts, communication failures and undeclared faults arrive as other
        ''' exception types, so catching only the typed fault misses them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As GetNAVbyValueDateRequest) As GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' Action and ReplyAction are literal strings, independent of the method name. Renaming the
        ''' method leaves the wire Action unchanged, while editing either string stops the service
        ''' from matching this call or its reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As BondEVTRequest) As BondEVTResponse
        
        ''' <summary>
        ''' Has its own request and response types, separate from LoadBondHoldingbyStocknFund below.
        ''' A member added to one request type is not seen by the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As LoadBondHoldingbyStockRequest) As LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' WCF needs every operation in a contract to have a unique name and Action, so this cannot
        ''' be an overload of LoadBondHoldingbyStock. The caller chooses between the two by which
        ''' method it calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As LoadBondHoldingbyStocknFundRequest) As LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The underscore and the casing are part of both the method name and the Action string.
        ''' The service dispatches on the exact Action text, so a one-character difference leaves
        ''' the request unmatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As GetFoBndTranbyTradeDate_UploadedflagRequest) As GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' UpdateFoBndTrnbyDT and UpdateFoBndTrnbyDTWS below are distinct operations with distinct
        ''' message types. Calling one never runs the other at the contract level, and each call is
        ''' its own round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As UpdateFoBndTrnbyDTRequest) As UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Carries UpdateFoBndTrnbyDTWSRequest rather than the type used by UpdateFoBndTrnbyDT.
        ''' Under XmlSerializer, a response member present on the client type but missing from the
        ''' reply stays at its default value without raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As UpdateFoBndTrnbyDTWSRequest) As UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' The contract enforces no order between this update and the GetFoBndTranby reads. Any
        ''' read-then-update sequence is kept by the caller, and this declaration does not
        ''' coordinate concurrent callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As UpdateFoBndTranUploadedFlagRequest) As UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Like every operation here, this is request-reply because IsOneWay is left False. The
        ''' caller blocks until the reply arrives or the binding's send timeout elapses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As UpdateBondTranOmgeoFlagRequest) As UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' Returns whatever GetFoBndTranbyUploadedFlagResponse carries. The filter and the shape of
        ''' the result are fixed by the paired request and response types and by the service, not by
        ''' this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As GetFoBndTranbyUploadedFlagRequest) As GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' A separate operation from GetFoBndTranbyUploadedFlag, with its own message types, so the
        ''' two results cannot be swapped. Switching between them means changing both the request
        ''' and the response type in the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As GetFoBndTranbyUploadedFlagwithHoldingRequest) As GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' Nothing in the contract limits what this returns. Which data comes back is decided
        ''' entirely by the members of GetDataDynamicallyRequest and GetDataDynamicallyResponse and
        ''' by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As GetDataDynamicallyRequest) As GetDataDynamicallyResponse
        
        ''' <summary>
        ''' The interface has synchronous methods only, so this call ties up the calling thread for
        ''' the full round trip. A UI caller that must stay responsive has to make the call off the
        ''' UI thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As InitializeBondPurchaseDTRequest) As InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' XmlSerializerFormat has the default Document style and Literal use, so the request
        ''' object is written as literal XML under the operation's wrapper element. Changing Style
        ''' would change that layout and break matching with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As AssignVetoandLimitTableRequest) As AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' Its request and response types are separate from those of AssignVetoandLimitTable and
        ''' InitializeBondPurchaseDT. Data produced by those calls reaches this one only if the
        ''' caller copies it into BndDTwithLimitRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As BndDTwithLimitRequest) As BndDTwithLimitResponse
        
        ''' <summary>
        ''' Selection is driven by whatever members BndDTwithLimitRequest's sibling type
        ''' GetFoBndTranByBreachIDRequest exposes. If the service finds nothing, what the caller
        ''' receives is defined by the response type and the service, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' Returns a response object even where the caller may only care about success. Failures
        ''' declared by the service come back as FaultException(Of ServiceFault) rather than through
        ''' the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' Request-reply like the rest: the ReplyAction is stamped on the reply message. The client
        ''' matches the reply by that value, so the string must stay consistent with what the
        ''' service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' AddFoBndTransaction and AddFoBndTransactionWS below are two Actions with two request
        ''' types. Adding through one leaves the other untouched, and the caller must pick the one
        ''' whose request type matches the data it holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Uses AddFoBndTransactionWSRequest. Public members of that type that lack a public setter
        ''' are not written by XmlSerializer, so removing a setter silently drops that value from
        ''' the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As AddFoBndTransactionWSRequest) As AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' A typed ServiceFault does not by itself signal a broken connection. A caller can catch
        ''' FaultException(Of ServiceFault) here and keep using the proxy for further calls, unlike
        ''' after a communication error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As GetHoldingForBndImpairmentRequest) As GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' All selection inputs travel inside GetTrnbyFundStockTradeDTProdTypeRequest, so adding a
        ''' filter means changing that type on both sides. This operation line itself does not
        ''' change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As GetTrnbyFundStockTradeDTProdTypeRequest) As GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' Date members inside request types are written by XmlSerializer as xs:dateTime. A Date
        ''' whose Kind is Local carries the machine's UTC offset, and one with Kind Unspecified
        ''' carries none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As GetTrnbyMstBuyIDAccDateRequest) As GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' Has its own Action, separate from GetSettbySettID below. The two calls take unrelated
        ''' request types, so a result from one is not fed to the other unless the caller copies the
        ''' values across.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As GetSettlement4ReversalRequest) As GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' The Action text repeats the method name letter for letter. The service dispatches on
        ''' that string, so the two must be changed together with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As GetSettbySettIDRequest) As GetSettbySettIDResponse
        
        ''' <summary>
        ''' The Action string spells the name exactly as the method is declared. Altering the
        ''' letters in either the string or the method name, without the same change on the service,
        ''' breaks dispatch or the generated proxy call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As GetBNDCounponTrnRequest) As GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' Each call is an independent round trip with no session state in this contract. A caller
        ''' that needs holdings for several dates or funds makes one call per request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As GetHoldingbyHistDateStockFundRequest) As GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' How many rows the response carries, and which one is chosen, is not expressed here. It
        ''' is set by GetTop1HoldingbyStockResponse and by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As GetTop1HoldingbyStockRequest) As GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' First of three reverse-repo operations, each with its own message types and Action. They
        ''' share nothing at the contract level, so the caller supplies each request independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As GetReverseRepoBndbyFundCodeRequest) As GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' Differs from GetReverseRepoREdata only by its name, Action and message types. Choosing
        ''' the wrong one yields the other operation's response type, which the compiler catches
        ''' because the return types differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As GetReverseRepoRDdataRequest) As GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' Request-reply with a declared ServiceFault, like its two siblings above. Any other
        ''' exception type thrown by the service reaches the caller as an untyped fault or a
        ''' communication error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As GetReverseRepoREdataRequest) As GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' GetBondMstFundView and GetBondMstStockView below are parallel operations with separate
        ''' request and response types. Code written for one cannot pass its request object to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As GetBondMstFundViewRequest) As GetBondMstFundViewResponse
        
        ''' <summary>
        ''' Returns GetBondMstStockViewResponse. If the service adds members that this client-side
        ''' type does not declare, XmlSerializer ignores those elements when reading the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As GetBondMstStockViewRequest) As GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Parallel to GetFoBondStockView below, each with its own Action. Nothing here ties the
        ''' data of the two views together; that relationship exists only in the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As GetFoBondFundViewRequest) As GetFoBondFundViewResponse
        
        ''' <summary>
        ''' The fault Namespace names the RiskkSvc data contract namespace, not this contract's
        ''' namespace. ServiceFault must be serialized in that namespace for the typed fault to be
        ''' recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As GetFoBondStockViewRequest) As GetFoBondStockViewResponse
        
        ''' <summary>
        ''' Update calls return a response object rather than nothing. Any outcome the service
        ''' reports, other than a declared fault, has to be read from
        ''' UpdateFoBndTransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As UpdateFoBndTransactionRequest) As UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' The contract offers no transaction flow, so this update and any other update calls made
        ''' in sequence are not made atomic here. A failure partway leaves earlier calls' effects as
        ''' the service left them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As UpdateInstructionDTRequest) As UpdateInstructionDTResponse
        
        ''' <summary>
        ''' UpdateBreachAppDT and UpdateBreachAppDetDT below are separate round trips. If a caller
        ''' needs both, it must order them itself and handle a fault from the second after the first
        ''' has already returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As UpdateBreachAppDTRequest) As UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Its message types are separate from UpdateBreachAppDT's. Changes made to one request
        ''' type must be mirrored by hand if the other is meant to carry the same data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As UpdateBreachAppDetDTRequest) As UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' Declared as a Sub with no parameters, yet still request-reply because IsOneWay is not
        ''' set and a ReplyAction is given. The caller waits for an empty reply and can receive a
        ''' ServiceFault. With no arguments, the client cannot narrow what the service deletes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' Takes one Double and returns one Double, so each amount costs a full network round trip.
        ''' Rounding many amounts means one call per value. NaN and infinities are written as XML
        ''' float literals rather than rejected by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' The method name and Action are spelled exactly as declared, including the letters of
        ''' Upadate. The service matches on that Action text, so the spelling must stay identical on
        ''' both sides.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadate", ReplyAction:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondFoDORDAVIOTranUpadate(ByVal request As BondFoDORDAVIOTranUpadateRequest) As BondFoDORDAVIOTranUpadateResponse
        
        ''' <summary>
        ''' Returns GetMstClientSIFlagResponse rather than a bare Boolean. Whatever flag values
        ''' exist are read from that type's members, which default when the reply omits them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstClientSIFlag(ByVal request As GetMstClientSIFlagRequest) As GetMstClientSIFlagResponse
        
        ''' <summary>
        ''' The last operation in the contract, declared with the same three attributes as all the
        ''' others. A new operation added to the interface needs its own unique Action, a
        ''' ReplyAction, the ServiceFault FaultContract and XmlSerializerFormat(SupportFaults:=true)
        ''' to behave like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As GetFoBndPositionTrnTranApprovalRequest) As GetFoBndPositionTrnTranApprovalResponse
        
    End Interface
    
End Namespace
