' Declares the client-side WCF service contract through which this program calls a remote service
' for its operations on bonds, holdings, transactions, settlements, breaches and views. A proxy or
' channel built on this interface turns each method call into a SOAP message, serializes it with
' XmlSerializer, and blocks until the reply or a fault arrives. Seven members take plain scalars
' or nothing; all the others take one request object and return one response object of the
' matching name. Every operation declares ServiceFault as its fault detail, so service errors
' reach the caller as exceptions rather than return values. The interface keeps no state between
' calls, and nothing here imposes an order on them.
Namespace RenvaNor
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application
    ''' configuration must use; if the two disagree, a client created from configuration finds no
    ''' matching endpoint. The GeneratedCode attribute marks the interface as produced by
    ''' System.ServiceModel tooling, so hand edits here may be replaced if the code is produced
    ''' again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RenvaNor.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' Eight scalar arguments go out by parameter name and one Double comes back. Under the
        ''' XmlSerializer format those names become message element names, so renaming v_dtValuedate
        ''' or any other parameter breaks the match with the service even though the VB still
        ''' compiles. SupportFaults:=true makes the fault detail use XmlSerializer as well, so a
        ''' service error arrives as a FaultException of ServiceFault instead of a price.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' Takes one wrapper object and returns one. The service's inputs are fields set on
        ''' GetBNDByFundCodeRequest before the call, and results are read from
        ''' GetBNDByFundCodeResponse, so adding an input means changing those types, not this
        ''' signature. Action and ReplyAction are compared as literal strings with what the service
        ''' expects and sends, so a typo in either makes the call fail at run time even though it
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDByFundCode(ByVal request As PelnoVik.RenvaNor.GetBNDByFundCodeRequest) As PelnoVik.RenvaNor.GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Unlike GetBondPrice, this sends only two dates, a basis code and v_dYTM, with no
        ''' frequency, coupon or purchase date. The Integer basis is passed through unchecked, so
        ''' the valid codes are whatever the service accepts; any other value can come back only as
        ''' a result or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Has the same shape as GetBondPrice, with the price v_dP in place of the yield and no
        ''' purchase date: seven arguments in, one Double out. Its Boolean is spelled v_dLCDNCDHol,
        ''' while GetBondPrice uses v_bLCDNCDHol. Because parameter names travel as element names,
        ''' each must keep exactly the spelling shown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' Takes the same dates and basis as GetShortTermBndPrice, but a price instead of v_dYTM,
        ''' and returns a Double. XmlSerializer writes each Date as an XML date-time, so the time
        ''' part and the Kind of the value are sent along with the day, not just the calendar date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' The only operation here with ByRef parameters. v_dE and v_da are sent with the request,
        ''' and the values in the reply are written back into the caller's variables alongside the
        ''' Double return value. A caller who needs those two figures must pass variables rather
        ''' than expressions and read them after the call. If the call faults, the exception is
        ''' raised and no values are written back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' Wrapped in its own request and response types, like most operations here. Nothing in
        ''' this interface checks the request before sending, so a request whose fields still hold
        ''' default values is sent as is. Any rejection of it comes back from the service, typically
        ''' as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNAVbyValueDate(ByVal request As PelnoVik.RenvaNor.GetNAVbyValueDateRequest) As PelnoVik.RenvaNor.GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' The FaultContract uses the same ServiceFault type, Name and data-contract namespace as
        ''' every other operation in this interface, so one handler for FaultException of
        ''' ServiceFault covers this call and the rest. Only the fault Action differs from one
        ''' operation to the next.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondEVT(ByVal request As PelnoVik.RenvaNor.BondEVTRequest) As PelnoVik.RenvaNor.BondEVTResponse
        
        ''' <summary>
        ''' A separate operation from LoadBondHoldingbyStocknFund below, with its own request and
        ''' response types. A request object built for one of the two can't be passed to the other,
        ''' because each operation binds to its own wrapper type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RenvaNor.LoadBondHoldingbyStockRequest) As PelnoVik.RenvaNor.LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' Each XmlSerializerFormat attribute applies only to the operation it decorates. An
        ''' operation added to this interface must repeat all three attributes; otherwise it falls
        ''' back to the default DataContractSerializer and declares no ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The ReplyAction is joined with &amp; across two lines. The piece ending in Respon and
        ''' the piece se form one string ending in Response, and the proxy checks the reply against
        ''' that joined value. Any edit must keep the joined text identical, with no added spaces or
        ''' characters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' Has a sibling whose name adds the WS suffix. The two are distinct operations with
        ''' distinct Actions and wrapper types, so switching a caller from one to the other means
        ''' building a different request type, not just calling another method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTRequest) As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Its name and Actions differ from UpdateFoBndTrnbyDT only by the WS suffix. The service
        ''' dispatches on the Action string, so which service routine runs is decided by that
        ''' suffix, not by the contents of the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWS", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSResponse
        
        ''' <summary>
        ''' Operations that change data are sent like queries, as request-reply calls, because none
        ''' of them sets IsOneWay. The caller blocks until the reply or a fault arrives, and a
        ''' client-side timeout doesn't show whether the service applied the update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Each fault Action is the operation's Action with ServiceFaultFault appended; here,
        ''' UpdateBondTranOmgeoFlag becomes UpdateBondTranOmgeoFlagServiceFaultFault. Keeping this
        ''' pattern when editing lets a fault message be traced to its operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' Paired with GetFoBndTranbyUploadedFlagwithHolding below. The longer name is a separate
        ''' operation, not an overload, because a WCF contract needs a unique name for each
        ''' operation; each of the two takes and returns its own wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' Here the Action is the split string, not the ReplyAction. The piece ending in withHoldin
        ''' joined with g gives the full Action ending in withHolding, which the service dispatches
        ''' on, so both pieces must stay exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldin"& _ 
            "g", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' The signature fixes only the wrapper types, so whatever this returns must fit
        ''' GetDataDynamicallyResponse. XmlSerializer ignores reply elements that have no matching
        ''' member, so data the service sends under an unknown name is silently dropped rather than
        ''' raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataDynamically(ByVal request As PelnoVik.RenvaNor.GetDataDynamicallyRequest) As PelnoVik.RenvaNor.GetDataDynamicallyResponse
        
        ''' <summary>
        ''' Uses the same channel as every other call. A channel faulted by a communication error
        ''' must be replaced before this or any later call, whereas a declared ServiceFault arrives
        ''' as a normal exception and leaves the channel usable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RenvaNor.InitializeBondPurchaseDTRequest) As PelnoVik.RenvaNor.InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' Both the input and the output travel in the wrapper types' members. To read those
        ''' members back, XmlSerializer needs public types with public members and a parameterless
        ''' constructor, so changes to AssignVetoandLimitTableRequest or
        ''' AssignVetoandLimitTableResponse must keep that form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignVetoandLimitTable(ByVal request As PelnoVik.RenvaNor.AssignVetoandLimitTableRequest) As PelnoVik.RenvaNor.AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' The proxy serializes the whole BndDTwithLimitRequest into one message, and the reply
        ''' likewise arrives whole. Large payloads are therefore bound by the binding's message size
        ''' and reader quotas; exceeding them fails the call on the client or the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndDTwithLimit(ByVal request As PelnoVik.RenvaNor.BndDTwithLimitRequest) As PelnoVik.RenvaNor.BndDTwithLimitResponse
        
        ''' <summary>
        ''' The lookup key is carried inside the request. Whether an unmatched key produces an empty
        ''' response or a ServiceFault is decided by the service, so callers need to handle both
        ''' outcomes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndTranByBreachID(ByVal request As PelnoVik.RenvaNor.GetFoBndTranByBreachIDRequest) As PelnoVik.RenvaNor.GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' Request-reply like the rest, so the caller waits for the service to finish the upload
        ''' before continuing. A declared failure comes back as FaultException of ServiceFault, and
        ''' any other failure as a communication or timeout exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadBoBndbyTranID(ByVal request As PelnoVik.RenvaNor.UploadBoBndbyTranIDRequest) As PelnoVik.RenvaNor.UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' The member names of GetBndConfirmationPrintDataResponse must match the XML element names
        ''' the service writes. A renamed member reads back as its default value instead of raising
        ''' an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RenvaNor.GetBndConfirmationPrintDataRequest) As PelnoVik.RenvaNor.GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' Nothing in this contract marks the operation as safe to repeat. If a call times out, the
        ''' service may already have processed it, so a retry can reach the service twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransaction(ByVal request As PelnoVik.RenvaNor.AddFoBndTransactionRequest) As PelnoVik.RenvaNor.AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Shares its base name with AddFoBndTransaction but has its own Action ending in WS and
        ''' its own request and response types. The two cannot be swapped at a call site without
        ''' rebuilding the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWS", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionWSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFoBndTransactionWS(ByVal request As PelnoVik.RenvaNor.AddFoBndTransactionWSRequest) As PelnoVik.RenvaNor.AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern. Everything the service needs is carried in
        ''' GetHoldingForBndImpairmentRequest, and the holding data comes back only through
        ''' GetHoldingForBndImpairmentResponse, never through extra parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RenvaNor.GetHoldingForBndImpairmentRequest) As PelnoVik.RenvaNor.GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' The filter values named in the operation travel as fields of one request object, so no
        ''' argument order matters at this level. The element names inside the request type still
        ''' have to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' One request in, one response out. A call made after the channel is closed or faulted
        ''' fails before any message is sent, so no result is returned and the service receives
        ''' nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' Paired in purpose with GetSettbySettID below, but each has its own Action and wrapper
        ''' types. Results from one can't be read through the other's response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlement4Reversal(ByVal request As PelnoVik.RenvaNor.GetSettlement4ReversalRequest) As PelnoVik.RenvaNor.GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' Both the request and the response are plain serializable classes, so the proxy keeps no
        ''' cache: each call sends a new message, even when the same identifier was requested
        ''' before.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettbySettID(ByVal request As PelnoVik.RenvaNor.GetSettbySettIDRequest) As PelnoVik.RenvaNor.GetSettbySettIDResponse
        
        ''' <summary>
        ''' The operation name, spelling included, is part of the Action string the service
        ''' dispatches on. It must be kept exactly as written here, in the Action, the ReplyAction
        ''' and the fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCounponTrn(ByVal request As PelnoVik.RenvaNor.GetBNDCounponTrnRequest) As PelnoVik.RenvaNor.GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' The date, stock and fund selectors are carried in the request object. Under
        ''' XmlSerializer, any Date in that request is sent with its time part and Kind, as for the
        ''' scalar operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' The contract fixes only the response type, not how many rows it holds. Any limit on the
        ''' number of results comes from the service, so the caller should not assume a count when
        ''' reading GetTop1HoldingbyStockResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTop1HoldingbyStock(ByVal request As PelnoVik.RenvaNor.GetTop1HoldingbyStockRequest) As PelnoVik.RenvaNor.GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' The first of three operations whose names share the ReverseRepo stem. Each is
        ''' independent, with its own Action and wrapper types; calling one does not prepare or
        ''' require the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' Differs from GetReverseRepoREdata below only in its name and its types. Because dispatch
        ''' is by Action, mixing up the two sends the request to the other service routine without
        ''' any compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoRDdata(ByVal request As PelnoVik.RenvaNor.GetReverseRepoRDdataRequest) As PelnoVik.RenvaNor.GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' Completes the ReverseRepo group. Like every operation here, a service-side error arrives
        ''' as FaultException of ServiceFault, with this operation's own fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReverseRepoREdata(ByVal request As PelnoVik.RenvaNor.GetReverseRepoREdataRequest) As PelnoVik.RenvaNor.GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' One of four view operations: fund and stock views on the Mst and Fo names. Each has its
        ''' own Action and its own request and response types, so the four can't share request
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstFundView(ByVal request As PelnoVik.RenvaNor.GetBondMstFundViewRequest) As PelnoVik.RenvaNor.GetBondMstFundViewResponse
        
        ''' <summary>
        ''' The stock counterpart of GetBondMstFundView. The response members must match the
        ''' service's element names, or the values silently read back as defaults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBondMstStockView(ByVal request As PelnoVik.RenvaNor.GetBondMstStockViewRequest) As PelnoVik.RenvaNor.GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Reads the fund view under the Fo name, using GetFoBondFundViewRequest and
        ''' GetFoBondFundViewResponse as its only inputs and outputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondFundView(ByVal request As PelnoVik.RenvaNor.GetFoBondFundViewRequest) As PelnoVik.RenvaNor.GetFoBondFundViewResponse
        
        ''' <summary>
        ''' The last of the view operations. It takes its selectors only from
        ''' GetFoBondStockViewRequest and has no scalar overload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBondStockView(ByVal request As PelnoVik.RenvaNor.GetFoBondStockViewRequest) As PelnoVik.RenvaNor.GetFoBondStockViewResponse
        
        ''' <summary>
        ''' A data-changing call sent as request-reply, so success is known only when the reply
        ''' arrives. A timeout leaves the outcome unknown to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoBndTransaction(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTransactionRequest) As PelnoVik.RenvaNor.UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' Any table-shaped data in the request is serialized whole by XmlSerializer. Its size
        ''' counts against the binding's message quotas, like the other DT-named operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInstructionDT(ByVal request As PelnoVik.RenvaNor.UpdateInstructionDTRequest) As PelnoVik.RenvaNor.UpdateInstructionDTResponse
        
        ''' <summary>
        ''' Separate from UpdateBreachAppDetDT below. Where the two are used together, the contract
        ''' gives no transaction across calls, so the first can succeed while the second faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDT(ByVal request As PelnoVik.RenvaNor.UpdateBreachAppDTRequest) As PelnoVik.RenvaNor.UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Companion to UpdateBreachAppDT, with its own Action and wrapper types. Each call is a
        ''' separate request-reply exchange, with no link to the other call at this level.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAppDetDT(ByVal request As PelnoVik.RenvaNor.UpdateBreachAppDetDTRequest) As PelnoVik.RenvaNor.UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' The only operation declared as a Sub, and it takes no arguments, so it sends an empty
        ''' request. Because IsOneWay is not set, the caller still waits for an empty reply, and a
        ''' ServiceFault from the service is still raised as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' One Double in, one Double out. All processing of v_dAmount happens at the service, so
        ''' the client sees only the returned value; a fault comes back as an exception rather than
        ''' as the original amount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' The operation name, spelling included, is copied into the Action, the ReplyAction and
        ''' the fault Action. All four must stay identical to what the service declares, or the call
        ''' is not dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadate", ReplyAction:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondFoDORDAVIOTranUpadateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateResponse
        
        ''' <summary>
        ''' Returns its result inside GetMstClientSIFlagResponse rather than as a bare Boolean.
        ''' Reading the flag means reading a member of that type, which holds its default value if
        ''' the service sends no matching element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetMstClientSIFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstClientSIFlag(ByVal request As PelnoVik.RenvaNor.GetMstClientSIFlagRequest) As PelnoVik.RenvaNor.GetMstClientSIFlagResponse
        
        ''' <summary>
        ''' The last operation in the contract. Like the rest, it is request-reply, uses
        ''' XmlSerializer for its message and its ServiceFault detail, and passes data only through
        ''' its request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RenvaNor.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalResponse
    End Interface
    
End Namespace
