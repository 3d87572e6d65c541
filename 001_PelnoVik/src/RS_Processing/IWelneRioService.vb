' Declares a WCF service contract that client code uses to call a remote SOAP service. The calls
' are either numeric calculations that take dates, integers, doubles and booleans, or record
' operations that send one request object and get back one response object. Every operation
' follows the same pattern: a SOAP action, a matching reply action, a typed ServiceFault fault
' contract, and XmlSerializer formatting. A proxy or channel built on this interface routes each
' method call to the remote operation by its action string. The contract is only usable while
' those strings and signatures match what the service exposes. Option Strict and Option Explicit
' stop implicit narrowing conversions and undeclared variables anywhere in the file.
Option Strict On
Option Explicit On

Namespace RS_Processing
    
    ''' <summary>
    ''' Interface that a client proxy or ChannelFactory implements at run time. The GeneratedCode
    ''' attribute marks it as tool-produced. ConfigurationName is the key a client endpoint's
    ''' contract setting must use to bind to it, so renaming the interface alone does not change
    ''' that key. Each member follows one naming scheme, shown here for GetRoundBond. The reply
    ''' action is the request action with Response appended, giving GetRoundBondResponse. The fault
    ''' action is the operation name followed by ServiceFaultFault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Processing.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' Sends two dates, two Integers, two Doubles, a Boolean and a purchase date as separate
        ''' parameters and receives a single Double. Under XmlSerializerFormat without a wrapper
        ''' type, each parameter name becomes an XML element name in the request body. Renaming
        ''' v_iFreq or any other parameter therefore changes the wire message even though the VB
        ''' call sites still compile. A ServiceFault raised by the service reaches the caller as
        ''' FaultException(Of ServiceFault), because the fault contract declares that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' Wrapped-message style: the whole request travels as one GetBNDByFundCodeRequest object
        ''' and the result as one GetBNDByFundCodeResponse. The message shape therefore lives in
        ''' those two types rather than in this signature. Adding a field means changing those types
        ''' to match the service, not this line. The XmlSerializerFormat attribute sets
        ''' SupportFaults to true. This makes the ServiceFault detail serialize with XmlSerializer
        ''' as well, consistent with the message bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Shorter variant of the Double-returning calculations: it takes two dates, one Integer
        ''' and one Double, and returns a Double. Its action differs from GetBondPrice, so the
        ''' service dispatches the two separately even though both return a Double. VB Date is
        ''' System.DateTime, which XmlSerializer writes as an xs:dateTime value. Any time-of-day or
        ''' kind information on the argument is carried along with the date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Takes a price-style Double (v_dP) where GetBondPrice takes v_dY and returns a Double.
        ''' The parameter names differ from GetBondPrice: v_dtValdate and v_dtMatDate here versus
        ''' v_dtValuedate and v_dtMaturityDate there. The final Boolean is also named v_dLCDNCDHol
        ''' here, not v_bLCDNCDHol. These names are part of the wire format and must stay exactly as
        ''' the service expects, even though they look inconsistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' Counterpart to GetShortTermBndPrice with the same four-argument shape, taking v_dPrice
        ''' instead of v_dYTM. Because parameter names map to element names, the capital D in
        ''' v_dtValueDate here must not be unified with v_dtValuedate in GetShortTermBndPrice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' The only operation with ByRef parameters. In WCF a ByRef argument becomes an in/out part
        ''' of the message. The caller's values of v_dE and v_da are sent in the request, and
        ''' whatever the service assigns comes back in the reply and overwrites the caller's
        ''' variables. The Double return value arrives alongside them. A caller that needs only the
        ''' return value must still pass variables it is prepared to see changed. If the call
        ''' faults, no reply is applied, so those variables keep their earlier values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' Wrapped-message operation: one GetNAVbyValueDateRequest goes out and one
        ''' GetNAVbyValueDateResponse comes back. Any inputs and outputs are fields of those types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As GetNAVbyValueDateRequest) As GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' Wrapped-message operation using BondEVTRequest and BondEVTResponse. Like every member
        ''' here, it is two-way because IsOneWay is not set. The caller blocks until the service
        ''' replies or the binding's send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As BondEVTRequest) As BondEVTResponse
        
        ''' <summary>
        ''' Request/response pair keyed by the LoadBondHoldingbyStock types. The next operation
        ''' repeats the name with a StocknFund suffix and has its own types and action, so the two
        ''' are separate operations on the wire, not overloads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As LoadBondHoldingbyStockRequest) As LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' Separate from LoadBondHoldingbyStock. Calling one never reaches the other, because
        ''' dispatch uses the action string, not the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As LoadBondHoldingbyStocknFundRequest) As LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The fault action string is split across two lines with a continuation. The joined text
        ''' must still read as the operation name followed by ServiceFaultFault, or typed faults
        ''' from the service will not match this contract. The same split appears on several later
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As GetFoBndTranbyTradeDate_UploadedflagRequest) As GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' Wrapped-message update operation. Its sibling UpdateFoBndTrnbyDTWS below has its own
        ''' action and its own request and response types, so the two cannot share payload objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As UpdateFoBndTrnbyDTRequest) As UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Distinct from UpdateFoBndTrnbyDT: the WS suffix appears in the method name, the action,
        ''' the reply action and both message types. Changing only one of these would break dispatch
        ''' or deserialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As UpdateFoBndTrnbyDTWSRequest) As UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' Wrapped-message operation whose request and response types are named for the
        ''' uploaded-flag update. Those types, not this signature, define what the service receives
        ''' and returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As UpdateFoBndTranUploadedFlagRequest) As UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Wrapped-message operation following the same action, reply and fault pattern as its
        ''' neighbours. The method name must stay identical to the action's last segment for the
        ''' reply action to line up as shown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As UpdateBondTranOmgeoFlagRequest) As UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' Wrapped-message query. GetFoBndTranbyUploadedFlagwithHolding below is a separate
        ''' operation with its own action and types, so each must be called explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As GetFoBndTranbyUploadedFlagRequest) As GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' This is another operation whose fault action is split by a line continuation. The joined
        ''' value must remain the operation name plus ServiceFaultFault for typed faults to
        ''' deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As GetFoBndTranbyUploadedFlagwithHoldingRequest) As GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' Takes a GetDataDynamicallyRequest and returns a GetDataDynamicallyResponse. Whatever
        ''' varies per call is carried inside those objects, because the contract itself fixes only
        ''' the two types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As GetDataDynamicallyRequest) As GetDataDynamicallyResponse
        
        ''' <summary>
        ''' Wrapped-message operation. Like every operation here it declares ServiceFault as its
        ''' fault type. Any other server-side exception reaches the client as a general
        ''' FaultException or a communication error, depending on service configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As InitializeBondPurchaseDTRequest) As InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' Request/response pair for AssignVetoandLimitTable. The action, reply action and fault
        ''' action all repeat the operation name, so renaming it means changing all three attribute
        ''' values together with the method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As AssignVetoandLimitTableRequest) As AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' Wrapped-message operation BndDTwithLimit. It has a separate action from
        ''' AssignVetoandLimitTable above, so the service treats the two as independent calls even
        ''' if they are used together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As BndDTwithLimitRequest) As BndDTwithLimitResponse
        
        ''' <summary>
        ''' Wrapped-message query using the ByBreachID request and response types. Any identifier it
        ''' needs travels inside GetFoBndTranByBreachIDRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' Wrapped-message operation UploadBoBndbyTranID. Being two-way, it lets the caller see a
        ''' ServiceFault if the service reports one, rather than failing silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' Returns a GetBndConfirmationPrintDataResponse for a GetBndConfirmationPrintDataRequest.
        ''' What data comes back is defined by the response type's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' Wrapped-message add operation. AddFoBndTransactionWS below mirrors it with WS-suffixed
        ''' action and types, in the same way UpdateFoBndTrnbyDT pairs with UpdateFoBndTrnbyDTWS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Separate from AddFoBndTransaction in action and message types. A request built for one
        ''' cannot be passed to the other without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As AddFoBndTransactionWSRequest) As AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' Wrapped-message query named for impairment holdings. It follows the same fault and
        ''' serializer settings as the rest of the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As GetHoldingForBndImpairmentRequest) As GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' Another operation whose fault action is split by a continuation. Besides that, it is a
        ''' standard wrapped request/response call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As GetTrnbyFundStockTradeDTProdTypeRequest) As GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' Wrapped-message query. Its action segment GetTrnbyMstBuyIDAccDate must match the service
        ''' exactly, including letter case, since actions are compared as strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As GetTrnbyMstBuyIDAccDateRequest) As GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' Wrapped-message operation. The digit in GetSettlement4Reversal is part of the action,
        ''' reply and fault action strings and of both type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As GetSettlement4ReversalRequest) As GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' Wrapped-message query by settlement ID, carried in GetSettbySettIDRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As GetSettbySettIDRequest) As GetSettbySettIDResponse
        
        ''' <summary>
        ''' The operation name is spelled GetBNDCounponTrn in the method, all three action strings
        ''' and both message types. That spelling must be kept, or the service will not recognise
        ''' the action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As GetBNDCounponTrnRequest) As GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' Another operation whose fault action is split across a continuation; the joined string
        ''' ends in ServiceFaultFault like the others. Otherwise it is a plain request/response
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As GetHoldingbyHistDateStockFundRequest) As GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' Wrapped-message query. Its name contains Top1, but how many rows come back depends on
        ''' the service and the response type, not this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As GetTop1HoldingbyStockRequest) As GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' Another fault action split by a continuation. This operation is otherwise a standard
        ''' wrapped call and is separate from the two GetReverseRepo operations that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As GetReverseRepoBndbyFundCodeRequest) As GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' Wrapped-message operation. GetReverseRepoRDdata and GetReverseRepoREdata differ by one
        ''' letter in every action string and type name. A typo in either would silently target the
        ''' other operation, or none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As GetReverseRepoRDdataRequest) As GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' Counterpart to GetReverseRepoRDdata with its own RE-named action and types. Keep the
        ''' pair distinct when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As GetReverseRepoREdataRequest) As GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' First of four view queries. The Mst and Fo variants each come in Fund and Stock forms,
        ''' each with a unique action and its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As GetBondMstFundViewRequest) As GetBondMstFundViewResponse
        
        ''' <summary>
        ''' Stock-form counterpart of GetBondMstFundView, dispatched by its own action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As GetBondMstStockViewRequest) As GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Fund-form query in the Fo pair. It is not interchangeable with GetBondMstFundView,
        ''' because the types and actions differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As GetFoBondFundViewRequest) As GetFoBondFundViewResponse
        
        ''' <summary>
        ''' Stock-form query in the Fo pair, with the same attribute settings as the other views.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As GetFoBondStockViewRequest) As GetFoBondStockViewResponse
        
        ''' <summary>
        ''' Wrapped-message update, distinct from the UpdateFoBndTrnbyDT and
        ''' UpdateFoBndTranUploadedFlag operations above, each of which has its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As UpdateFoBndTransactionRequest) As UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' Wrapped-message update named for instructions. Its payload shape is fixed by
        ''' UpdateInstructionDTRequest and UpdateInstructionDTResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As UpdateInstructionDTRequest) As UpdateInstructionDTResponse
        
        ''' <summary>
        ''' Wrapped-message update. UpdateBreachAppDetDT below is a separate operation whose name
        ''' adds Det, with its own action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As UpdateBreachAppDTRequest) As UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Separate from UpdateBreachAppDT. The two calls are independent on the wire, so any
        ''' required order between them is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As UpdateBreachAppDetDTRequest) As UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' The only Sub in the contract: it takes no parameters and returns nothing. It is still
        ''' two-way because IsOneWay is not set, so the caller waits for an empty reply and can
        ''' receive a ServiceFault. Making it one-way would require removing the fault contract,
        ''' since one-way operations cannot return faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' Takes one Double, v_dAmount, and returns one Double as bare parameters, not wrapper
        ''' objects. The element names on the wire come from the parameter name, and the reply
        ''' action is GetRoundBondResponse, derived as shown on the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' The operation name is spelled BondFoDORDAVIOTranUpadate in both the method and the action
        ''' URI. It must stay spelled that way to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadate", ReplyAction:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondFoDORDAVIOTranUpadate(ByVal request As BondFoDORDAVIOTranUpadateRequest) As BondFoDORDAVIOTranUpadateResponse
        
        ''' <summary>
        ''' Wrapped-message query returning a GetMstClientSIFlagResponse. It follows the same
        ''' action, reply and fault pattern as the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstClientSIFlag(ByVal request As GetMstClientSIFlagRequest) As GetMstClientSIFlagResponse
        
        ''' <summary>
        ''' Another fault action split by a continuation. Besides that, it is a standard wrapped
        ''' request/response query.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault"& _ 
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As GetFoBndPositionTrnTranApprovalRequest) As GetFoBndPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' Last operation in the contract. It is a wrapped request/response call with the same
        ''' fault and XmlSerializer settings, and the P2P and NStatic parts of its name appear
        ''' unchanged in every action string and type name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStatic", ReplyAction:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStaticResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetP2PHoldingNStaticServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetP2PHoldingNStatic(ByVal request As GetP2PHoldingNStaticRequest) As GetP2PHoldingNStaticResponse
        
    End Interface
    
End Namespace
