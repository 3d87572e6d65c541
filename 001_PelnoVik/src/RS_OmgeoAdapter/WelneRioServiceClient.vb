' Wraps the IWelneRioService contract in one WCF client class, so callers can invoke its remote
' operations with ordinary arguments instead of building messages themselves. Every call ends at
' MyBase.Channel, which ClientBase builds from the endpoint chosen by the constructor, so the
' constructor decides where every later call goes. Operations with simple signatures pass their
' arguments straight to the channel. The rest copy each argument into a new request object, call
' the message-form member through the interface, then return the response's result field or copy
' its output fields back into ByRef parameters. Apart from the channel that ClientBase owns, no
' state is kept between calls.
Namespace RS_OmgeoAdapter
    
    ''' <summary>
    ''' WCF client proxy for IWelneRioService. Each contract operation is exposed either as a
    ''' direct channel call or as a pair: a hidden member taking the request message, and a public
    ''' overload that takes plain arguments and builds that message. GeneratedCode marks the class
    ''' as tool output; updating the service reference rewrites this file, so hand edits do not
    ''' survive that. DebuggerStepThrough makes the debugger step over these members unless a
    ''' breakpoint is set inside one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_OmgeoAdapter.IWelneRioService)
        Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService
        
        ''' <summary>
        ''' This uses the only endpoint configured for IWelneRioService. ClientBase throws
        ''' InvalidOperationException when configuration has none or more than one such endpoint.
        ''' </summary>
        Public Sub New()
            ' The endpoint is looked up here, at construction, and not on the first call, so a
            ' missing or ambiguous configuration entry fails as soon as the client is created.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of an endpoint element for this contract
        ''' in the client configuration. Both the binding and the address come from that element,
        ''' and an unknown name makes ClientBase throw InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding still comes from the named configuration element, but remoteAddress replaces
        ''' the configured address. The string is turned into an EndpointAddress, so a value that is
        ''' not a well-formed absolute URI fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the String overload, but an EndpointAddress can also carry an identity and
        ''' headers along with the URI. The binding is still read from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Nothing about the endpoint is read from configuration here; the given binding and
        ''' address are used as they are. Set timeouts, message size limits and security on the
        ''' binding before passing it in, because this overload gives configuration no chance to
        ''' supply them.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Operations whose parameters are all simple types call the channel directly, with no
        ''' request object. ClientBase opens the channel on first use, so the first call made
        ''' through a new client also pays the cost of opening it. Transport or service failures
        ''' arrive as exceptions such as CommunicationException, TimeoutException or FaultException,
        ''' never as a special Double value. Once the channel has faulted, every later call through
        ''' this client fails, so the client must be aborted and a new one created.
        ''' </summary>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBondPrice
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function
        
        ''' <summary>
        ''' This is the message-contract form of the operation. EditorBrowsable Advanced hides it
        ''' from IntelliSense by default, so callers normally see the String overload below. Its
        ''' name differs from the contract member, so code reaches it only through an
        ''' IWelneRioService reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RS_OmgeoAdapter.GetBNDByFundCodeRequest) As PelnoVik.RS_OmgeoAdapter.GetBNDByFundCodeResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBNDByFundCode
            ' The caller's request object is passed on unchanged and the response comes back as
            ' received. This member and its counterparts for the other message-form operations are
            ' the only places where those operations touch the channel.
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable
            ' A fresh request object is built for every call, so no field from an earlier call can
            ' leak into this one.
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetBNDByFundCodeRequest = New PelnoVik.RS_OmgeoAdapter.GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' Calling through the interface is required here. The class's public member named
            ' GetBNDByFundCode takes only a String; the member that takes the request object is
            ' the explicit implementation named
            ' RS_OmgeoAdapter_IWelneRioService_GetBNDByFundCode.
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetBNDByFundCode(inValue)
            ' Only the result field is returned and the rest of the response wrapper is dropped.
            ' If the response carries no table, this returns Nothing, so check for that before
            ' reading rows.
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetShortTermBndPrice
            ' Same direct pattern as GetBondPrice, but with four arguments and no frequency,
            ' coupon or flag. Arguments are sent in the order given, so swapping the two Date
            ' values compiles and is not caught here.
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBondYield
            ' v_dLCDNCDHol is a Boolean even though its prefix differs from v_bLCDNCDHol in
            ' GetBondPrice; the declared type is what goes on the wire. Unlike GetBondPrice, this
            ' operation takes no purchase date, so the two parameter lists line up only up to the
            ' coupon argument.
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetShortTermBndYield
            ' Mirror of GetShortTermBndPrice, with a price where that method takes a yield. Both
            ' take the value date, maturity date and basis in the same order, so code can feed
            ' one's result into the other without reordering.
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBndAccrInterest
            ' v_dE and v_da are ByRef, which makes them in/out over the channel: the caller's
            ' current values are sent, and the values in the reply are written back when the call
            ' returns. Because they sit in the middle of the list, between v_iBasis and
            ' v_dtMatDate, a positional caller must pass variables there. An expression or a
            ' property would be copied into a temporary, and the returned values would be lost. If
            ' the call throws, the caller's variables keep their old values.
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_OmgeoAdapter.GetNAVbyValueDateRequest) As PelnoVik.RS_OmgeoAdapter.GetNAVbyValueDateResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetNAVbyValueDate
            ' Reached only through an IWelneRioService reference, because its name differs from
            ' the Date overload below that callers normally use.
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        ''' <summary>
        ''' The result is a DsProGenBo table, not one from dsProBndFo like GetBNDByFundCode. The two
        ''' dataset families are separate types, so results are not interchangeable between them.
        ''' </summary>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetNAVbyValueDateRequest = New PelnoVik.RS_OmgeoAdapter.GetNAVbyValueDateRequest()
            ' A Date can never be Nothing. If the caller never set a value, DateTime.MinValue is
            ' sent, and the service receives that value rather than an absent date.
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RS_OmgeoAdapter.BondEVTRequest) As PelnoVik.RS_OmgeoAdapter.BondEVTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.BondEVT
            ' This Function and the Sub below share the name BondEVT. VB picks between them by
            ' argument list: a single BondEVTRequest argument reaches this member, and the 36
            ' plain arguments reach the Sub.
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        ''' <summary>
        ''' Of the 36 parameters, 14 are Double, 13 String, 7 Date and 2 Integer. Long runs of the
        ''' same type mean that a positional caller who swaps two neighbours still compiles but
        ''' sends wrong values, so named arguments are the safer way to call this.
        ''' </summary>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.BondEVTRequest = New PelnoVik.RS_OmgeoAdapter.BondEVTRequest()
            ' Each argument is copied one to one into the request field of the same name. Adding a
            ' field to the contract means adding both a parameter and an assignment here; a field
            ' left unassigned is sent with its type's default value.
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sSettGroupID = v_sSettGroupID
            inValue.v_sFundcode = v_sFundcode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dCost = v_dCost
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_dPurchYTM = v_dPurchYTM
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_dAccInt = v_dAccInt
            inValue.v_dtPurchaseDt = v_dtPurchaseDt
            inValue.v_dtValueDt = v_dtValueDt
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dCustodianFee = v_dCustodianFee
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sCounterParty = v_sCounterParty
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_dWSPrice = v_dWSPrice
            ' v_WSYield lacks the d prefix the other Doubles carry, and the request field uses the
            ' same spelling, so the copy is still one to one.
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' The BondEVTResponse is discarded, so this Sub gives the caller nothing back, and
            ' success shows only as the absence of an exception. Because the message-form member
            ' here is a public BondEVT, Me.BondEVT(inValue) would reach the same member; the
            ' interface cast keeps this method in the same form as the others.
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).BondEVT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStockRequest) As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.LoadBondHoldingbyStock
            ' Named like its plain overload below, so it is told apart by its single request
            ' argument.
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataTable, unlike most queries in this class. Callers
        ''' read its columns by name or index and get no compile-time check on them.
        ''' </summary>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStockRequest = New PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).LoadBondHoldingbyStock(inValue)
            ' The table handed back is the one deserialized from the response, so changing it
            ' affects only the caller's copy and nothing on the service side.
            Return retVal.LoadBondHoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.LoadBondHoldingbyStocknFund
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as LoadBondHoldingbyStock, with v_sFundCode inserted second and
        ''' without v_iBackDate. Converting a call from one method to the other needs the arguments
        ''' reordered, not only one added.
        ''' </summary>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RS_OmgeoAdapter.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
            ' Also an untyped DataTable, so code that handles LoadBondHoldingbyStock results can
            ' read this one in the same way.
            Return retVal.LoadBondHoldingbyStocknFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function
        
        ''' <summary>
        ''' Returns dsProBndFo.FoBndPositionTrnDataTable, the same type that GetBNDByFundCode,
        ''' GetFoBndTranbyUploadedFlag, GetFoBndTranByBreachID, AddFoBndTransaction,
        ''' AddFoBndTransactionWS and GetFoBndPositionTrnTranApproval return. It is also the type
        ''' UpdateFoBndTransaction takes, so a table from any of these seven can be passed there
        ''' directly.
        ''' </summary>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
            Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateFoBndTrnbyDT
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
        
        ''' <summary>
        ''' v_DTBnd is sent ByVal and the response does not return it, so any change the service
        ''' makes to those rows never reaches the caller's table. Only r_sErrMsg comes back.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTRequest()
            inValue.v_DTBnd = v_DTBnd
            inValue.v_sStock = v_sStock
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dYield = v_dYield
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            ' r_sErrMsg travels both ways: its current value is sent in the request before being
            ' overwritten by the reply. A variable reused from an earlier call therefore sends
            ' that earlier text along too; clear it first if the service should see an empty
            ' message.
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' This runs only after a successful reply. If the call throws, r_sErrMsg keeps
            ' whatever the caller passed in, so a leftover message must not be read as the result
            ' of this call.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateFoBndTrnbyDTWS
            Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
        End Function
        
        ''' <summary>
        ''' Matches UpdateFoBndTrnbyDT through v_dWSPrice, then inserts ws_dYield, so every later
        ''' positional argument shifts by one. r_sErrMsg moves from last place to 19th, and nine
        ''' more inputs follow it. Switching a call between the two methods therefore means
        ''' rewriting the argument list, not just appending to it.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTWSRequest()
            inValue.v_DTBnd = v_DTBnd
            inValue.v_sStock = v_sStock
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dYield = v_dYield
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_dWSPrice = v_dWSPrice
            inValue.ws_dYield = ws_dYield
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            ' As in UpdateFoBndTrnbyDT, the incoming r_sErrMsg is sent along. It sits in the
            ' middle of the copies because the request fields are filled in parameter order.
            inValue.r_sErrMsg = r_sErrMsg
            inValue.v_dtAccDate = v_dtAccDate
            inValue.sGlobalFundCode = sGlobalFundCode
            inValue.v_dAllocateUnit = v_dAllocateUnit
            inValue.v_dMarketValue = v_dMarketValue
            inValue.v_dAccruedInt = v_dAccruedInt
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dProceed = v_dProceed
            inValue.v_dWSSettValue = v_dWSSettValue
            inValue.v_dOtherfee = v_dOtherfee
            Dim retVal As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
            ' Of the 28 parameters, r_sErrMsg is the only one updated from the reply; v_DTBnd and
            ' the other inputs stay as the caller passed them.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateFoBndTranUploadedFlag
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' Both strings are forwarded exactly as passed. This method neither builds nor checks
        ''' v_sWhere, so its content is wholly the caller's choice.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_OmgeoAdapter.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            ' The response is discarded, so the caller learns neither how many rows were affected
            ' nor whether any were; only an exception signals failure.
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_OmgeoAdapter.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateBondTranOmgeoFlag
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' Same shape as UpdateFoBndTranUploadedFlag: two strings in, nothing back. Its parameters
        ''' lack the v_ prefix, and the request fields copy those names as they stand.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_OmgeoAdapter.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' GetFoBndTranbyUploadedFlag and GetFoBndTranbyUploadedFlagwithHolding take the same four
        ''' strings in the same order: flag, transaction code, stock, fund. Switching between them
        ''' changes only the result type, and the two result types are not interchangeable.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' The result is pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable, not
        ''' FoBndPositionTrnDataTable. It cannot be passed to UpdateFoBndTransaction without copying
        ''' rows across.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataDynamically(ByVal request As PelnoVik.RS_OmgeoAdapter.GetDataDynamicallyRequest) As PelnoVik.RS_OmgeoAdapter.GetDataDynamicallyResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' All six strings, including v_sColumn and v_sTable, go to the service unchanged, and any
        ''' checking of them happens outside this class. Whatever they contain, the result is typed
        ''' as pBondTransactionsDynamicDataTable.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetDataDynamicallyRequest = New PelnoVik.RS_OmgeoAdapter.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetDataDynamicallyResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetDataDynamically(inValue)
            ' Returns the typed table from the response; as with the other queries, Nothing is
            ' possible if the reply carried no table.
            Return retVal.GetDataDynamicallyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_OmgeoAdapter.InitializeBondPurchaseDTRequest) As PelnoVik.RS_OmgeoAdapter.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable, like the two LoadBondHolding queries. Its columns are
        ''' known only from what the service sends.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.InitializeBondPurchaseDTRequest = New PelnoVik.RS_OmgeoAdapter.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).InitializeBondPurchaseDT(inValue)
            Return retVal.InitializeBondPurchaseDTResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_OmgeoAdapter.AssignVetoandLimitTableRequest) As PelnoVik.RS_OmgeoAdapter.AssignVetoandLimitTableResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef: the caller's table is sent, and afterwards the caller's variable is
        ''' pointed at the table from the reply. Other variables that still hold the original table
        ''' keep seeing its old contents.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.AssignVetoandLimitTableRequest = New PelnoVik.RS_OmgeoAdapter.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            inValue.ExchgRateFlag = ExchgRateFlag
            Dim retVal As PelnoVik.RS_OmgeoAdapter.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).AssignVetoandLimitTable(inValue)
            ' Runs only if the call succeeded. On an exception, r_DT still refers to the caller's
            ' original, unmodified table.
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndDTwithLimit(ByVal request As PelnoVik.RS_OmgeoAdapter.BndDTwithLimitRequest) As PelnoVik.RS_OmgeoAdapter.BndDTwithLimitResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef despite its v_ prefix and is replaced from the reply, as in
        ''' AssignVetoandLimitTable. ov_bLimit and ov_bCrossTrade are ByVal, so they are inputs
        ''' only, and nothing the service might return for them reaches the caller.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.BndDTwithLimitRequest = New PelnoVik.RS_OmgeoAdapter.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Dim retVal As PelnoVik.RS_OmgeoAdapter.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).BndDTwithLimit(inValue)
            ' After this assignment v_DT refers to the table from the reply, not the one passed
            ' in; copy anything still needed from the old table before calling.
            v_DT = retVal.v_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBndTranByBreachIDResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Single-argument lookup returning FoBndPositionTrnDataTable, so its result can go
        ''' straight to UpdateFoBndTransaction.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBndTranByBreachIDRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_OmgeoAdapter.UploadBoBndbyTranIDRequest) As PelnoVik.RS_OmgeoAdapter.UploadBoBndbyTranIDResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UploadBoBndbyTranIDRequest = New PelnoVik.RS_OmgeoAdapter.UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_OmgeoAdapter.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_OmgeoAdapter.GetBndConfirmationPrintDataResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, but an empty request object is still built and sent because the
        ''' operation's message form requires one. The result is the report-shaped
        ''' sp_RPTVBndConfirmationLetterDataTable.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetBndConfirmationPrintDataRequest = New PelnoVik.RS_OmgeoAdapter.GetBndConfirmationPrintDataRequest()
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransaction(ByVal request As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionRequest) As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' v_DTdataGrid is ByVal and not returned; the transactions come back as a new
        ''' FoBndPositionTrnDataTable in the result, and the input table is left as it was.
        ''' ov_bOrder and ov_sRepID are plain inputs despite their prefix. There are 27 parameters,
        ''' copied in order into 27 request fields.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionRequest = New PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionRequest()
            inValue.v_DTdataGrid = v_DTdataGrid
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sTran = v_sTran
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dCoupon = v_dCoupon
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_bFrontOffice = v_bFrontOffice
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sApprovalID = v_sApprovalID
            inValue.v_sBreachID = v_sBreachID
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCross = v_iCross
            inValue.v_sPriceType = v_sPriceType
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            inValue.ov_bOrder = ov_bOrder
            inValue.ov_sRepID = ov_sRepID
            ' The whole reply arrives before anything is returned. If the call fails, no partial
            ' table is handed back: the exception propagates and the caller gets no result at all.
            Dim retVal As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).AddFoBndTransaction(inValue)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionWSRequest) As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionWSResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.AddFoBndTransactionWS
            Return MyBase.Channel.AddFoBndTransactionWS(request)
        End Function
        
        ''' <summary>
        ''' Shares its first 25 parameters, in the same order, with AddFoBndTransaction. Nine more
        ''' inputs follow, from ws_dYield to v_dOtherfee, then ov_bOrder, ov_sRepID and the extra
        ''' ov_bSkip, for 37 in all. The eight from sGlobalFundCode to v_dOtherfee appear in the
        ''' same order in UpdateFoBndTrnbyDTWS.
        ''' </summary>
        Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionWSRequest = New PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionWSRequest()
            inValue.v_DTdataGrid = v_DTdataGrid
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sTran = v_sTran
            inValue.v_iFrequency = v_iFrequency
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dCoupon = v_dCoupon
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dMaxPrice = v_dMaxPrice
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_bFrontOffice = v_bFrontOffice
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sApprovalID = v_sApprovalID
            inValue.v_sBreachID = v_sBreachID
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_iCross = v_iCross
            inValue.v_sPriceType = v_sPriceType
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            inValue.ws_dYield = ws_dYield
            inValue.sGlobalFundCode = sGlobalFundCode
            inValue.v_dAllocateUnit = v_dAllocateUnit
            inValue.v_dMarketValue = v_dMarketValue
            inValue.v_dAccruedInt = v_dAccruedInt
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dProceed = v_dProceed
            inValue.v_dWSSettValue = v_dWSSettValue
            inValue.v_dOtherfee = v_dOtherfee
            inValue.ov_bOrder = ov_bOrder
            inValue.ov_sRepID = ov_sRepID
            ' ov_bSkip is the one field with no counterpart in AddFoBndTransactionRequest; it is
            ' copied last because it is the last parameter.
            inValue.ov_bSkip = ov_bSkip
            Dim retVal As PelnoVik.RS_OmgeoAdapter.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).AddFoBndTransactionWS(inValue)
            Return retVal.AddFoBndTransactionWSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_OmgeoAdapter.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_OmgeoAdapter.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' Parameter order here is date, fund, stock. GetHoldingbyHistDateStockFund returns the
        ''' same table type but takes date, stock, fund, so the two String arguments are reversed
        ''' between them.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_OmgeoAdapter.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetHoldingForBndImpairment(inValue)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_OmgeoAdapter.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_OmgeoAdapter.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' Four String parameters in a row (fund, stock, product type, transaction code) with the
        ''' date last. Swapped strings compile without complaint, so named arguments help here.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_OmgeoAdapter.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_OmgeoAdapter.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_OmgeoAdapter.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProGenBo.LorvoVexPositionTrnDataTable, the same type as GetBNDCounponTrn, so
        ''' results from the two can be merged or handled by the same code.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_OmgeoAdapter.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_OmgeoAdapter.GetSettlement4ReversalRequest) As PelnoVik.RS_OmgeoAdapter.GetSettlement4ReversalResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProGenBo.LorvoVexSettlementTrnDataTable, the type GetSettbySettID also
        ''' returns. The account date comes before the fund code here.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetSettlement4ReversalRequest = New PelnoVik.RS_OmgeoAdapter.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDRequest) As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' This second implementation of IWelneRioService.GetSettbySettID takes
        ''' GetSettbySettIDRequest1 and returns GetSettbySettIDResponse1, so it backs the other
        ''' overload of that interface member. It is Private, so it can be reached only through a
        ''' variable typed as IWelneRioService. The public GetSettbySettID(String) below never
        ''' reaches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function RS_OmgeoAdapter_IWelneRioService_GetSettbySettID1(ByVal request As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDRequest1) As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDResponse1 Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDRequest = New PelnoVik.RS_OmgeoAdapter.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            ' The argument's type, GetSettbySettIDRequest, selects which of the two interface
            ' overloads is called. This lands on the member that takes GetSettbySettIDRequest,
            ' never on the Private one that takes GetSettbySettIDRequest1.
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_OmgeoAdapter.GetBNDCounponTrnRequest) As PelnoVik.RS_OmgeoAdapter.GetBNDCounponTrnResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetTrnbyMstBuyIDAccDate. The second parameter is the date the method
        ''' forwards as v_dtLCD.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetBNDCounponTrnRequest = New PelnoVik.RS_OmgeoAdapter.GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetBNDCounponTrn(inValue)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_OmgeoAdapter.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_OmgeoAdapter.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        ''' <summary>
        ''' Takes date, stock, fund: the opposite String order to GetHoldingForBndImpairment, even
        ''' though both return DsProGenBo.LorvoVexPositionMstHstDataTable. Copying a call from one
        ''' method to the other without reordering sends the fund code as the stock and the stock
        ''' code as the fund.
        ''' </summary>
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RS_OmgeoAdapter.GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_OmgeoAdapter.GetTop1HoldingbyStockRequest) As PelnoVik.RS_OmgeoAdapter.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' This returns dsProBndFo.LorvoVexPositionMstHstDataTable. GetHoldingForBndImpairment and
        ''' GetHoldingbyHistDateStockFund return DsProGenBo.LorvoVexPositionMstHstDataTable instead.
        ''' They are two distinct types despite the shared name, so a result from one cannot be
        ''' assigned to a variable typed for the other; rows would have to be copied.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetTop1HoldingbyStockRequest = New PelnoVik.RS_OmgeoAdapter.GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetTop1HoldingbyStock(inValue)
            ' The table handed back is the dsProBndFo type named in the summary above, not the
            ' DsProGenBo one.
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_OmgeoAdapter.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_OmgeoAdapter.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first and placement date second here, the reverse of
        ''' GetReverseRepoRDdata and GetReverseRepoREdata. v_case is forwarded as an Integer and not
        ''' interpreted on this side. The result belongs to the DsProBndBo family, separate from
        ''' both dsProBndFo and DsProGenBo.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RS_OmgeoAdapter.GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_OmgeoAdapter.GetReverseRepoRDdataRequest) As PelnoVik.RS_OmgeoAdapter.GetReverseRepoRDdataResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three arguments in the same order as GetReverseRepoREdata: date, fund
        ''' code, transaction code. The two differ only in operation and result type.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetReverseRepoRDdataRequest = New PelnoVik.RS_OmgeoAdapter.GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_OmgeoAdapter.GetReverseRepoREdataRequest) As PelnoVik.RS_OmgeoAdapter.GetReverseRepoREdataResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetReverseRepoREdata
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        ''' <summary>
        ''' Counterpart of GetReverseRepoRDdata; its result is ReverseRepoREListingDataDataTable,
        ''' which cannot be assigned where the RD listing type is expected.
        ''' </summary>
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetReverseRepoREdataRequest = New PelnoVik.RS_OmgeoAdapter.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetReverseRepoREdata(inValue)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_OmgeoAdapter.GetBondMstFundViewRequest) As PelnoVik.RS_OmgeoAdapter.GetBondMstFundViewResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' GetBondMstFundView and GetBondMstStockView take (code, date, product type) in the same
        ''' order, so the only difference in a call is whether the code is a fund or a stock.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetBondMstFundViewRequest = New PelnoVik.RS_OmgeoAdapter.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_OmgeoAdapter.GetBondMstStockViewRequest) As PelnoVik.RS_OmgeoAdapter.GetBondMstStockViewResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        ''' <summary>
        ''' Result type sp_GetBndMstStockViewDataTable is separate from the fund view's, even though
        ''' both come from DsProBndBo.
        ''' </summary>
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetBondMstStockViewRequest = New PelnoVik.RS_OmgeoAdapter.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBondFundViewRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBondFundViewResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Single-string query returning FoBndFundViewDataTable; the matching stock query is
        ''' GetFoBondStockView below.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBondFundViewRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBondFundView(inValue)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBondStockViewRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBondStockViewResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetFoBondFundView, but keyed by stock code and returning
        ''' FoBndStockViewDataTable.
        ''' </summary>
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBondStockViewRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTransactionRequest) As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTransactionResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateFoBndTransaction
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' The typed table is sent ByVal and the response is discarded, so nothing from the reply
        ''' is applied to the caller's rows. They keep the row states they had before the call, and
        ''' any values the service assigns do not come back here.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateFoBndTransactionRequest = New PelnoVik.RS_OmgeoAdapter.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateFoBndTransaction(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateInstructionDTRequest) As PelnoVik.RS_OmgeoAdapter.UpdateInstructionDTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateInstructionDT
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' Same send-only pattern as UpdateFoBndTransaction, with a DsProGenFo table. Failure shows
        ''' only as an exception.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateInstructionDTRequest = New PelnoVik.RS_OmgeoAdapter.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateInstructionDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDTRequest) As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateBreachAppDT
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' Takes a DsProRskMo table whose type name starts with an underscore. Use the name exactly
        ''' as it stands when declaring variables for it.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDTRequest = New PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateBreachAppDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDetDTRequest) As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.UpdateBreachAppDetDT
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        ''' <summary>
        ''' Companion to UpdateBreachAppDT for the detail table; the two calls are separate, so a
        ''' failure in one does not undo the other.
        ''' </summary>
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDetDTRequest = New PelnoVik.RS_OmgeoAdapter.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).UpdateBreachAppDetDT(inValue)
        End Sub
        
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.DeleteAllFoBndPositionTrn
            ' Takes no argument that could narrow what it acts on, and returns nothing. The call
            ' goes straight to the channel like the other simple-signature operations.
            MyBase.Channel.DeleteAllFoBndPositionTrn()
        End Sub
        
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetRoundBond
            ' Direct channel call with one Double in and one Double out. Every rounding decision
            ' is made by the service, so this client cannot produce the value offline.
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RS_OmgeoAdapter.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RS_OmgeoAdapter.BondFoDORDAVIOTranUpadateResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.BondFoDORDAVIOTranUpadate
            Return MyBase.Channel.BondFoDORDAVIOTranUpadate(request)
        End Function
        
        ''' <summary>
        ''' Both parameters are ByRef and travel both ways: the caller's table and count are sent,
        ''' then replaced by the values in the reply. For example, if a caller passes doneNum = 0
        ''' and the reply carries 5, the caller's variable holds 5 afterwards.
        ''' </summary>
        Public Sub BondFoDORDAVIOTranUpadate(ByRef dtBond As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RS_OmgeoAdapter.BondFoDORDAVIOTranUpadateRequest = New PelnoVik.RS_OmgeoAdapter.BondFoDORDAVIOTranUpadateRequest()
            inValue.dtBond = dtBond
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_OmgeoAdapter.BondFoDORDAVIOTranUpadateResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).BondFoDORDAVIOTranUpadate(inValue)
            ' These two assignments run only after a successful reply. If the call throws, dtBond
            ' and doneNum keep the values the caller passed in.
            dtBond = retVal.dtBond
            doneNum = retVal.doneNum
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_OmgeoAdapter_IWelneRioService_GetMstClientSIFlag(ByVal request As PelnoVik.RS_OmgeoAdapter.GetMstClientSIFlagRequest) As PelnoVik.RS_OmgeoAdapter.GetMstClientSIFlagResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetMstClientSIFlag
            Return MyBase.Channel.GetMstClientSIFlag(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named FundCode without a prefix, and the request field uses the same
        ''' name. The result is a DsProGenFo table.
        ''' </summary>
        Public Function GetMstClientSIFlag(ByVal FundCode As String) As DsProGenFo.SELDALIX_MstClient_GetSIDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetMstClientSIFlagRequest = New PelnoVik.RS_OmgeoAdapter.GetMstClientSIFlagRequest()
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetMstClientSIFlagResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetMstClientSIFlag(inValue)
            Return retVal.GetMstClientSIFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_OmgeoAdapter.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_OmgeoAdapter.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_OmgeoAdapter.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Returns FoBndPositionTrnDataTable, so approved transactions read here can be edited and
        ''' sent back through UpdateFoBndTransaction. The class prefix string comes first and the
        ''' trade date second.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_OmgeoAdapter.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_OmgeoAdapter.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_OmgeoAdapter.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_OmgeoAdapter.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
    End Class
    
End Namespace
