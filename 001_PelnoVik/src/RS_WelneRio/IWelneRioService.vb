' Declares the client-side WCF service contract for a remote service with 52 request-reply
' operations, each of which may answer with a ServiceFault detail instead of a result. Six
' operations exchange plain Date, Integer, Double and Boolean values. One takes nothing and
' returns nothing. The other 45 each send one request object and receive one matching response
' object. Because every operation uses XmlSerializer and fixed Action strings, the operation
' names, parameter names and Action values make up the wire agreement and must match the service
' exactly, while ordering between calls is left entirely to the caller.
Option Strict On
Option Explicit On


Namespace RS_WelneRio
    
    ''' <summary>
    ''' ConfigurationName is the value a client endpoint's contract setting in application
    ''' configuration must name to select this interface. The interface can be renamed without
    ''' touching configuration, but changing this value means updating every endpoint that refers to
    ''' it. No SessionMode is given, so sessions are allowed but not required. The GeneratedCode
    ''' attribute only tags the type for tools and has no effect on calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_WelneRio.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' GetBondPrice sends eight separate values rather than a request object. Under
        ''' XmlSerializer each parameter travels as an element named after it, so renaming one here
        ''' but not in the service leaves the service reading a default value instead of the
        ''' caller's. The reply Action is the Action with "Response" appended, and the fault Action
        ''' appends "ServiceFaultFault". Date arguments with Local Kind carry a time-zone offset, so
        ''' a service in another zone may read them as a different clock time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' GetBNDByFundCode is the first operation to wrap its inputs in a request object and its
        ''' outputs in a response object. The operation name, its Action and both types belong
        ''' together, so a caller must build this specific request type; a request made for another
        ''' operation cannot be passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' GetShortTermBndPrice takes four values: two dates, a basis and a Double. Unlike
        ''' GetBondPrice, it takes no frequency, coupon rate, Boolean flag or purchase date. If the
        ''' service replies with a ServiceFault, no Double is produced and the call throws instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' GetBondYield has the same date, frequency, basis and coupon inputs as GetBondPrice,
        ''' takes v_dP where GetBondPrice takes v_dY, and has no purchase date. Its parameter
        ''' spellings (v_dtValdate, v_dtMatDate, v_dLCDNCDHol) are wire element names, so they must
        ''' stay as the service declares them and not be aligned with GetBondPrice's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' GetShortTermBndYield shares GetShortTermBndPrice's two dates and basis. Its fourth input
        ''' is v_dPrice where the price operation takes v_dYTM, and the result comes back as a
        ''' single Double in the reply body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' This is the only operation with ByRef parameters. v_dE and v_da are sent with the
        ''' request, and the values the service sets are written back into the caller's variables
        ''' when the reply arrives, alongside the Double return value. To receive those outputs, a
        ''' caller must pass variables. A literal or expression given for a ByRef argument is copied
        ''' to a temporary, so the returned value is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' Every call through this interface is synchronous: the calling thread waits for the
        ''' reply, a fault or the binding's send timeout. A timeout surfaces as TimeoutException
        ''' rather than FaultException, so callers handling only ServiceFault will not catch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As GetNAVbyValueDateRequest) As GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' A declared fault arrives as FaultException(Of ServiceFault). An exception the service
        ''' does not map to ServiceFault arrives as a plain FaultException. A handler that catches
        ''' only the typed form lets the untyped one propagate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As BondEVTRequest) As BondEVTResponse
        
        ''' <summary>
        ''' LoadBondHoldingbyStock and the next operation have separate Action strings and separate
        ''' request and response types. Nothing in this contract routes one to the other, so the
        ''' caller alone decides which one to invoke.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As LoadBondHoldingbyStockRequest) As LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' The service dispatches on the Action header. This operation's Action therefore reaches
        ''' only its own handler, even though its name extends LoadBondHoldingbyStock's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As LoadBondHoldingbyStocknFundRequest) As LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The underscore is part of the operation name and of all three derived Action strings.
        ''' Any rename must change Action, ReplyAction and the fault Action together, or replies and
        ''' faults will not match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As GetFoBndTranbyTradeDate_UploadedflagRequest) As GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' UpdateFoBndTrnbyDT and UpdateFoBndTrnbyDTWS are distinct operations with distinct
        ''' Actions and types. Sending one with the other's Action would make the service reject the
        ''' message as an unsupported action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As UpdateFoBndTrnbyDTRequest) As UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' The WS variant uses its own request and response types. Code written for
        ''' UpdateFoBndTrnbyDT cannot reuse those objects here and must build an
        ''' UpdateFoBndTrnbyDTWSRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As UpdateFoBndTrnbyDTWSRequest) As UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' UpdateFoBndTranUploadedFlag and GetFoBndTranbyUploadedFlag use separate request types.
        ''' Any link between a flag written by one call and the filter used by the other lies
        ''' outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As UpdateFoBndTranUploadedFlagRequest) As UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Like the other update operations, this one returns a response object, not a Sub.
        ''' Changing it to one-way would stop the caller from receiving the reply and any
        ''' ServiceFault the service raises.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As UpdateBondTranOmgeoFlagRequest) As UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' GetFoBndTranbyUploadedFlag and its withHolding counterpart are separate Actions.
        ''' Switching between them changes both the request type to build and the response type to
        ''' read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As GetFoBndTranbyUploadedFlagRequest) As GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' The withHolding variant has its own response type. Results from
        ''' GetFoBndTranbyUploadedFlag cannot be read through this type, or the reverse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As GetFoBndTranbyUploadedFlagwithHoldingRequest) As GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' Whatever the request asks for, the reply must deserialize into
        ''' GetDataDynamicallyResponse. XmlSerializer skips reply elements it cannot map to that
        ''' type's members instead of failing, so a mismatch can show up as missing values rather
        ''' than an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As GetDataDynamicallyRequest) As GetDataDynamicallyResponse
        
        ''' <summary>
        ''' No operation sets IsInitiating or IsTerminating, so the contract imposes no call order.
        ''' This operation may be called at any point relative to the others, and any sequence it
        ''' needs must be kept by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As InitializeBondPurchaseDTRequest) As InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' A large response can exceed the binding's MaxReceivedMessageSize. That limit is a
        ''' binding setting rather than part of this contract, and exceeding it fails the call with
        ''' a communication error instead of a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As AssignVetoandLimitTableRequest) As AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' BndDTwithLimit carries its data only inside BndDTwithLimitRequest and
        ''' BndDTwithLimitResponse. Adding an input means changing those types, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As BndDTwithLimitRequest) As BndDTwithLimitResponse
        
        ''' <summary>
        ''' GetFoBndTranByBreachID follows the same pattern as the other wrapped calls, with its own
        ''' Action and ServiceFault Action derived from the operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' UploadBoBndbyTranID is request-reply like every operation here. The caller learns the
        ''' outcome only from the response object or a fault, never by the call returning early.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' GetBndConfirmationPrintData returns everything in one reply message. The whole response
        ''' is buffered and deserialized before the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' AddFoBndTransaction and AddFoBndTransactionWS are separate operations with their own
        ''' Actions. Choosing one does not invoke the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse
        
        ''' <summary>
        ''' The WS variant needs an AddFoBndTransactionWSRequest. An AddFoBndTransactionRequest
        ''' cannot be passed here, even if its members look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As AddFoBndTransactionWSRequest) As AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' Any fault raised while the service handles GetHoldingForBndImpairment uses the fault
        ''' Action ending in "ServiceFaultFault" and the detail element named ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As GetHoldingForBndImpairmentRequest) As GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' GetTrnbyFundStockTradeDTProdType passes all of its selection inputs through the request
        ''' object. This contract sets no rule for empty or missing members, so their handling is
        ''' decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As GetTrnbyFundStockTradeDTProdTypeRequest) As GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' GetTrnbyMstBuyIDAccDate follows the wrapped pattern. Its response type is the only place
        ''' the reply's content can be read from.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As GetTrnbyMstBuyIDAccDateRequest) As GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' The digit in GetSettlement4Reversal is part of the name and of every derived Action
        ''' string, so it must match the service character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As GetSettlement4ReversalRequest) As GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' GetSettbySettID returns a GetSettbySettIDResponse. An empty or absent result is whatever
        ''' the service writes into that object, since this contract defines no rule for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As GetSettbySettIDRequest) As GetSettbySettIDResponse
        
        ''' <summary>
        ''' The operation name, including its exact spelling, is embedded in all three Action
        ''' strings. Changing it on only one side means the service no longer recognises the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As GetBNDCounponTrnRequest) As GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' GetHoldingbyHistDateStockFund sends its date as part of the request object. Date members
        ''' are subject to the same time-zone offset behaviour as the plain Date parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As GetHoldingbyHistDateStockFundRequest) As GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' GetTop1HoldingbyStock is an ordinary request-reply call. The contract does not fix how
        ''' many rows the response may carry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As GetTop1HoldingbyStockRequest) As GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' GetReverseRepoBndbyFundCode and the next two operations have separate Actions and types.
        ''' Nothing here groups or orders them, so each is invoked independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As GetReverseRepoBndbyFundCodeRequest) As GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' GetReverseRepoRDdata differs from GetReverseRepoREdata only by its name, which still
        ''' gives it distinct Action, ReplyAction and fault Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As GetReverseRepoRDdataRequest) As GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' GetReverseRepoREdata has its own request and response types. Results from
        ''' GetReverseRepoRDdata cannot be read through them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As GetReverseRepoREdataRequest) As GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' GetBondMstFundView and GetBondMstStockView form one pair of view operations, and
        ''' GetFoBondFundView and GetFoBondStockView form another. Each of the four has its own
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As GetBondMstFundViewRequest) As GetBondMstFundViewResponse
        
        ''' <summary>
        ''' GetBondMstStockView returns its rows inside GetBondMstStockViewResponse. Reading the
        ''' reply means going through that type's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As GetBondMstStockViewRequest) As GetBondMstStockViewResponse
        
        ''' <summary>
        ''' GetFoBondFundView is dispatched by its own Action. It is not an overload of
        ''' GetBondMstFundView, and the two never share a handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As GetFoBondFundViewRequest) As GetFoBondFundViewResponse
        
        ''' <summary>
        ''' GetFoBondStockView is request-reply with a declared ServiceFault, like the other view
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As GetFoBondStockViewRequest) As GetFoBondStockViewResponse
        
        ''' <summary>
        ''' UpdateFoBndTransaction returns a response object. The caller sees the result of the
        ''' update only through that object or a thrown fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As UpdateFoBndTransactionRequest) As UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' UpdateInstructionDT passes its table-shaped input inside the request object. A large
        ''' input counts against the same binding message size limits as a large reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As UpdateInstructionDTRequest) As UpdateInstructionDTResponse
        
        ''' <summary>
        ''' UpdateBreachAppDT and UpdateBreachAppDetDT are separate calls. Any requirement that one
        ''' run before the other is not enforced by this contract and must be kept by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As UpdateBreachAppDTRequest) As UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' UpdateBreachAppDetDT has its own Action. It cannot be combined with UpdateBreachAppDT
        ''' into a single call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As UpdateBreachAppDetDTRequest) As UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' This is the only operation with no parameters and no result. It is not marked one-way,
        ''' so it is still request-reply: the caller waits for an empty reply, and a ServiceFault
        ''' still arrives as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' GetRoundBond sends one Double and receives one Double, both as plain elements. It
        ''' carries no request or response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' The operation name is used exactly as spelled in all three Action strings. The service
        ''' must declare the same spelling for calls to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadate", ReplyAction:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondFoDORDAVIOTranUpadate(ByVal request As BondFoDORDAVIOTranUpadateRequest) As BondFoDORDAVIOTranUpadateResponse
        
        ''' <summary>
        ''' GetMstClientSIFlag returns its result inside a response object rather than as a plain
        ''' Boolean. Reading it means accessing that object's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstClientSIFlag(ByVal request As GetMstClientSIFlagRequest) As GetMstClientSIFlagResponse
        
        ''' <summary>
        ''' GetFoBndTranDuplicate is a request-reply call like the rest. Whatever duplicate result
        ''' it produces is carried in GetFoBndTranDuplicateResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranDuplicate", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranDuplicateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranDuplicateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranDuplicate(ByVal request As GetFoBndTranDuplicateRequest) As GetFoBndTranDuplicateResponse
        
        ''' <summary>
        ''' GetFoBndPositionTrnTranApproval has its own Action and fault Action. It shares neither
        ''' with the other FoBnd operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As GetFoBndPositionTrnTranApprovalRequest) As GetFoBndPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' GetP2PHoldingNStatic is the last operation in the contract. It follows the same pattern:
        ''' one request type, one response type and a ServiceFault serialized by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStatic", ReplyAction:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStaticResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStaticServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetP2PHoldingNStatic(ByVal request As GetP2PHoldingNStaticRequest) As GetP2PHoldingNStaticResponse
        
    End Interface
    
End Namespace
