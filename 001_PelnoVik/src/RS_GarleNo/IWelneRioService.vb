' Declares the client-side WCF service contract for a remote bond and fund service: each member is
' one request-reply SOAP operation that a generated proxy or a ChannelFactory can call
' synchronously. Two calling styles are mixed. Pricing helpers take plain Date, Integer, Double
' and Boolean arguments and return a Double. Data and update operations take one request object
' and return one response object, whose shape is defined by those message types. Every operation
' shares the same pattern: a fixed SOAP action, a fixed reply action, a typed ServiceFault detail,
' and XmlSerializer formatting.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in the application's
    ''' configuration file must use to bind to this interface. If it is renamed here without
    ''' changing the endpoint's contract setting in step, endpoint lookup fails when the channel is
    ''' created. The GeneratedCode attribute only tags the type as tool-produced and has no runtime
    ''' effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' Action is the SOAP action header the client sends, and the service dispatches on it.
        ''' ReplyAction is the one the client expects back. FaultContract lets a ServiceFault detail
        ''' with the given name and namespace arrive as FaultException(Of ServiceFault); a
        ''' mismatched namespace yields a plain FaultException instead. The eight arguments are
        ''' wrapped in one request element by parameter name and order, so renaming or reordering
        ''' them changes the wire format. The argument named v_dY goes in and a single Double comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' Message-contract style: the whole body is the GetBNDByFundCodeRequest object, and the
        ''' result is read from GetBNDByFundCodeResponse. Adding or renaming a field means changing
        ''' those types in step with the service, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As GetBNDByFundCodeRequest) As GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Four arguments with no frequency or coupon, unlike GetBondPrice. The yield-named v_dYTM
        ''' and the basis code are sent as they stand, and one Double is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Takes a price-named v_dP where GetBondPrice takes v_dY, and omits the purchase date. Its
        ''' Boolean is spelled v_dLCDNCDHol while GetBondPrice uses v_bLCDNCDHol. Because wrapped
        ''' parameter names become XML element names, each spelling must stay exactly as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' Mirrors GetShortTermBndPrice, with v_dPrice in place of v_dYTM. The first parameter here
        ''' is v_dtValueDate with a capital D, while GetShortTermBndPrice uses v_dtValuedate. XML
        ''' element names are case-sensitive, so neither casing may be normalised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' v_dE and v_da are ByRef, and WCF treats them as in/out. Their current values travel in
        ''' the request, and after the reply arrives they are overwritten with the values the
        ''' service returns. A caller therefore gets three results: the returned Double plus these
        ''' two variables. The eleven arguments keep their declared order on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' Request and response objects carry all data for this operation. The value date it is
        ''' keyed on lives inside GetNAVbyValueDateRequest, not in the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As GetNAVbyValueDateRequest) As GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' Calls block the calling thread until the reply or a fault arrives, because this contract
        ''' declares no asynchronous variants. A slow service surfaces as a TimeoutException
        ''' governed by the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As BondEVTRequest) As BondEVTResponse
        
        ''' <summary>
        ''' Message-contract operation whose lookup criteria sit in LoadBondHoldingbyStockRequest.
        ''' It is distinct on the wire from LoadBondHoldingbyStocknFund below because each has its
        ''' own action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As LoadBondHoldingbyStockRequest) As LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' Separate action from LoadBondHoldingbyStock, so the service can treat the two
        ''' differently even though their names overlap. Any extra criteria travel only inside the
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As LoadBondHoldingbyStocknFundRequest) As LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' Wrapped request and response types define the query inputs and the returned rows. This
        ''' contract adds no filtering or validation of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As GetFoBndTranbyTradeDate_UploadedflagRequest) As GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' Update operation: the change set travels inside UpdateFoBndTrnbyDTRequest, and any
        ''' outcome the service reports comes back in the response object. A failure the service
        ''' chooses to report as ServiceFault reaches the caller as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As UpdateFoBndTrnbyDTRequest) As UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Separate operation from UpdateFoBndTrnbyDT, with its own action and its own request and
        ''' response types. The service dispatches on the action, so calling one never invokes the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As UpdateFoBndTrnbyDTWSRequest) As UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' Flag update carried entirely in UpdateFoBndTranUploadedFlagRequest. The contract itself
        ''' fixes no order relative to the query operations that read the same flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As UpdateFoBndTranUploadedFlagRequest) As UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Sends one UpdateBondTranOmgeoFlagRequest and waits for its response. Transport problems
        ''' raise CommunicationException or TimeoutException, separately from typed ServiceFault
        ''' faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As UpdateBondTranOmgeoFlagRequest) As UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' Query operation whose selection values are fields of GetFoBndTranbyUploadedFlagRequest.
        ''' The rows or tables returned are whatever the response type declares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As GetFoBndTranbyUploadedFlagRequest) As GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' Distinct action from GetFoBndTranbyUploadedFlag, so it is a separate server entry point
        ''' with its own message types rather than an overload. VB overloading plays no part in
        ''' dispatch here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As GetFoBndTranbyUploadedFlagwithHoldingRequest) As GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' Generic-looking query whose inputs and outputs are fixed by GetDataDynamicallyRequest
        ''' and GetDataDynamicallyResponse. Whatever the service accepts inside those fields is not
        ''' constrained by this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As GetDataDynamicallyRequest) As GetDataDynamicallyResponse
        
        ''' <summary>
        ''' Message-contract call. As with every operation here, XmlSerializer serializes the
        ''' request and response types, so their public members and XML attributes, not
        ''' data-contract attributes, decide the wire layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As InitializeBondPurchaseDTRequest) As InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' Request and response objects carry all inputs and results. Nothing in the contract ties
        ''' this call to BndDTwithLimit, so any call order between them is set by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As AssignVetoandLimitTableRequest) As AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' Wrapped request and response pair with its own action. Faults use the same ServiceFault
        ''' name and namespace as every other operation, so one catch block for FaultException(Of
        ''' ServiceFault) covers them all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As BndDTwithLimitRequest) As BndDTwithLimitResponse
        
        ''' <summary>
        ''' Lookup keyed by whatever fields GetFoBndTranByBreachIDRequest holds. The result arrives
        ''' only through the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As GetFoBndTranByBreachIDRequest) As GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' Upload-style operation, request-reply like the others. The caller waits for
        ''' GetFoBndTranByBreachID's sibling reply type, UploadBoBndbyTranIDResponse, before
        ''' continuing, so completion or a fault is known when the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As UploadBoBndbyTranIDRequest) As UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' Returns print data inside GetBndConfirmationPrintDataResponse. Formatting of that data
        ''' is outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As GetBndConfirmationPrintDataRequest) As GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' Insert operation: the new transaction's data goes in AddFoBndTransactionRequest, and any
        ''' generated values the service returns come back only in the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As AddFoBndTransactionRequest) As AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Separate action and message types from AddFoBndTransaction. Choosing between the two is
        ''' the caller's decision, because the service routes each action independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As AddFoBndTransactionWSRequest) As AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' Query whose criteria and result set are defined by the wrapped request and response
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As GetHoldingForBndImpairmentRequest) As GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' Selection values are fields of GetTrnbyFundStockTradeDTProdTypeRequest, not positional
        ''' parameters. Adding a criterion changes that type, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As GetTrnbyFundStockTradeDTProdTypeRequest) As GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' Message-contract query with its own action. Inputs and outputs live in the paired
        ''' request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As GetTrnbyMstBuyIDAccDateRequest) As GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' Returns data through GetSettlement4ReversalResponse. The call only reads; any reversal
        ''' step is another operation's concern as far as this contract shows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As GetSettlement4ReversalRequest) As GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' This operation's request and response types are the ones whose names end in 1. The
        ''' action strings still use the plain operation name, and the service matches on the
        ''' action, not on the .NET type name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As GetSettbySettIDRequest1) As GetSettbySettIDResponse1
        
        ''' <summary>
        ''' Wrapped request and response pair. The operation name is used exactly as spelled,
        ''' because it is embedded in the action strings the service matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As GetBNDCounponTrnRequest) As GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' Query whose historical date, stock and fund inputs, as the name lists them, must be set
        ''' on the request object. The contract itself checks nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As GetHoldingbyHistDateStockFundRequest) As GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' Message-contract query. Any limit on the number of rows returned is the service's
        ''' behaviour, not something this contract enforces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As GetTop1HoldingbyStockRequest) As GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' Request and response objects carry the inputs and results. Like every operation here, it
        ''' raises FaultException(Of ServiceFault) for declared service faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As GetReverseRepoBndbyFundCodeRequest) As GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' Separate action from GetReverseRepoREdata, so the two are independent server entry
        ''' points despite similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As GetReverseRepoRDdataRequest) As GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' Own action and message types. Its results are read from GetReverseRepoREdataResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As GetReverseRepoREdataRequest) As GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' View-style query returning data through GetBondMstFundViewResponse. It has a sibling
        ''' GetBondMstStockView with a separate action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As GetBondMstFundViewRequest) As GetBondMstFundViewResponse
        
        ''' <summary>
        ''' Distinct from GetBondMstFundView on the wire. Each has its own request type, so criteria
        ''' cannot be shared by passing one type to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As GetBondMstStockViewRequest) As GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Query operation with wrapped message types and the shared fault and serializer settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As GetFoBondFundViewRequest) As GetFoBondFundViewResponse
        
        ''' <summary>
        ''' Separate action and types from GetFoBondFundView. Calling one never returns the other's
        ''' data shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As GetFoBondStockViewRequest) As GetFoBondStockViewResponse
        
        ''' <summary>
        ''' Update carried in UpdateFoBndTransactionRequest. Success or failure is known only after
        ''' the response or a fault arrives, because the operation is request-reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As UpdateFoBndTransactionRequest) As UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' Update operation with its own action. The data being written travels only inside the
        ''' request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As UpdateInstructionDTRequest) As UpdateInstructionDTResponse
        
        ''' <summary>
        ''' Writes through UpdateBreachAppDTRequest. The contract imposes no ordering with
        ''' UpdateBreachAppDetDT; if the two must run in sequence, the caller must keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As UpdateBreachAppDTRequest) As UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Separate action from UpdateBreachAppDT, with its own message types. The two calls are
        ''' independent round trips, so no shared transaction is implied by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As UpdateBreachAppDetDTRequest) As UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' Declared as a Sub with no parameters and without IsOneWay, so it is still request-reply.
        ''' The caller blocks until an empty reply arrives, and a ServiceFault still surfaces as an
        ''' exception. With no arguments, what gets deleted is decided entirely by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' Single Double in, single Double out, wrapped by the parameter name v_dAmount. That name
        ''' is part of the wire format, so renaming it breaks the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' Query operation whose inputs and results sit in the wrapped request and response types.
        ''' It follows the same action, fault and XmlSerializer pattern as every other operation in
        ''' this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As GetFoBndPositionTrnTranApprovalRequest) As GetFoBndPositionTrnTranApprovalResponse
        
    End Interface
    
End Namespace
