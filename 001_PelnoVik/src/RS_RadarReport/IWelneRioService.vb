Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' This is the client-side contract for the bond risk service. Each operation appears three
    ''' times: a synchronous method, then a Begin and an End method for the same message exchange.
    ''' The GeneratedCode attribute marks the file as tool output, so hand edits are lost when the
    ''' reference is updated. ConfigurationName is the name the client endpoint configuration uses
    ''' to find this contract. Renaming the interface leaves that name in force; changing the string
    ''' means the endpoint entry has to change with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.IWelneRioService")>  _
    Public Interface IWelneRioService
        
        ''' <summary>
        ''' GetBondPrice blocks the calling thread until one of three things happens: the Double
        ''' reply arrives, a ServiceFault comes back, or the binding's timeout expires. With
        ''' XmlSerializerFormat, the eight arguments go out as XML elements named after the
        ''' parameters and in this order. Renaming or reordering a parameter here therefore changes
        ''' the message the service receives. A declared fault surfaces on the client as
        ''' FaultException(Of ServiceFault), and its Detail holds the service's fault object.
        ''' ServiceKnownTypeAttribute adds one more type that the serializer will accept in this
        ''' operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double
        
        ''' <summary>
        ''' AsyncPattern pairs this Begin method with GetBondPrice. Both carry the same Action and
        ''' ReplyAction, so WCF treats them as one operation and the same request message goes out
        ''' whichever form is called. If either string is changed on only one of the two, they stop
        ''' being one operation. The parameters are the synchronous ones in the same order, followed
        ''' by the callback and the state object. The fault and serializer attributes sit on the
        ''' synchronous method only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBondPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondPriceResponse")>  _
        Function BeginGetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End carries no attribute. WCF finds it by name: the Begin name with End in place of
        ''' Begin. Call it once for each Begin, passing the IAsyncResult that Begin returned.
        ''' Service faults, ServiceFault among them, and timeouts are thrown from here, not from
        ''' Begin.
        ''' </summary>
        Function EndGetBondPrice(ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' From here on, most operations take one Request wrapper and return one Response wrapper
        ''' instead of loose parameters. The message body is whatever those types define, so a field
        ''' change belongs in those types, not in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBNDByFundCode(ByVal request As PelnoVik.RS_RadarReport.GetBNDByFundCodeRequest) As PelnoVik.RS_RadarReport.GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' The callback may run on a thread other than the caller's. asyncState comes back as
        ''' result.AsyncState, which is how overlapping calls can be told apart when they complete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBNDByFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDByFundCodeResponse")>  _
        Function BeginGetBNDByFundCode(ByVal request As PelnoVik.RS_RadarReport.GetBNDByFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the whole response wrapper, and the data sits on its members. When the
        ''' service faults, the fault is thrown from this call and no response object is returned.
        ''' </summary>
        Function EndGetBNDByFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBNDByFundCodeResponse
        
        ''' <summary>
        ''' Unlike GetBondPrice, this sends no v_iFreq, v_dCouponR, v_bLCDNCDHol or v_dtPurchDate.
        ''' Only the two dates, the basis and v_dYTM go into the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double
        
        ''' <summary>
        ''' Only four values and the callback pair are sent. v_dYTM keeps its own name and is not
        ''' interchangeable with v_dY in BeginGetBondPrice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetShortTermBndPrice", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndPriceResponse")>  _
        Function BeginGetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This completes the exchange that BeginGetShortTermBndPrice started and returns its
        ''' Double. If it is called before the reply has arrived, it blocks until the call
        ''' completes. Calling it straight after Begin on the same thread is therefore no faster
        ''' than calling GetShortTermBndPrice directly.
        ''' </summary>
        Function EndGetShortTermBndPrice(ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' This takes a price, v_dP, where GetBondPrice takes v_dY, and it has no purchase date.
        ''' The Boolean is named v_dLCDNCDHol here and v_bLCDNCDHol in GetBondPrice. Each name is
        ''' what its own message uses, so the two cannot be made alike on one side only. Nothing on
        ''' this side checks v_iFreq or v_iBasis. Zero, negative or unexpected integers are sent
        ''' unchanged, and any rejection can only come back from the service as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double
        
        ''' <summary>
        ''' The Boolean keeps the name v_dLCDNCDHol from the synchronous form, since the Begin
        ''' parameters must match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBondYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondYieldResponse")>  _
        Function BeginGetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' There are no ByRef outputs, so, unlike EndGetBndAccrInterest, its only parameter is the
        ''' IAsyncResult. A typical use is to keep ar = BeginGetBondYield(..., Nothing, Nothing) and
        ''' later call y = EndGetBondYield(ar). With a callback, call this End inside the callback,
        ''' using the IAsyncResult the callback receives.
        ''' </summary>
        Function EndGetBondYield(ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' The first parameter is v_dtValueDate here, while GetShortTermBndPrice uses
        ''' v_dtValuedate. XML element names are case-sensitive, so each casing stays as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double
        
        ''' <summary>
        ''' The parameters mirror GetShortTermBndYield exactly. Casing included, v_dtValueDate must
        ''' stay as it is in the synchronous form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetShortTermBndYield", ReplyAction:="http://tempuri.org/IWelneRioService/GetShortTermBndYieldResponse")>  _
        Function BeginGetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Each Begin needs exactly one End. If this End is never called for a call, a fault or
        ''' timeout from that call is never seen by the caller, because the asynchronous pattern
        ''' reports errors only through End.
        ''' </summary>
        Function EndGetShortTermBndYield(ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' v_dE and v_da are ByRef, so the call returns two values besides the Double result.
        ''' Whatever the caller puts in them is also sent, and the service may overwrite both. A
        ''' caller that only wants the result still has to supply variables for both. Date is a
        ''' value type, so none of the five dates can be left out. An unset Date is sent as
        ''' Date.MinValue (1 January 0001), so a caller with no issue date still sends that value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double
        
        ''' <summary>
        ''' The two ByRef doubles go out with the request. The values the service sends back arrive
        ''' only through the matching End call. When this Begin returns, the reply has not come in
        ''' yet, so the variables passed here cannot hold the service's results at that point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBndAccrInterest", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndAccrInterestResponse")>  _
        Function BeginGetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The ByRef parameters come before the IAsyncResult, as the asynchronous pattern requires
        ''' for values an operation returns besides its result. Keep them in line with the
        ''' synchronous signature, v_dE then v_da, so each reply value lands in the variable the
        ''' caller expects.
        ''' </summary>
        Function EndGetBndAccrInterest(ByRef v_dE As Double, ByRef v_da As Double, ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' The fields that travel are defined by GetNAVbyValueDateRequest and
        ''' GetNAVbyValueDateResponse. Under XmlSerializerFormat those types must be ones
        ''' XmlSerializer can handle, for instance public with a public parameterless constructor.
        ''' Otherwise serialization fails and the call never reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetNAVbyValueDate(ByVal request As PelnoVik.RS_RadarReport.GetNAVbyValueDateRequest) As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' This returns without waiting for the reply. The response wrapper becomes available only
        ''' through EndGetNAVbyValueDate. Passing the request object itself as asyncState lets the
        ''' callback see which request a completed call belongs to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetNAVbyValueDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetNAVbyValueDateResponse")>  _
        Function BeginGetNAVbyValueDate(ByVal request As PelnoVik.RS_RadarReport.GetNAVbyValueDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This yields the GetNAVbyValueDateResponse for the matching Begin, and the values are
        ''' read from its members. In the asynchronous form, this is the only place where a
        ''' ServiceFault from this operation shows up.
        ''' </summary>
        Function EndGetNAVbyValueDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetNAVbyValueDateResponse
        
        ''' <summary>
        ''' Action strings must be unique across the contract. If two operations are given the same
        ''' Action, WCF rejects the contract when the channel is built, so any new operation copied
        ''' from this one needs its own Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/BondEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function BondEVT(ByVal request As PelnoVik.RS_RadarReport.BondEVTRequest) As PelnoVik.RS_RadarReport.BondEVTResponse
        
        ''' <summary>
        ''' Several BeginBondEVT calls may overlap. Each returns its own IAsyncResult, and replies
        ''' are tied to their calls only through those objects, not through the order in which the
        ''' replies arrive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/BondEVT", ReplyAction:="http://tempuri.org/IWelneRioService/BondEVTResponse")>  _
        Function BeginBondEVT(ByVal request As PelnoVik.RS_RadarReport.BondEVTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the BondEVTResponse. When it is called inside the callback, it runs on
        ''' whatever thread the callback got. Code that then touches objects bound to another thread
        ''' has to move the work back to that thread itself.
        ''' </summary>
        Function EndBondEVT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.BondEVTResponse
        
        ''' <summary>
        ''' XmlSerializer writes and reads elements by name. A member added to
        ''' LoadBondHoldingbyStockRequest or renamed in it therefore changes the body that is sent,
        ''' and both sides must agree on the new element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' The callback may be Nothing. The caller then finishes the call by calling
        ''' EndLoadBondHoldingbyStock itself, and that End blocks until the reply is in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStockResponse")>  _
        Function BeginLoadBondHoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The IAsyncResult also exposes IsCompleted and AsyncWaitHandle. A caller can poll or wait
        ''' on either before calling this End, so that the End itself does not block.
        ''' </summary>
        Function EndLoadBondHoldingbyStock(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockResponse
        
        ''' <summary>
        ''' This is a separate operation from LoadBondHoldingbyStock, with its own request and
        ''' response types. The two share no wrapper, so a field added to one request is not sent by
        ''' the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' WCF pairs this Begin with EndLoadBondHoldingbyStocknFund by name. Renaming one without
        ''' the other leaves the asynchronous half without its End, and the contract is then
        ''' rejected when the channel is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFund", ReplyAction:="http://tempuri.org/IWelneRioService/LoadBondHoldingbyStocknFundResponse")>  _
        Function BeginLoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' When this throws, no response object exists for this call. A response kept from an
        ''' earlier call is not this call's result.
        ''' </summary>
        Function EndLoadBondHoldingbyStocknFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundResponse
        
        ''' <summary>
        ''' The underscore is part of the method name, the Action, the fault Action and both wrapper
        ''' type names. If the Action loses it, it no longer matches the operation the service
        ''' exposes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' Only the request wrapper, callback and state are passed. Everything the query depends on
        ''' travels inside GetFoBndTranbyTradeDate_UploadedflagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_Uploadedflag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyTradeDate_UploadedflagResponse")>  _
        Function BeginGetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the same response type as the synchronous call. Code that reads the wrapper
        ''' can serve both the blocking path and the asynchronous path unchanged.
        ''' </summary>
        Function EndGetFoBndTranbyTradeDate_Uploadedflag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagResponse
        
        ''' <summary>
        ''' This write has the same reply rule as AddFoBndTransaction. A returned response means the
        ''' service answered; a timeout leaves the outcome unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Because this is the Begin form of a write, a Begin that returns normally only means the
        ''' call was started. A timeout later reported by EndUpdateFoBndTrnbyDT leaves the stored
        ''' state unknown, just as it does in the synchronous form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTrnbyDTResponse")>  _
        Function BeginUpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' A returned UpdateFoBndTrnbyDTResponse confirms that the service replied. What the
        ''' service reports about the update is carried in that wrapper's members.
        ''' </summary>
        Function EndUpdateFoBndTrnbyDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTResponse
        
        ''' <summary>
        ''' Flag updates are separate calls from the transaction writes. A caller that needs both
        ''' must make both calls, and a failure in the second does not undo the first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' Starting this flag update does not wait for any transaction write begun earlier. If the
        ''' flag must follow a write, begin it only after that write's End has returned without an
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTranUploadedFlagResponse")>  _
        Function BeginUpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The service has acknowledged the flag update only when this returns without an
        ''' exception. A fault here leaves the outcome of any earlier transaction call as it was.
        ''' </summary>
        Function EndUpdateFoBndTranUploadedFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' This follows the same request-reply rule as the other flag update. It is a separate
        ''' operation, so setting this flag does not touch the uploaded flag, and the reverse also
        ''' holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' This is the Begin form of the other flag update. It can be in flight at the same time as
        ''' the uploaded-flag Begin, and nothing in this contract decides which of the two the
        ''' service handles first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlag", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBondTranOmgeoFlagResponse")>  _
        Function BeginUpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This completes the flag update begun above. A ServiceFault raised here concerns this
        ''' call only.
        ''' </summary>
        Function EndUpdateBondTranOmgeoFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' This query and GetFoBndTranbyUploadedFlagwithHolding are separate exchanges with their
        ''' own request and response types. Nothing on this side derives the result of one from the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' The callback runs once the call has ended, whether by a reply, a fault or a timeout. In
        ''' all three cases EndGetFoBndTranbyUploadedFlag has to be called from it to learn which of
        ''' them happened.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlag", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagResponse")>  _
        Function BeginGetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The callback receives the IAsyncResult for the call, and that is what this End takes.
        ''' Keeping the value Begin returned is needed only when no callback was supplied.
        ''' </summary>
        Function EndGetFoBndTranbyUploadedFlag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagResponse
        
        ''' <summary>
        ''' This has the same fault, serializer and known-type settings as its neighbours.
        ''' ServiceFault handling written for them therefore applies here unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' The Begin form takes the same request wrapper as the synchronous call. The request is
        ''' sent only once, and nothing on this side retries it if the call fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHolding", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranbyUploadedFlagwithHoldingResponse")>  _
        Function BeginGetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The response type differs from GetFoBndTranbyUploadedFlagResponse. Code written for the
        ''' plain query's reply cannot take this one without converting it.
        ''' </summary>
        Function EndGetFoBndTranbyUploadedFlagwithHolding(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        ''' <summary>
        ''' Everything that shapes this query is inside GetDataDynamicallyRequest, and nothing in
        ''' this signature constrains it. Any check on its contents has to happen before the call or
        ''' on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetDataDynamicallyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetDataDynamically(ByVal request As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest) As PelnoVik.RS_RadarReport.GetDataDynamicallyResponse
        
        ''' <summary>
        ''' The calling thread is free while the service works, but the binding's operation timeout
        ''' still applies. If the reply is too slow, the call ends with an exception thrown from
        ''' EndGetDataDynamically.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetDataDynamically", ReplyAction:="http://tempuri.org/IWelneRioService/GetDataDynamicallyResponse")>  _
        Function BeginGetDataDynamically(ByVal request As PelnoVik.RS_RadarReport.GetDataDynamicallyRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the GetDataDynamicallyResponse for the one call that result identifies, and
        ''' for no other call in flight.
        ''' </summary>
        Function EndGetDataDynamically(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetDataDynamicallyResponse
        
        ''' <summary>
        ''' This is request-reply with wrappers, so it returns only after the service has answered.
        ''' Work that depends on it can follow directly after a normal return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest) As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' Calls that depend on this one have to wait until EndInitializeBondPurchaseDT has
        ''' returned. Starting them straight after this Begin puts them in no defined order relative
        ''' to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDT", ReplyAction:="http://tempuri.org/IWelneRioService/InitializeBondPurchaseDTResponse")>  _
        Function BeginInitializeBondPurchaseDT(ByVal request As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the InitializeBondPurchaseDTResponse. A timeout thrown here does not tell
        ''' whether the service finished its work.
        ''' </summary>
        Function EndInitializeBondPurchaseDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.InitializeBondPurchaseDTResponse
        
        ''' <summary>
        ''' XmlSerializer sends only the public fields and read-write properties of
        ''' AssignVetoandLimitTableRequest. Anything held in private or read-only members stays on
        ''' the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest) As PelnoVik.RS_RadarReport.AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' Overlapping AssignVetoandLimitTable calls are not ordered by this contract, and their
        ''' replies may complete in any order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTable", ReplyAction:="http://tempuri.org/IWelneRioService/AssignVetoandLimitTableResponse")>  _
        Function BeginAssignVetoandLimitTable(ByVal request As PelnoVik.RS_RadarReport.AssignVetoandLimitTableRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This takes only the IAsyncResult. All results come back on
        ''' AssignVetoandLimitTableResponse, since the operation has no ByRef parameters.
        ''' </summary>
        Function EndAssignVetoandLimitTable(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.AssignVetoandLimitTableResponse
        
        ''' <summary>
        ''' This operation has its own Action and wrapper types, separate from
        ''' AssignVetoandLimitTable. On this side, nothing makes a call here depend on whether that
        ''' operation ran first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/BndDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function BndDTwithLimit(ByVal request As PelnoVik.RS_RadarReport.BndDTwithLimitRequest) As PelnoVik.RS_RadarReport.BndDTwithLimitResponse
        
        ''' <summary>
        ''' The asyncState object is never sent to the service. It stays on the client and comes
        ''' back unchanged as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/BndDTwithLimit", ReplyAction:="http://tempuri.org/IWelneRioService/BndDTwithLimitResponse")>  _
        Function BeginBndDTwithLimit(ByVal request As PelnoVik.RS_RadarReport.BndDTwithLimitRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The pattern allows one End per Begin. Calling this a second time with the same result
        ''' falls outside it.
        ''' </summary>
        Function EndBndDTwithLimit(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.BndDTwithLimitResponse
        
        ''' <summary>
        ''' "ByBreachID" is spelled with a capital B in the method name, the Action and both wrapper
        ''' types. All of them have to stay in step with the service's spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_RadarReport.GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' If the reply is already available, the callback can run on this thread before Begin
        ''' returns. Callback code must not rely on variables that the caller sets after this Begin
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachID", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndTranByBreachIDResponse")>  _
        Function BeginGetFoBndTranByBreachID(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranByBreachIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' When result.CompletedSynchronously is True, the callback ran on the thread that called
        ''' Begin. This End must still be called to obtain the response.
        ''' </summary>
        Function EndGetFoBndTranByBreachID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranByBreachIDResponse
        
        ''' <summary>
        ''' The result of this request-reply exchange is in UploadBoBndbyTranIDResponse. As with the
        ''' transaction writes, a timeout here gives no answer about what the service did.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_RadarReport.UploadBoBndbyTranIDRequest) As PelnoVik.RS_RadarReport.UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' Several of these calls can be begun at once, one per request. Each must still be
        ''' completed through its own EndUploadBoBndbyTranID with its own IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranID", ReplyAction:="http://tempuri.org/IWelneRioService/UploadBoBndbyTranIDResponse")>  _
        Function BeginUploadBoBndbyTranID(ByVal request As PelnoVik.RS_RadarReport.UploadBoBndbyTranIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns UploadBoBndbyTranIDResponse only once the service has replied. Otherwise it
        ''' throws the fault, timeout or communication error that ended the call.
        ''' </summary>
        Function EndUploadBoBndbyTranID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' The data comes back as members of GetBndConfirmationPrintDataResponse. XmlSerializer has
        ''' already deserialized them by the time the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_RadarReport.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_RadarReport.GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' This lets a caller fetch the same data without holding the calling thread for the round
        ''' trip. Completion still goes through EndGetBndConfirmationPrintData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintData", ReplyAction:="http://tempuri.org/IWelneRioService/GetBndConfirmationPrintDataResponse")>  _
        Function BeginGetBndConfirmationPrintData(ByVal request As PelnoVik.RS_RadarReport.GetBndConfirmationPrintDataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This gives back GetBndConfirmationPrintDataResponse, or throws if the call failed. In
        ''' the failure case no partial response is returned.
        ''' </summary>
        Function EndGetBndConfirmationPrintData(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' This is a request-reply write. If the call times out or the channel faults before the
        ''' reply arrives, the service may still have stored the transaction. Repeating the call
        ''' without checking can then record it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/AddFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function AddFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.AddFoBndTransactionRequest) As PelnoVik.RS_RadarReport.AddFoBndTransactionResponse
        
        ''' <summary>
        ''' Starting the add this way does not change how it is delivered. The request goes out
        ''' once, and a timeout reported later by EndAddFoBndTransaction still leaves open whether
        ''' the transaction was stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/AddFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/AddFoBndTransactionResponse")>  _
        Function BeginAddFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.AddFoBndTransactionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only a normal return from here shows that the service replied to the add. The response
        ''' wrapper carries whatever the service reports back.
        ''' </summary>
        Function EndAddFoBndTransaction(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.AddFoBndTransactionResponse
        
        ''' <summary>
        ''' ServiceFault is the only declared fault. Any other failure on the service side reaches
        ''' the client as a general FaultException or as a communication error, not as
        ''' FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' The returned IAsyncResult's AsyncWaitHandle can be waited on, for example together with
        ''' the handles of other calls, before EndGetHoldingForBndImpairment is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairment", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingForBndImpairmentResponse")>  _
        Function BeginGetHoldingForBndImpairment(ByVal request As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetHoldingForBndImpairmentResponse once the call is complete, and blocks
        ''' first if the call is not.
        ''' </summary>
        Function EndGetHoldingForBndImpairment(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetHoldingForBndImpairmentResponse
        
        ''' <summary>
        ''' The values this query needs travel inside GetTrnbyFundStockTradeDTProdTypeRequest. This
        ''' interface does not list them or check them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' The Begin and End pair can be wrapped as a Task with Task.Factory.FromAsync, passing
        ''' BeginGetTrnbyFundStockTradeDTProdType, EndGetTrnbyFundStockTradeDTProdType and the
        ''' request. The fault then surfaces when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdType", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyFundStockTradeDTProdTypeResponse")>  _
        Function BeginGetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetTrnbyFundStockTradeDTProdTypeResponse for the call that result
        ''' identifies.
        ''' </summary>
        Function EndGetTrnbyFundStockTradeDTProdType(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTrnbyFundStockTradeDTProdTypeResponse
        
        ''' <summary>
        ''' This is a wrapper-based read with the same fault and serializer settings as the other
        ''' Get operations. Its request type, GetTrnbyMstBuyIDAccDateRequest, defines what is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' If the channel is already closed or faulted, this Begin throws straight away and no
        ''' request is sent. In that case there is no IAsyncResult to pass to End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDate", ReplyAction:="http://tempuri.org/IWelneRioService/GetTrnbyMstBuyIDAccDateResponse")>  _
        Function BeginGetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This completes the call begun above and returns GetTrnbyMstBuyIDAccDateResponse.
        ''' </summary>
        Function EndGetTrnbyMstBuyIDAccDate(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTrnbyMstBuyIDAccDateResponse
        
        ''' <summary>
        ''' The digit 4 is part of the method name, the Action and both wrapper type names, and it
        ''' has to be kept exactly as written in all of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest) As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' This returns without waiting for the reply. The result is reached only through
        ''' EndGetSettlement4Reversal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetSettlement4Reversal", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettlement4ReversalResponse")>  _
        Function BeginGetSettlement4Reversal(ByVal request As PelnoVik.RS_RadarReport.GetSettlement4ReversalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetSettlement4ReversalResponse, or rethrows whatever ended the call.
        ''' </summary>
        Function EndGetSettlement4Reversal(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetSettlement4ReversalResponse
        
        ''' <summary>
        ''' This reads through GetSettbySettIDRequest and returns GetSettbySettIDResponse. The
        ''' identifying value travels inside the request wrapper, not as a loose parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetSettbySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetSettbySettID(ByVal request As PelnoVik.RS_RadarReport.GetSettbySettIDRequest) As PelnoVik.RS_RadarReport.GetSettbySettIDResponse
        
        ''' <summary>
        ''' A null callback is allowed here. The caller then finishes with EndGetSettbySettID, which
        ''' blocks until the reply is in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetSettbySettID", ReplyAction:="http://tempuri.org/IWelneRioService/GetSettbySettIDResponse")>  _
        Function BeginGetSettbySettID(ByVal request As PelnoVik.RS_RadarReport.GetSettbySettIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetSettbySettIDResponse for this call.
        ''' </summary>
        Function EndGetSettbySettID(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetSettbySettIDResponse
        
        ''' <summary>
        ''' "Counpon" is spelled that way in the method, the Action and the wrapper types. Changing
        ''' the spelling on this side only would stop the Action from matching the service's
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_RadarReport.GetBNDCounponTrnRequest) As PelnoVik.RS_RadarReport.GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' Overlapping calls each get their own IAsyncResult, which ties each reply to its own
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBNDCounponTrn", ReplyAction:="http://tempuri.org/IWelneRioService/GetBNDCounponTrnResponse")>  _
        Function BeginGetBNDCounponTrn(ByVal request As PelnoVik.RS_RadarReport.GetBNDCounponTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetBNDCounponTrnResponse once the call has completed.
        ''' </summary>
        Function EndGetBNDCounponTrn(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBNDCounponTrnResponse
        
        ''' <summary>
        ''' The filters this lookup needs are carried in GetHoldingbyHistDateStockFundRequest. The
        ''' reply is a GetHoldingbyHistDateStockFundResponse whose members hold the returned data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' The calling thread stays free during the round trip, and completion is signalled through
        ''' the callback or through the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFund", ReplyAction:="http://tempuri.org/IWelneRioService/GetHoldingbyHistDateStockFundResponse")>  _
        Function BeginGetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetHoldingbyHistDateStockFundResponse, or throws the fault or timeout that
        ''' ended the call.
        ''' </summary>
        Function EndGetHoldingbyHistDateStockFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetHoldingbyHistDateStockFundResponse
        
        ''' <summary>
        ''' "Top1" is part of the operation name and the Action. Nothing in this contract itself
        ''' limits how much data the response wrapper may hold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockRequest) As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' This is the Begin form of GetTop1HoldingbyStock and takes the same request wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStock", ReplyAction:="http://tempuri.org/IWelneRioService/GetTop1HoldingbyStockResponse")>  _
        Function BeginGetTop1HoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetTop1HoldingbyStockResponse for the matching Begin.
        ''' </summary>
        Function EndGetTop1HoldingbyStock(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetTop1HoldingbyStockResponse
        
        ''' <summary>
        ''' This is a wrapper-based read. What identifies the fund is a member of
        ''' GetReverseRepoBndbyFundCodeRequest, not a parameter of this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' The callback may run on a thread pool thread. Work done in it must not assume it is on
        ''' the thread that began the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCode", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoBndbyFundCodeResponse")>  _
        Function BeginGetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetReverseRepoBndbyFundCodeResponse once the exchange has completed.
        ''' </summary>
        Function EndGetReverseRepoBndbyFundCode(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoBndbyFundCodeResponse
        
        ''' <summary>
        ''' The RD and RE operations differ only by those two letters in their names and Actions.
        ''' Calling the wrong one sends the other Action and gets the other response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoRDdataRequest) As PelnoVik.RS_RadarReport.GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' This starts the RD read, and its result arrives only through EndGetReverseRepoRDdata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoRDdataResponse")>  _
        Function BeginGetReverseRepoRDdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoRDdataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetReverseRepoRDdataResponse, which is a different type from the one the RE
        ''' variant returns.
        ''' </summary>
        Function EndGetReverseRepoRDdata(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoRDdataResponse
        
        ''' <summary>
        ''' This is separate from GetReverseRepoRDdata, with its own request and response types and
        ''' its own fault Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest) As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' This starts the RE read. It can run alongside the RD read, and each needs its own End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetReverseRepoREdata", ReplyAction:="http://tempuri.org/IWelneRioService/GetReverseRepoREdataResponse")>  _
        Function BeginGetReverseRepoREdata(ByVal request As PelnoVik.RS_RadarReport.GetReverseRepoREdataRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetReverseRepoREdataResponse for this call.
        ''' </summary>
        Function EndGetReverseRepoREdata(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetReverseRepoREdataResponse
        
        ''' <summary>
        ''' The fund view and the stock view are two separate operations. Fetching both takes two
        ''' round trips, and nothing in this contract relates their results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBondMstFundView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest) As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse
        
        ''' <summary>
        ''' This takes the GetBondMstFundViewRequest wrapper plus the callback and the state object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBondMstFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstFundViewResponse")>  _
        Function BeginGetBondMstFundView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetBondMstFundViewResponse once the call is complete.
        ''' </summary>
        Function EndGetBondMstFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBondMstFundViewResponse
        
        ''' <summary>
        ''' This is the stock-side counterpart of GetBondMstFundView, with its own wrapper types and
        ''' Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetBondMstStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetBondMstStockView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest) As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse
        
        ''' <summary>
        ''' Together with BeginGetBondMstFundView, this Begin lets both views be requested at once
        ''' instead of one after the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetBondMstStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetBondMstStockViewResponse")>  _
        Function BeginGetBondMstStockView(ByVal request As PelnoVik.RS_RadarReport.GetBondMstStockViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetBondMstStockViewResponse. A fault here does not affect a fund-view call
        ''' that is still in flight.
        ''' </summary>
        Function EndGetBondMstStockView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetBondMstStockViewResponse
        
        ''' <summary>
        ''' "FoBond" is spelled out in this name, while many other operations use "FoBnd". Each
        ''' spelling is part of its own Action and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBondFundView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest) As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse
        
        ''' <summary>
        ''' This starts the read, and the response arrives through EndGetFoBondFundView.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBondFundView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondFundViewResponse")>  _
        Function BeginGetFoBondFundView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondFundViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetFoBondFundViewResponse for the matching Begin.
        ''' </summary>
        Function EndGetFoBondFundView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBondFundViewResponse
        
        ''' <summary>
        ''' This is the stock-side counterpart of GetFoBondFundView, a separate exchange with its
        ''' own wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBondStockViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBondStockView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest) As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse
        
        ''' <summary>
        ''' This can be begun together with BeginGetFoBondFundView, and each of the two needs its
        ''' own End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBondStockView", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBondStockViewResponse")>  _
        Function BeginGetFoBondStockView(ByVal request As PelnoVik.RS_RadarReport.GetFoBondStockViewRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetFoBondStockViewResponse once the call has completed.
        ''' </summary>
        Function EndGetFoBondStockView(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBondStockViewResponse
        
        ''' <summary>
        ''' As with AddFoBndTransaction, a timeout or a faulted channel does not show whether the
        ''' update was applied on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' Begin only starts the update. Whether it was applied is known only after
        ''' EndUpdateFoBndTransaction returns without an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateFoBndTransaction", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateFoBndTransactionResponse")>  _
        Function BeginUpdateFoBndTransaction(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTransactionRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' When this throws a timeout, the update may or may not have been applied on the service.
        ''' </summary>
        Function EndUpdateFoBndTransaction(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' The instruction update is its own exchange, with its own Action and fault Action. A
        ''' fault here says nothing about any earlier transaction call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateInstructionDT(ByVal request As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest) As PelnoVik.RS_RadarReport.UpdateInstructionDTResponse
        
        ''' <summary>
        ''' This starts the instruction update. It does not wait for, and is not ordered after, any
        ''' transaction update still in flight.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateInstructionDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateInstructionDTResponse")>  _
        Function BeginUpdateInstructionDT(ByVal request As PelnoVik.RS_RadarReport.UpdateInstructionDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns UpdateInstructionDTResponse once the service has replied.
        ''' </summary>
        Function EndUpdateInstructionDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateInstructionDTResponse
        
        ''' <summary>
        ''' UpdateBreachAppDT and UpdateBreachAppDetDT are separate operations. Updating the
        ''' approval and its details takes two round trips, and nothing in this contract makes them
        ''' succeed or fail together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateBreachAppDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest) As PelnoVik.RS_RadarReport.UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' Beginning the approval update and the detail update together leaves their relative order
        ''' on the service undefined. If the details must follow the approval, begin them after
        ''' EndUpdateBreachAppDT has returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDTResponse")>  _
        Function BeginUpdateBreachAppDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' A normal return here confirms only the approval update, not any detail update.
        ''' </summary>
        Function EndUpdateBreachAppDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBreachAppDTResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest) As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' This starts the detail update, the second of the two separate breach-approval exchanges.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDT", ReplyAction:="http://tempuri.org/IWelneRioService/UpdateBreachAppDetDTResponse")>  _
        Function BeginUpdateBreachAppDetDT(ByVal request As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' If this throws after UpdateBreachAppDT has succeeded, the approval update remains
        ''' applied. Nothing in this contract reverts it.
        ''' </summary>
        Function EndUpdateBreachAppDetDT(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' This is declared as a Sub but is still request-reply: it has a ReplyAction and no
        ''' IsOneWay. The caller blocks until the service answers, and a fault still reaches it. No
        ''' argument is sent, so nothing in the request limits what the service deletes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Sub DeleteAllFoBndPositionTrn()
        
        ''' <summary>
        ''' The Sub form still returns an IAsyncResult. EndDeleteAllFoBndPositionTrn must be called
        ''' to learn whether the delete went through, since a fault or timeout is raised only there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrn", ReplyAction:="http://tempuri.org/IWelneRioService/DeleteAllFoBndPositionTrnResponse")>  _
        Function BeginDeleteAllFoBndPositionTrn(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' There is no return value. This call completes the exchange and rethrows any fault or
        ''' timeout from the service.
        ''' </summary>
        Sub EndDeleteAllFoBndPositionTrn(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The rounding is done by the service, not in this client, so every call is a full round
        ''' trip. In a loop over many amounts the latency adds up once per amount. v_dAmount is a
        ''' Double, so a value with binary error is sent exactly as it is held. For example, 0.1 +
        ''' 0.2 goes out as 0.30000000000000004, not 0.3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetRoundBondServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetRoundBond(ByVal v_dAmount As Double) As Double
        
        ''' <summary>
        ''' Several Begin calls can be in flight at once, which avoids waiting on each round trip in
        ''' turn. Each one still needs its own End call with its own IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetRoundBond", ReplyAction:="http://tempuri.org/IWelneRioService/GetRoundBondResponse")>  _
        Function BeginGetRoundBond(ByVal v_dAmount As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns the rounded Double. If the service faults, the fault is thrown here instead
        ''' of a value being returned.
        ''' </summary>
        Function EndGetRoundBond(ByVal result As System.IAsyncResult) As Double
        
        ''' <summary>
        ''' This one is declared last but is an ordinary request-reply read, like the other Get
        ''' operations. Its position in the interface does not affect how it is matched, because the
        ''' Action strings alone identify it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_RadarReport.ServiceFault), Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Omgeo))>  _
        Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse
        
        ''' <summary>
        ''' This starts the read without holding the calling thread. The response is reached only
        ''' through EndGetFoBndPositionTrnTranApproval.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApproval", ReplyAction:="http://tempuri.org/IWelneRioService/GetFoBndPositionTrnTranApprovalResponse")>  _
        Function BeginGetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This returns GetFoBndPositionTrnTranApprovalResponse, or rethrows the fault or timeout
        ''' that ended the call.
        ''' </summary>
        Function EndGetFoBndPositionTrnTranApproval(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndPositionTrnTranApprovalResponse
        
    End Interface
    
End Namespace
