' Exposes every IWelneRioService operation as an ordinary method call over WCF. Plain operations
' go straight to Channel. Each message-contract operation works in three steps: a convenience
' overload copies its arguments field by field into a request object, casts Me to IWelneRioService
' to reach the request-level member, and then copies back the result field and any ByRef values it
' needs. The only state the members share is the ClientBase instance itself, with its endpoint
' fixed by whichever constructor ran and one channel reused by every call. No member here retries,
' caches or checks a result, so failures reach the caller as exceptions from the call that hit
' them.
Namespace RS_Processing
    
    ''' <summary>
    ''' Typed WCF client for IWelneRioService. Operations with plain parameters forward straight to
    ''' Channel. Operations that use message contracts have two members each: a hidden one that
    ''' takes and returns the whole request/response message, and a convenience overload that fills
    ''' a request, sends it and unpacks the result. The channel is created on the first call from
    ''' the endpoint picked in the constructor. After a communication failure the client is Faulted
    ''' and every later call fails, so it must then be aborted and replaced. Close it when done, or
    ''' Abort it if it is Faulted, because Close on a faulted client throws.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Processing.IWelneRioService)
        Implements PelnoVik.RS_Processing.IWelneRioService
        
        ''' <summary>
        ''' Parameterless form: ClientBase looks in the application configuration for the client
        ''' endpoint of this contract. If there is none, or there is more than one and no name to
        ''' choose between them, construction throws InvalidOperationException before any call is
        ''' made.
        ''' </summary>
        Public Sub New()
            ' Calling Open right after construction moves connection setup, and any endpoint or
            ' binding error, to that point instead of to the first service call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint whose name equals endpointConfigurationName. The name must
        ''' belong to an endpoint for this contract, otherwise construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress. The string is turned into an EndpointAddress during construction, so a
        ''' value that is not a valid absolute URI fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller builds the EndpointAddress, which can also carry
        ''' an identity and address headers that a plain string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry at all, because binding and address are both supplied in
        ''' code. Timeouts, message size quotas and security settings therefore come from the
        ''' Binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Plain operation with no message wrapper: the eight arguments are forwarded positionally
        ''' and the Double in the reply is returned unchanged. Order matters because arguments map
        ''' to the operation's parameters by position. Swapping the two Date arguments, or v_iFreq
        ''' and v_iBasis, still compiles but sends different values.
        ''' </summary>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetBondPrice
            ' If an earlier call left the client Faulted, this access throws
            ' CommunicationObjectFaultedException before anything is sent.
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function

        ''' <summary>
        ''' Request-level implementation of the interface's GetBNDByFundCode. The Implements clause,
        ''' not the prefixed public name, is what binds it, so the convenience overload below
        ''' reaches it through the interface cast and would keep working if the name changed. Code
        ''' that already holds a GetBNDByFundCodeRequest can call it directly and skip the copy
        ''' step.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RS_Processing.GetBNDByFundCodeRequest) As PelnoVik.RS_Processing.GetBNDByFundCodeResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetBNDByFundCode
            ' Returns the whole response message, so a caller of this member unpacks
            ' GetBNDByFundCodeResult itself.
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Builds a one-field request from v_strFundCode, sends it, and returns only the
        ''' GetBNDByFundCodeResult part of the reply. A Nothing or empty fund code is copied as it
        ''' is, so what such a code yields is decided by the service.
        ''' </summary>
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As PelnoVik.RS_Processing.GetBNDByFundCodeResponseGetBNDByFundCodeResult
            Dim inValue As PelnoVik.RS_Processing.GetBNDByFundCodeRequest = New PelnoVik.RS_Processing.GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' The interface cast is required: calling GetBNDByFundCode(inValue) directly on Me
            ' would not compile, because the only public member with that name takes a String.
            Dim retVal As PelnoVik.RS_Processing.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetBNDByFundCode(inValue)
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Plain operation taking four values: value date, maturity date, basis and v_dYTM, in that
        ''' order. The Double from the reply is returned unchanged.
        ''' </summary>
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetShortTermBndPrice
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        ''' <summary>
        ''' Plain operation with seven values; v_dP sits where GetBondPrice has v_dY, and there is
        ''' no purchase-date argument. The Boolean is named v_dLCDNCDHol here but sits in the same
        ''' position as v_bLCDNCDHol in GetBondPrice.
        ''' </summary>
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetBondYield
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        ''' <summary>
        ''' Same shape as GetShortTermBndPrice, except that v_dPrice is sent in the last position
        ''' instead of v_dYTM. The reply's Double is returned.
        ''' </summary>
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetShortTermBndYield
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        ''' <summary>
        ''' v_dE and v_da are ByRef, so the operation treats them as in-out values: their current
        ''' contents travel in the request, and the reply's values overwrite the caller's variables
        ''' when the call returns. Example: a caller sets v_dE to 0, and after the call v_dE holds
        ''' whatever the service wrote, while the function result comes back separately. If the call
        ''' throws, the reply is never applied and both variables keep their old values.
        ''' </summary>
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetBndAccrInterest
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        ''' <summary>
        ''' Request-level member for GetNAVbyValueDate, bound through its Implements clause like the
        ''' other prefixed members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_Processing.GetNAVbyValueDateRequest) As PelnoVik.RS_Processing.GetNAVbyValueDateResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetNAVbyValueDate
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        ''' <summary>
        ''' Sends a request holding only v_dtValueDate and returns GetNAVbyValueDateResult. Date is
        ''' a value type, so passing Nothing sends Date.MinValue rather than an absent value.
        ''' </summary>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As PelnoVik.RS_Processing.GetNAVbyValueDateResponseGetNAVbyValueDateResult
            Dim inValue As PelnoVik.RS_Processing.GetNAVbyValueDateRequest = New PelnoVik.RS_Processing.GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_Processing.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        ''' <summary>
        ''' Keeps the operation's own name without a prefix, so it overloads the Sub below. The two
        ''' are told apart only by their parameter lists: one BondEVTRequest against 36 separate
        ''' values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RS_Processing.BondEVTRequest) As PelnoVik.RS_Processing.BondEVTResponse Implements PelnoVik.RS_Processing.IWelneRioService.BondEVT
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        ''' <summary>
        ''' Copies all 36 arguments one to one into BondEVTRequest fields of the same names, then
        ''' sends the request. Every argument is ByVal and no value from the reply reaches the
        ''' caller, so an exception is the only sign a call did not go through.
        ''' </summary>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            Dim inValue As PelnoVik.RS_Processing.BondEVTRequest = New PelnoVik.RS_Processing.BondEVTRequest()
            ' The assignments follow the parameter order. When a field is added to BondEVTRequest,
            ' it needs both a new parameter and a new line here, or it is sent with its type's
            ' default.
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
            ' This field is spelled v_WSYield, without the d that the neighbouring Double fields
            ' carry. The request member has the same spelling, so renaming only one side breaks
            ' the build.
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' Any request field left unassigned before this call is sent with its type's default:
            ' Nothing for strings, zero for numbers, Date.MinValue for dates.
            Dim retVal As PelnoVik.RS_Processing.BondEVTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).BondEVT(inValue)
        End Sub
        
        ''' <summary>
        ''' The result of this operation is typed as System.Data.DataTable rather than a generated
        ''' wrapper class, so the overload below hands back a table the caller can bind or query
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_Processing.LoadBondHoldingbyStockRequest) As PelnoVik.RS_Processing.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_Processing.IWelneRioService.LoadBondHoldingbyStock
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function

        ''' <summary>
        ''' All five values are copied as given, with no defaults applied here. The returned
        ''' DataTable is built from the reply, so edits to it stay on the client unless another
        ''' operation sends them back.
        ''' </summary>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_Processing.LoadBondHoldingbyStockRequest = New PelnoVik.RS_Processing.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            Dim retVal As PelnoVik.RS_Processing.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).LoadBondHoldingbyStock(inValue)
            Return retVal.LoadBondHoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' Request-level member for LoadBondHoldingbyStocknFund. Its request type is a separate
        ''' class from LoadBondHoldingbyStock's, so a request object cannot be reused between the
        ''' two.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_Processing.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_Processing.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_Processing.IWelneRioService.LoadBondHoldingbyStocknFund
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function
        
        ''' <summary>
        ''' Differs from LoadBondHoldingbyStock by an added v_sFundCode and by having no
        ''' v_iBackDate. Like that overload, it returns the reply's DataTable as it is.
        ''' </summary>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_Processing.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_Processing.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RS_Processing.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
            Return retVal.LoadBondHoldingbyStocknFundResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetFoBndTranbyTradeDate_Uploadedflag, reached by the overload
        ''' below through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function
        
        ''' <summary>
        ''' The only input is v_dtTradeDate. The value goes out with its time-of-day part intact,
        ''' since nothing here truncates it.
        ''' </summary>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagResponseGetFoBndTranbyTradeDate_UploadedflagResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_Processing.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
            Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
        End Function
        
        ''' <summary>
        ''' Request-level member for UpdateFoBndTrnbyDT. Its response carries the r_sErrMsg value
        ''' that the convenience Sub copies back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateFoBndTrnbyDT
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
        
        ''' <summary>
        ''' Sends v_DTBnd together with sixteen scalar values and reads back only r_sErrMsg. The
        ''' table is ByVal and serialized into the request, so changes the service makes to its copy
        ''' never reach v_DTBnd.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_Processing.UpdateFoBndTrnbyDTRequest()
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
            ' r_sErrMsg is sent as well as received. A caller who reuses a variable from an
            ' earlier call forwards that old text to the service too.
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' The caller's variable is overwritten with whatever the reply holds, Nothing
            ' included. Example: pass "x" and get back Nothing, and r_sErrMsg is Nothing
            ' afterwards, so String.IsNullOrEmpty covers both the missing and the empty case.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub

        ''' <summary>
        ''' Request-level member for UpdateFoBndTrnbyDTWS. Its request type is separate from
        ''' UpdateFoBndTrnbyDT's even though the first sixteen fields match.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateFoBndTrnbyDTWS
            Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
        End Function

        ''' <summary>
        ''' Extends UpdateFoBndTrnbyDT in two places: ws_dYield is inserted after v_dWSPrice, and
        ''' nine more values follow r_sErrMsg. A positional call ported from the plain version must
        ''' insert ws_dYield in the middle, not only append, or every later argument shifts by one.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            Dim inValue As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RS_Processing.UpdateFoBndTrnbyDTWSRequest()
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
            ' As in UpdateFoBndTrnbyDT, r_sErrMsg is sent before the call and replaced after it.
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
            Dim retVal As PelnoVik.RS_Processing.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
            ' Only r_sErrMsg comes back; v_dtAccDate and the eight values after it are one-way
            ' inputs.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' Request-level member for UpdateFoBndTranUploadedFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_Processing.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_Processing.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateFoBndTranUploadedFlag
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' Both strings are copied into the request exactly as given, with nothing added, trimmed
        ''' or checked on the client. Nothing is returned, so success is known only from the absence
        ''' of an exception.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_Processing.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            Dim retVal As PelnoVik.RS_Processing.UpdateFoBndTranUploadedFlagResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level member for UpdateBondTranOmgeoFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_Processing.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_Processing.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateBondTranOmgeoFlag
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' The two parameters drop the v_ prefix used elsewhere, and the request fields carry the
        ''' same names, so the copy is name for name. Nothing is read back from the reply.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_Processing.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            Dim retVal As PelnoVik.RS_Processing.UpdateBondTranOmgeoFlagResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level member for GetFoBndTranbyUploadedFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' Four strings go out in the order flag, transaction code, stock, fund. Because all four
        ''' are String, swapping two of them still compiles and sends wrong values.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagResponseGetFoBndTranbyUploadedFlagResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetFoBndTranbyUploadedFlagwithHolding.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four strings as GetFoBndTranbyUploadedFlag, but uses its own request and
        ''' result types, so a result from one cannot be passed where the other's result type is
        ''' expected.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingResponseGetFoBndTranbyUploadedFlagwithHoldingResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_Processing.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetDataDynamically.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataDynamically(ByVal request As PelnoVik.RS_Processing.GetDataDynamicallyRequest) As PelnoVik.RS_Processing.GetDataDynamicallyResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' All six strings are copied unchanged into the request. Any meaning of v_sSign or
        ''' v_sExtraCondition, and what an empty one does, is decided by the service.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As PelnoVik.RS_Processing.GetDataDynamicallyResponseGetDataDynamicallyResult
            Dim inValue As PelnoVik.RS_Processing.GetDataDynamicallyRequest = New PelnoVik.RS_Processing.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_Processing.GetDataDynamicallyResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetDataDynamically(inValue)
            Return retVal.GetDataDynamicallyResult
        End Function
        
        ''' <summary>
        ''' Request-level member for InitializeBondPurchaseDT. Like LoadBondHoldingbyStock, its
        ''' result is a plain DataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_Processing.InitializeBondPurchaseDTRequest) As PelnoVik.RS_Processing.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_Processing.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' Sends fund, stock, range and trade date, then returns the reply's DataTable. A new table
        ''' object comes back on each call, even for identical arguments.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_Processing.InitializeBondPurchaseDTRequest = New PelnoVik.RS_Processing.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_Processing.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).InitializeBondPurchaseDT(inValue)
            Return retVal.InitializeBondPurchaseDTResult
        End Function
        
        ''' <summary>
        ''' Request-level member for AssignVetoandLimitTable. Its response carries r_DT back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_Processing.AssignVetoandLimitTableRequest) As PelnoVik.RS_Processing.AssignVetoandLimitTableResponse Implements PelnoVik.RS_Processing.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef: the caller's table is serialized into the request, and after the call the
        ''' variable points to the table from the reply. The other seven values are sent only.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
            Dim inValue As PelnoVik.RS_Processing.AssignVetoandLimitTableRequest = New PelnoVik.RS_Processing.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            inValue.ExchgRateFlag = ExchgRateFlag
            Dim retVal As PelnoVik.RS_Processing.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).AssignVetoandLimitTable(inValue)
            ' The variable is replaced, not the original table edited, so any other reference
            ' still held to the table passed in does not see the service's changes.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Request-level member for BndDTwithLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndDTwithLimit(ByVal request As PelnoVik.RS_Processing.BndDTwithLimitRequest) As PelnoVik.RS_Processing.BndDTwithLimitResponse Implements PelnoVik.RS_Processing.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef and round-trips like r_DT in AssignVetoandLimitTable. ov_bLimit and
        ''' ov_bCrossTrade are ByVal, so they are sent and not returned to the caller.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RS_Processing.BndDTwithLimitRequest = New PelnoVik.RS_Processing.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Dim retVal As PelnoVik.RS_Processing.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).BndDTwithLimit(inValue)
            ' Only v_DT is copied back from the reply; every other argument is one-way.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' Request-level member for GetFoBndTranByBreachID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_Processing.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_Processing.GetFoBndTranByBreachIDResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Sends v_strBreachID on its own and returns GetFoBndTranByBreachIDResult.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As PelnoVik.RS_Processing.GetFoBndTranByBreachIDResponseGetFoBndTranByBreachIDResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBndTranByBreachIDRequest = New PelnoVik.RS_Processing.GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_Processing.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Request-level member for UploadBoBndbyTranID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_Processing.UploadBoBndbyTranIDRequest) As PelnoVik.RS_Processing.UploadBoBndbyTranIDResponse Implements PelnoVik.RS_Processing.IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        ''' <summary>
        ''' Sends two strings and reads nothing back. Calling it twice with the same arguments sends
        ''' two separate requests; this client does nothing to avoid the repeat.
        ''' </summary>
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As PelnoVik.RS_Processing.UploadBoBndbyTranIDRequest = New PelnoVik.RS_Processing.UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            Dim retVal As PelnoVik.RS_Processing.UploadBoBndbyTranIDResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level member for GetBndConfirmationPrintData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_Processing.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_Processing.GetBndConfirmationPrintDataResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' Has no arguments, yet still goes through a message contract: the request object is
        ''' created and sent with no field set.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As PelnoVik.RS_Processing.GetBndConfirmationPrintDataResponseGetBndConfirmationPrintDataResult
            Dim inValue As PelnoVik.RS_Processing.GetBndConfirmationPrintDataRequest = New PelnoVik.RS_Processing.GetBndConfirmationPrintDataRequest()
            ' The request's fields keep their defaults, since nothing is assigned between
            ' construction and this call.
            Dim retVal As PelnoVik.RS_Processing.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        ''' <summary>
        ''' Request-level member for AddFoBndTransaction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransaction(ByVal request As PelnoVik.RS_Processing.AddFoBndTransactionRequest) As PelnoVik.RS_Processing.AddFoBndTransactionResponse Implements PelnoVik.RS_Processing.IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Copies v_DTdataGrid and 26 scalar values into the request and returns
        ''' AddFoBndTransactionResult. ov_bOrder and ov_sRepID are ByVal like the rest, so the
        ''' result object is the only thing that comes back.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As PelnoVik.RS_Processing.AddFoBndTransactionResponseAddFoBndTransactionResult
            Dim inValue As PelnoVik.RS_Processing.AddFoBndTransactionRequest = New PelnoVik.RS_Processing.AddFoBndTransactionRequest()
            ' The DataTable is serialized with the request. Rows added to v_DTdataGrid after this
            ' line but before the call would still be sent, because serialization happens inside
            ' the call.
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
            Dim retVal As PelnoVik.RS_Processing.AddFoBndTransactionResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).AddFoBndTransaction(inValue)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        ''' <summary>
        ''' Request-level member for AddFoBndTransactionWS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RS_Processing.AddFoBndTransactionWSRequest) As PelnoVik.RS_Processing.AddFoBndTransactionWSResponse Implements PelnoVik.RS_Processing.IWelneRioService.AddFoBndTransactionWS
            Return MyBase.Channel.AddFoBndTransactionWS(request)
        End Function
        
        ''' <summary>
        ''' Keeps AddFoBndTransaction's first 25 parameters in the same order. It then inserts
        ''' ws_dYield and eight more values before ov_bOrder and ov_sRepID, and adds ov_bSkip last:
        ''' 37 in all. Porting a positional call between the two needs the insertion, not only an
        ''' append.
        ''' </summary>
        Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean) As PelnoVik.RS_Processing.AddFoBndTransactionWSResponseAddFoBndTransactionWSResult
            Dim inValue As PelnoVik.RS_Processing.AddFoBndTransactionWSRequest = New PelnoVik.RS_Processing.AddFoBndTransactionWSRequest()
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
            ' ov_bSkip is the last field set. Like the other ov_ parameters, it is ByVal and not
            ' read back.
            inValue.ov_bSkip = ov_bSkip
            Dim retVal As PelnoVik.RS_Processing.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).AddFoBndTransactionWS(inValue)
            Return retVal.AddFoBndTransactionWSResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetHoldingForBndImpairment.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_Processing.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_Processing.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' Sends one date and two strings and returns the generated result object. The fund and
        ''' stock are separate Strings, so their order matters and cannot be checked by the
        ''' compiler.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As PelnoVik.RS_Processing.GetHoldingForBndImpairmentResponseGetHoldingForBndImpairmentResult
            Dim inValue As PelnoVik.RS_Processing.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_Processing.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_Processing.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetHoldingForBndImpairment(inValue)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetTrnbyFundStockTradeDTProdType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' Four strings and a date are sent in parameter order. v_dtTradedate is lower-case d in
        ''' the request field too, so the names must match exactly.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeResponseGetTrnbyFundStockTradeDTProdTypeResult
            Dim inValue As PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Dim retVal As PelnoVik.RS_Processing.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetTrnbyMstBuyIDAccDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' Sends the master buy id and an accounting date, and returns
        ''' GetTrnbyMstBuyIDAccDateResult.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateResponseGetTrnbyMstBuyIDAccDateResult
            Dim inValue As PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_Processing.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetSettlement4Reversal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_Processing.GetSettlement4ReversalRequest) As PelnoVik.RS_Processing.GetSettlement4ReversalResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' Here the date comes first and the fund code second, the reverse of several other
        ''' fund-based lookups in this class.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As PelnoVik.RS_Processing.GetSettlement4ReversalResponseGetSettlement4ReversalResult
            Dim inValue As PelnoVik.RS_Processing.GetSettlement4ReversalRequest = New PelnoVik.RS_Processing.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_Processing.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        ''' <summary>
        ''' Handles the GetSettbySettIDRequest form of the interface's overloaded GetSettbySettID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_Processing.GetSettbySettIDRequest) As PelnoVik.RS_Processing.GetSettbySettIDResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' Second interface overload of GetSettbySettID, taking GetSettbySettIDRequest1. It is
        ''' Private, so it can only be reached by casting to IWelneRioService and passing a
        ''' GetSettbySettIDRequest1. No convenience overload wraps it.
        ''' </summary>
        Private Function GetSettbySettIDByRequest1(ByVal request As PelnoVik.RS_Processing.GetSettbySettIDRequest1) As PelnoVik.RS_Processing.GetSettbySettIDResponse1 Implements PelnoVik.RS_Processing.IWelneRioService.GetSettbySettID
            ' Channel's GetSettbySettID is overloaded the same way, so the Request1 argument
            ' selects the matching overload there and the reply is a GetSettbySettIDResponse1.
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' Fills only v_sSettleID and returns GetSettbySettIDResult from the
        ''' GetSettbySettIDResponse reply.
        ''' </summary>
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As PelnoVik.RS_Processing.GetSettbySettIDResponseGetSettbySettIDResult
            Dim inValue As PelnoVik.RS_Processing.GetSettbySettIDRequest = New PelnoVik.RS_Processing.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            ' With a GetSettbySettIDRequest argument this cast binds to the
            ' RS_Processing_IWelneRioService_GetSettbySettID implementation, never to the
            ' Request1 overload.
            Dim retVal As PelnoVik.RS_Processing.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetBNDCounponTrn. The name is used as it stands in the
        ''' operation and its request, response and result types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_Processing.GetBNDCounponTrnRequest) As PelnoVik.RS_Processing.GetBNDCounponTrnResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a stock code and v_dtLCD and returns GetBNDCounponTrnResult.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As PelnoVik.RS_Processing.GetBNDCounponTrnResponseGetBNDCounponTrnResult
            Dim inValue As PelnoVik.RS_Processing.GetBNDCounponTrnRequest = New PelnoVik.RS_Processing.GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As PelnoVik.RS_Processing.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetBNDCounponTrn(inValue)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetHoldingbyHistDateStockFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        ''' <summary>
        ''' The date comes first, then stock, then fund. Swapping the two strings compiles and sends
        ''' wrong values.
        ''' </summary>
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundResponseGetHoldingbyHistDateStockFundResult
            Dim inValue As PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_Processing.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetTop1HoldingbyStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_Processing.GetTop1HoldingbyStockRequest) As PelnoVik.RS_Processing.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Sends only v_sStock and returns the result object. How many rows it holds is decided by
        ''' the service, not here.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As PelnoVik.RS_Processing.GetTop1HoldingbyStockResponseGetTop1HoldingbyStockResult
            Dim inValue As PelnoVik.RS_Processing.GetTop1HoldingbyStockRequest = New PelnoVik.RS_Processing.GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_Processing.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetTop1HoldingbyStock(inValue)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetReverseRepoBndbyFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' v_case is an Integer copied as given. The client accepts any value, so an unexpected one
        ''' is only caught by the service.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeResponseGetReverseRepoBndbyFundCodeResult
            Dim inValue As PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Dim retVal As PelnoVik.RS_Processing.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetReverseRepoRDdata.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_Processing.GetReverseRepoRDdataRequest) As PelnoVik.RS_Processing.GetReverseRepoRDdataResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three values as GetReverseRepoREdata, in the same order, but targets a
        ''' different operation with its own result type.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As PelnoVik.RS_Processing.GetReverseRepoRDdataResponseGetReverseRepoRDdataResult
            Dim inValue As PelnoVik.RS_Processing.GetReverseRepoRDdataRequest = New PelnoVik.RS_Processing.GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_Processing.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetReverseRepoREdata.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_Processing.GetReverseRepoREdataRequest) As PelnoVik.RS_Processing.GetReverseRepoREdataResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetReverseRepoREdata
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        ''' <summary>
        ''' Placement date, fund code and transaction code are sent in that order, and
        ''' GetReverseRepoREdataResult is returned.
        ''' </summary>
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As PelnoVik.RS_Processing.GetReverseRepoREdataResponseGetReverseRepoREdataResult
            Dim inValue As PelnoVik.RS_Processing.GetReverseRepoREdataRequest = New PelnoVik.RS_Processing.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_Processing.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetReverseRepoREdata(inValue)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetBondMstFundView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_Processing.GetBondMstFundViewRequest) As PelnoVik.RS_Processing.GetBondMstFundViewResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Shares its shape with GetBondMstStockView, with a fund code in place of a stock code.
        ''' Both are String, so passing one for the other compiles.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As PelnoVik.RS_Processing.GetBondMstFundViewResponseGetBondMstFundViewResult
            Dim inValue As PelnoVik.RS_Processing.GetBondMstFundViewRequest = New PelnoVik.RS_Processing.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_Processing.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetBondMstStockView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_Processing.GetBondMstStockViewRequest) As PelnoVik.RS_Processing.GetBondMstStockViewResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        ''' <summary>
        ''' Sends stock code, history date and product type, and returns GetBondMstStockViewResult.
        ''' </summary>
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As PelnoVik.RS_Processing.GetBondMstStockViewResponseGetBondMstStockViewResult
            Dim inValue As PelnoVik.RS_Processing.GetBondMstStockViewRequest = New PelnoVik.RS_Processing.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_Processing.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetFoBondFundView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_Processing.GetFoBondFundViewRequest) As PelnoVik.RS_Processing.GetFoBondFundViewResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Only v_qFundCode goes out. Unlike GetBondMstFundView, there is no date or product type.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As PelnoVik.RS_Processing.GetFoBondFundViewResponseGetFoBondFundViewResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBondFundViewRequest = New PelnoVik.RS_Processing.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Dim retVal As PelnoVik.RS_Processing.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBondFundView(inValue)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetFoBondStockView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_Processing.GetFoBondStockViewRequest) As PelnoVik.RS_Processing.GetFoBondStockViewResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        ''' <summary>
        ''' Only v_qStockCode goes out, and GetFoBondStockViewResult is returned.
        ''' </summary>
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As PelnoVik.RS_Processing.GetFoBondStockViewResponseGetFoBondStockViewResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBondStockViewRequest = New PelnoVik.RS_Processing.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Dim retVal As PelnoVik.RS_Processing.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        ''' <summary>
        ''' Request-level member for UpdateFoBndTransaction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_Processing.UpdateFoBndTransactionRequest) As PelnoVik.RS_Processing.UpdateFoBndTransactionResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateFoBndTransaction
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Takes the generated type UpdateFoBndTransactionDTFoBNDTRn rather than a
        ''' System.Data.DataTable, so a caller holding a DataTable has to build that type first. The
        ''' object is placed in the request as it is, and nothing is read back.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As PelnoVik.RS_Processing.UpdateFoBndTransactionDTFoBNDTRn)
            Dim inValue As PelnoVik.RS_Processing.UpdateFoBndTransactionRequest = New PelnoVik.RS_Processing.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            Dim retVal As PelnoVik.RS_Processing.UpdateFoBndTransactionResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateFoBndTransaction(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level member for UpdateInstructionDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_Processing.UpdateInstructionDTRequest) As PelnoVik.RS_Processing.UpdateInstructionDTResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateInstructionDT
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' Like UpdateFoBndTransaction, it sends one generated table type,
        ''' UpdateInstructionDTDTInst, and returns nothing.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As PelnoVik.RS_Processing.UpdateInstructionDTDTInst)
            Dim inValue As PelnoVik.RS_Processing.UpdateInstructionDTRequest = New PelnoVik.RS_Processing.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            Dim retVal As PelnoVik.RS_Processing.UpdateInstructionDTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateInstructionDT(inValue)
        End Sub

        ''' <summary>
        ''' Request-level member for UpdateBreachAppDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_Processing.UpdateBreachAppDTRequest) As PelnoVik.RS_Processing.UpdateBreachAppDTResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateBreachAppDT
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' Sends an UpdateBreachAppDTDTApp object as the only request field. No value comes back,
        ''' so an exception is the only failure signal.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As PelnoVik.RS_Processing.UpdateBreachAppDTDTApp)
            Dim inValue As PelnoVik.RS_Processing.UpdateBreachAppDTRequest = New PelnoVik.RS_Processing.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            Dim retVal As PelnoVik.RS_Processing.UpdateBreachAppDTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateBreachAppDT(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level member for UpdateBreachAppDetDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_Processing.UpdateBreachAppDetDTRequest) As PelnoVik.RS_Processing.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_Processing.IWelneRioService.UpdateBreachAppDetDT
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        ''' <summary>
        ''' Sends an UpdateBreachAppDetDTDTAppDet object. It follows the same pattern as
        ''' UpdateBreachAppDT, but the two generated types are distinct and cannot be swapped.
        ''' </summary>
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As PelnoVik.RS_Processing.UpdateBreachAppDetDTDTAppDet)
            Dim inValue As PelnoVik.RS_Processing.UpdateBreachAppDetDTRequest = New PelnoVik.RS_Processing.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            Dim retVal As PelnoVik.RS_Processing.UpdateBreachAppDetDTResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).UpdateBreachAppDetDT(inValue)
        End Sub
        
        ''' <summary>
        ''' Plain operation with no arguments and no result. The single call still waits for the
        ''' reply, so a service failure surfaces here as an exception.
        ''' </summary>
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_Processing.IWelneRioService.DeleteAllFoBndPositionTrn
            MyBase.Channel.DeleteAllFoBndPositionTrn
        End Sub
        
        ''' <summary>
        ''' Plain operation: one Double goes out and the service's Double comes back. Each call is a
        ''' full network round trip, so calling it for many values in a loop costs one request per
        ''' value.
        ''' </summary>
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_Processing.IWelneRioService.GetRoundBond
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        ''' <summary>
        ''' Request-level member for BondFoDORDAVIOTranUpadate. Its response carries both dtBond and
        ''' doneNum.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RS_Processing.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RS_Processing.BondFoDORDAVIOTranUpadateResponse Implements PelnoVik.RS_Processing.IWelneRioService.BondFoDORDAVIOTranUpadate
            Return MyBase.Channel.BondFoDORDAVIOTranUpadate(request)
        End Function
        
        ''' <summary>
        ''' Both parameters are ByRef and round-trip: their current values are sent, and after the
        ''' call both variables hold the reply's values. Example: doneNum goes in as 0 and, if the
        ''' reply carries 5, the caller's variable is 5 afterwards.
        ''' </summary>
        Public Sub BondFoDORDAVIOTranUpadate(ByRef dtBond As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RS_Processing.BondFoDORDAVIOTranUpadateRequest = New PelnoVik.RS_Processing.BondFoDORDAVIOTranUpadateRequest()
            inValue.dtBond = dtBond
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_Processing.BondFoDORDAVIOTranUpadateResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).BondFoDORDAVIOTranUpadate(inValue)
            ' dtBond now refers to the table from the reply, not the instance the caller passed
            ' in.
            dtBond = retVal.dtBond
            ' doneNum is overwritten unconditionally, so a count the caller kept before the call
            ' is lost unless saved elsewhere.
            doneNum = retVal.doneNum
        End Sub
        
        ''' <summary>
        ''' Request-level member for GetMstClientSIFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IWelneRioService_GetMstClientSIFlag(ByVal request As PelnoVik.RS_Processing.GetMstClientSIFlagRequest) As PelnoVik.RS_Processing.GetMstClientSIFlagResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetMstClientSIFlag
            Return MyBase.Channel.GetMstClientSIFlag(request)
        End Function
        
        ''' <summary>
        ''' FundCode has no v_ prefix; the request field has the same name. The overload returns
        ''' GetMstClientSIFlagResult.
        ''' </summary>
        Public Function GetMstClientSIFlag(ByVal FundCode As String) As PelnoVik.RS_Processing.GetMstClientSIFlagResponseGetMstClientSIFlagResult
            Dim inValue As PelnoVik.RS_Processing.GetMstClientSIFlagRequest = New PelnoVik.RS_Processing.GetMstClientSIFlagRequest()
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RS_Processing.GetMstClientSIFlagResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetMstClientSIFlag(inValue)
            Return retVal.GetMstClientSIFlagResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetFoBndPositionTrnTranApproval.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sCAClass and a trade date and returns the generated result object.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalResponseGetFoBndPositionTrnTranApprovalResult
            Dim inValue As PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_Processing.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
        
        ''' <summary>
        ''' Request-level member for GetP2PHoldingNStatic.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetP2PHoldingNStatic(ByVal request As PelnoVik.RS_Processing.GetP2PHoldingNStaticRequest) As PelnoVik.RS_Processing.GetP2PHoldingNStaticResponse Implements PelnoVik.RS_Processing.IWelneRioService.GetP2PHoldingNStatic
            Return MyBase.Channel.GetP2PHoldingNStatic(request)
        End Function
        
        ''' <summary>
        ''' Sends eight values in parameter order: five strings, one date and the two Integers
        ''' iMasterFlag and iStockCycle, which drop the v_ prefix. Several strings sit side by side,
        ''' so their order cannot be checked by the compiler.
        ''' </summary>
        Public Function GetP2PHoldingNStatic(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date, ByVal iMasterFlag As Integer, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_sTrusteeOrArranger As String, ByVal iStockCycle As Integer, ByVal v_svaCoID As String) As PelnoVik.RS_Processing.GetP2PHoldingNStaticResponseGetP2PHoldingNStaticResult
            Dim inValue As PelnoVik.RS_Processing.GetP2PHoldingNStaticRequest = New PelnoVik.RS_Processing.GetP2PHoldingNStaticRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.iMasterFlag = iMasterFlag
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sTrusteeOrArranger = v_sTrusteeOrArranger
            inValue.iStockCycle = iStockCycle
            inValue.v_svaCoID = v_svaCoID
            Dim retVal As PelnoVik.RS_Processing.GetP2PHoldingNStaticResponse = CType(Me,PelnoVik.RS_Processing.IWelneRioService).GetP2PHoldingNStatic(inValue)
            Return retVal.GetP2PHoldingNStaticResult
        End Function
    End Class
End Namespace
