' Sends each call to a remote WCF service through System.ServiceModel's ClientBase, and implements
' IWelneRioService itself so callers can use either the class or the contract. Two calling styles
' sit side by side. Seven operations (GetBondPrice, GetShortTermBndPrice, GetBondYield,
' GetShortTermBndYield, GetBndAccrInterest, DeleteAllFoBndPositionTrn and GetRoundBond) take plain
' arguments and pass them straight to MyBase.Channel. Every other operation uses a request object
' and a response object. For these, a public convenience method copies its arguments into a new
' request, calls the contract member by casting Me to the interface, and then either returns the
' response's result field or copies ByRef fields back from the response. The contract member then
' forwards the request to the channel unchanged. No method stores anything between calls, and none
' catches exceptions, so transport and service faults reach the caller directly.
Namespace RS_RadarDerivative
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarDerivative.IWelneRioService)
        Implements PelnoVik.RS_RadarDerivative.IWelneRioService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the client endpoint for IWelneRioService in the
        ''' application configuration. This works only when exactly one such endpoint is configured;
        ''' with none or with several, construction throws. Use one of the overloads below to choose
        ''' an endpoint explicitly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element whose name matches endpointConfigurationName, so
        ''' the binding, address and behaviours all come from that entry. A name with no matching
        ''' entry makes construction fail.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviour settings from the named endpoint but replaces its
        ''' address with remoteAddress, so one configuration entry can point at different hosts. The
        ''' string is turned into an endpoint address and must be a valid URI, or construction
        ''' throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but the address arrives as an EndpointAddress, which can
        ''' also carry identity and headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration altogether: the caller supplies both the binding and the address,
        ''' so no endpoint entry in the config file affects this client.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Direct-argument operation: all eight values go to the channel as typed parameters, and
        ''' the Double result comes back unchanged, with no request object involved. Nothing is
        ''' checked on this side, so a maturity date before the value date, or a zero frequency, is
        ''' sent as is, and any handling is left to the service.
        ''' </summary>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBondPrice
            ' MyBase.Channel is the proxy that ClientBase builds for the contract. Every method in
            ' the class ends in a call on it, either directly, as here, or through the interface
            ' cast to a request-taking member.
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function
        
        ''' <summary>
        ''' Code that holds the IWelneRioService interface reaches this member. Code using the
        ''' class normally calls GetBNDByFundCode(String) instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetBNDByFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetBNDByFundCodeResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBNDByFundCode
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Builds a one-field request from the fund code and returns the typed table held in the
        ''' response's result field. The result is passed on as is: if the response carries no
        ''' table, the caller gets Nothing rather than an empty table, so code that loops over rows
        ''' should test for that.
        ''' </summary>
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable
            ' A fresh request object is created on every call and never kept, so two calls on the
            ' same client never share request state.
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBNDByFundCodeRequest = New PelnoVik.RS_RadarDerivative.GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' The call goes through the interface rather than by name. Some of the message-based
            ' members carry a prefixed name on the class, for example
            ' RS_RadarDerivative_IWelneRioService_GetBNDByFundCode. The cast reaches whichever
            ' member implements the contract, whatever it is called here.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetBNDByFundCode(inValue)
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Short-form price call with four values and no frequency, coupon or holiday flag. Like
        ''' the other direct calls, each call is a separate round trip to the service; nothing is
        ''' cached, so repeating it with the same inputs costs another request.
        ''' </summary>
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetShortTermBndPrice
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        ''' <summary>
        ''' Takes seven values, one fewer than GetBondPrice: there is no purchase-date argument, and
        ''' v_dP stands where GetBondPrice has v_dY. The Boolean here is named v_dLCDNCDHol, while
        ''' GetBondPrice names its Boolean in that slot v_bLCDNCDHol; both are plain flags passed
        ''' through.
        ''' </summary>
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBondYield
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        ''' <summary>
        ''' Same four-value shape as GetShortTermBndPrice, with v_dPrice in place of v_dYTM. The
        ''' service's Double is returned without change.
        ''' </summary>
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetShortTermBndYield
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        ''' <summary>
        ''' The only direct call with ByRef arguments: v_dE and v_da are passed by reference into
        ''' the channel call, so the caller sees whatever that call leaves in them, alongside the
        ''' Double result. The dates do not form one block: v_dtMatDate, v_dtPurchDate and
        ''' v_dtIssueDate come after the two ByRef values, so positional callers must keep that
        ''' order.
        ''' </summary>
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBndAccrInterest
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        ''' <summary>
        ''' Reached by the interface cast in the date-only GetNAVbyValueDate overload below, not by
        ''' its prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_RadarDerivative.GetNAVbyValueDateRequest) As PelnoVik.RS_RadarDerivative.GetNAVbyValueDateResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetNAVbyValueDate
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        ''' <summary>
        ''' Wraps a single date in a request and returns the typed history table from the response.
        ''' Date is a value type, so passing Nothing arrives as the default Date value and is still
        ''' sent; the client never skips the call for an unset date.
        ''' </summary>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetNAVbyValueDateRequest = New PelnoVik.RS_RadarDerivative.GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        ''' <summary>
        ''' This member has no prefix, so the request-taking Function and the 36-argument Sub below
        ''' share the name BondEVT, and VB picks between them by argument list. Passing a
        ''' BondEVTRequest calls the contract member directly and returns the whole response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RS_RadarDerivative.BondEVTRequest) As PelnoVik.RS_RadarDerivative.BondEVTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.BondEVT
            ' Like every request-taking member here, it hands the request to the channel without
            ' looking at it and returns the full response. Code that calls through the interface
            ' therefore sees every response field, including the ByRef outputs that the
            ' convenience overloads copy back.
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        ''' <summary>
        ''' Copies every argument, one to one, into a BondEVTRequest and sends it. The response is
        ''' discarded, so success shows only as the absence of an exception. Most of the 36
        ''' positional parameters are Doubles, Dates or Strings, so swapping two of the same type
        ''' compiles and is sent unnoticed; named arguments make such swaps visible. v_WSYield drops
        ''' the d type letter the other Doubles carry, and the request member has the same spelling,
        ''' so renaming either side alone breaks its assignment.
        ''' </summary>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.BondEVTRequest = New PelnoVik.RS_RadarDerivative.BondEVTRequest()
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
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).BondEVT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStockRequest) As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.LoadBondHoldingbyStock
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataTable rather than one of the typed tables, so callers
        ''' reach columns by name or index, and a misspelt column name shows up only at run time.
        ''' v_iRange and v_iBackDate are sent as given, with no range check on this side.
        ''' </summary>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStockRequest = New PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            Dim retVal As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).LoadBondHoldingbyStock(inValue)
            Return retVal.LoadBondHoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.LoadBondHoldingbyStocknFund
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function
        
        ''' <summary>
        ''' Same request shape as LoadBondHoldingbyStock, with a fund code added after the stock
        ''' code and v_iBackDate dropped. The result is again an untyped DataTable.
        ''' </summary>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RS_RadarDerivative.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
            Return retVal.LoadBondHoldingbyStocknFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_RadarDerivative.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function
        
        ''' <summary>
        ''' Filters by trade date only and returns dsProBndFo.FoBndPositionTrnDataTable. The same
        ''' typed table is returned by GetBNDByFundCode, GetFoBndTranbyUploadedFlag,
        ''' GetFoBndTranByBreachID, AddFoBndTransaction, AddFoBndTransactionWS and
        ''' GetFoBndPositionTrnTranApproval, and taken by UpdateFoBndTransaction, so rows from any
        ''' of them can be handled by the same code.
        ''' </summary>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_RadarDerivative.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
            Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateFoBndTrnbyDT
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
        
        ''' <summary>
        ''' r_sErrMsg works as both input and output: its current text is copied into the request,
        ''' and after the call the caller's variable is overwritten with whatever the response
        ''' carries, Nothing included. v_DTBnd goes out but no table is copied back from the
        ''' response, so changes the service makes to those rows never reach the caller's table.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTRequest()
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
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' This line runs only if the call returned. When the service call throws, r_sErrMsg
            ' keeps the value the caller passed in.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateFoBndTrnbyDTWS
            Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
        End Function
        
        ''' <summary>
        ''' Takes the UpdateFoBndTrnbyDT arguments in the same order, with ws_dYield inserted after
        ''' v_dWSPrice and nine more values after r_sErrMsg. Because r_sErrMsg sits in the middle of
        ''' the list rather than at the end, a positional call to UpdateFoBndTrnbyDT cannot be
        ''' turned into a call to this method by appending arguments. r_sErrMsg round-trips the same
        ''' way as there.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTWSRequest()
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
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_RadarDerivative.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateFoBndTranUploadedFlag
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sWhere and v_sFlag exactly as given; the client builds nothing from them. No
        ''' result comes back, so the only outcome visible here is whether the call throws.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_RadarDerivative.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_RadarDerivative.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_RadarDerivative.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateBondTranOmgeoFlag
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' Sends two strings and discards the response. The parameters drop the v_ prefix used
        ''' elsewhere, and the request members use the same spelling. Both parameters are Strings,
        ''' so passing them in the wrong order compiles and is sent as is.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_RadarDerivative.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' The four string filters go out exactly as given, with no defaulting or trimming on this
        ''' side, and the typed transaction table from the response is returned as it arrives.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four filters, in the same order, as GetFoBndTranbyUploadedFlag but
        ''' returns a different typed table,
        ''' pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable. Switching between the two
        ''' changes the row type that callers work with.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataDynamically(ByVal request As PelnoVik.RS_RadarDerivative.GetDataDynamicallyRequest) As PelnoVik.RS_RadarDerivative.GetDataDynamicallyResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' All six strings, including the ones named for a column, a table and a comparison sign,
        ''' are copied into the request verbatim, with no checking or change on this side. The
        ''' result comes back as the typed pBondTransactionsDynamicDataTable.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetDataDynamicallyRequest = New PelnoVik.RS_RadarDerivative.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_RadarDerivative.GetDataDynamicallyResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetDataDynamically(inValue)
            Return retVal.GetDataDynamicallyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_RadarDerivative.InitializeBondPurchaseDTRequest) As PelnoVik.RS_RadarDerivative.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable, as LoadBondHoldingbyStock does. Its argument order is
        ''' fund, stock, range, trade date, unlike LoadBondHoldingbyStocknFund, which takes the
        ''' stock code before the fund code.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.InitializeBondPurchaseDTRequest = New PelnoVik.RS_RadarDerivative.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).InitializeBondPurchaseDT(inValue)
            Return retVal.InitializeBondPurchaseDTResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_RadarDerivative.AssignVetoandLimitTableRequest) As PelnoVik.RS_RadarDerivative.AssignVetoandLimitTableResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT round-trips: the table is serialized into the request, and after the call the
        ''' caller's variable is set to the table deserialized from the response. That is a new
        ''' object, so any other reference to the original table still sees the old rows, and a
        ''' reply without a table leaves the caller holding Nothing. The remaining arguments go out
        ''' only.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
            Dim inValue As PelnoVik.RS_RadarDerivative.AssignVetoandLimitTableRequest = New PelnoVik.RS_RadarDerivative.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            inValue.ExchgRateFlag = ExchgRateFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).AssignVetoandLimitTable(inValue)
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndDTwithLimit(ByVal request As PelnoVik.RS_RadarDerivative.BndDTwithLimitRequest) As PelnoVik.RS_RadarDerivative.BndDTwithLimitResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' Does the same round trip as AssignVetoandLimitTable, here on v_DT: despite its v_ prefix
        ''' the parameter is ByRef, and it is replaced by the response's table. ov_bLimit and
        ''' ov_bCrossTrade are ByVal, so nothing is read back into them even though their prefix
        ''' differs.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RS_RadarDerivative.BndDTwithLimitRequest = New PelnoVik.RS_RadarDerivative.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Dim retVal As PelnoVik.RS_RadarDerivative.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).BndDTwithLimit(inValue)
            v_DT = retVal.v_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_RadarDerivative.GetFoBndTranByBreachIDResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Looks up rows by one string and returns the shared FoBndPositionTrnDataTable type. The
        ''' call reaches the prefixed contract member through the interface cast.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBndTranByBreachIDRequest = New PelnoVik.RS_RadarDerivative.GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_RadarDerivative.UploadBoBndbyTranIDRequest) As PelnoVik.RS_RadarDerivative.UploadBoBndbyTranIDResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        ''' <summary>
        ''' Sends a transaction ID and a flag and discards the response. Both are Strings, so
        ''' swapping them compiles and is sent unnoticed.
        ''' </summary>
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.UploadBoBndbyTranIDRequest = New PelnoVik.RS_RadarDerivative.UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_RadarDerivative.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_RadarDerivative.GetBndConfirmationPrintDataResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments: the request object is created empty and sent as is, so the result
        ''' depends only on what the service holds when the call is made.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBndConfirmationPrintDataRequest = New PelnoVik.RS_RadarDerivative.GetBndConfirmationPrintDataRequest()
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransaction(ByVal request As PelnoVik.RS_RadarDerivative.AddFoBndTransactionRequest) As PelnoVik.RS_RadarDerivative.AddFoBndTransactionResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Copies all 27 arguments into the request and returns the FoBndPositionTrnDataTable from
        ''' the response. v_DTdataGrid is sent but never read back, so the service's output appears
        ''' only in the returned table, not in the one passed in. The ov_ arguments are ByVal like
        ''' the rest, so nothing flows back into them.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.AddFoBndTransactionRequest = New PelnoVik.RS_RadarDerivative.AddFoBndTransactionRequest()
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
            Dim retVal As PelnoVik.RS_RadarDerivative.AddFoBndTransactionResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).AddFoBndTransaction(inValue)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RS_RadarDerivative.AddFoBndTransactionWSRequest) As PelnoVik.RS_RadarDerivative.AddFoBndTransactionWSResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.AddFoBndTransactionWS
            Return MyBase.Channel.AddFoBndTransactionWS(request)
        End Function
        
        ''' <summary>
        ''' Takes the first 25 arguments of AddFoBndTransaction in the same order, then ws_dYield
        ''' and eight more values, then ov_bOrder, ov_sRepID and an added ov_bSkip: 37 in all.
        ''' ov_bOrder and ov_sRepID move from positions 26 and 27 to 35 and 36, so a positional call
        ''' to AddFoBndTransaction cannot be converted by appending arguments.
        ''' </summary>
        Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.AddFoBndTransactionWSRequest = New PelnoVik.RS_RadarDerivative.AddFoBndTransactionWSRequest()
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
            inValue.ov_bSkip = ov_bSkip
            Dim retVal As PelnoVik.RS_RadarDerivative.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).AddFoBndTransactionWS(inValue)
            Return retVal.AddFoBndTransactionWSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_RadarDerivative.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_RadarDerivative.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' The date comes first, then the fund, then the stock. GetHoldingbyHistDateStockFund
        ''' returns the same DsProGenBo table type but takes the stock before the fund; both are
        ''' Strings, so mixing up the two orders compiles and silently swaps the filters.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_RadarDerivative.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_RadarDerivative.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetHoldingForBndImpairment(inValue)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_RadarDerivative.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_RadarDerivative.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is fund, stock, product type, transaction code, trade date. It does
        ''' not follow the method name, which puts the trade date before the product type, so build
        ''' calls from the signature, not the name.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_RadarDerivative.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_RadarDerivative.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_RadarDerivative.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProGenBo.LorvoVexPositionTrnDataTable, the same type as GetBNDCounponTrn. It
        ''' is not the dsProBndFo.FoBndPositionTrnDataTable returned by GetBNDByFundCode and the
        ''' other Fo queries, so rows from the two families cannot be mixed without copying.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_RadarDerivative.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_RadarDerivative.GetSettlement4ReversalRequest) As PelnoVik.RS_RadarDerivative.GetSettlement4ReversalResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' Takes the date first, then the fund code, and returns the same settlement table type as
        ''' GetSettbySettID, so rows from either lookup can be processed by the same code.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetSettlement4ReversalRequest = New PelnoVik.RS_RadarDerivative.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_RadarDerivative.GetSettbySettIDRequest) As PelnoVik.RS_RadarDerivative.GetSettbySettIDResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetSettbySettIDRequest = New PelnoVik.RS_RadarDerivative.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_RadarDerivative.GetBNDCounponTrnRequest) As PelnoVik.RS_RadarDerivative.GetBNDCounponTrnResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' Selects by stock and one date and returns the DsProGenBo position transaction table. The
        ''' spelling GetBNDCounponTrn is shared by the request type, the response type and the
        ''' contract member, so all of them must stay in step.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBNDCounponTrnRequest = New PelnoVik.RS_RadarDerivative.GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetBNDCounponTrn(inValue)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_RadarDerivative.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_RadarDerivative.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RS_RadarDerivative.GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_RadarDerivative.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_RadarDerivative.GetTop1HoldingbyStockRequest) As PelnoVik.RS_RadarDerivative.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' This returns dsProBndFo.LorvoVexPositionMstHstDataTable. GetHoldingbyHistDateStockFund and
        ''' GetHoldingForBndImpairment return DsProGenBo.LorvoVexPositionMstHstDataTable. Despite the
        ''' same table name these are different types, so rows or tables from one cannot be passed
        ''' where the other is expected without copying.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetTop1HoldingbyStockRequest = New PelnoVik.RS_RadarDerivative.GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_RadarDerivative.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetTop1HoldingbyStock(inValue)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' v_case is an Integer passed through unchecked; nothing on this side gives its values any
        ''' meaning. The placement and maturity dates travel as plain Dates, so their order is not
        ''' enforced here either.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RS_RadarDerivative.GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Dim retVal As PelnoVik.RS_RadarDerivative.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_RadarDerivative.GetReverseRepoRDdataRequest) As PelnoVik.RS_RadarDerivative.GetReverseRepoRDdataResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' GetReverseRepoRDdata and GetReverseRepoREdata take identical arguments (placement date,
        ''' fund code, transaction code). They differ only in the operation called and the typed
        ''' DsProBndBo table returned.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetReverseRepoRDdataRequest = New PelnoVik.RS_RadarDerivative.GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_RadarDerivative.GetReverseRepoREdataRequest) As PelnoVik.RS_RadarDerivative.GetReverseRepoREdataResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetReverseRepoREdata
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        ''' <summary>
        ''' The placement date again comes before the fund code here, whereas
        ''' GetReverseRepoBndbyFundCode takes the fund code first.
        ''' </summary>
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetReverseRepoREdataRequest = New PelnoVik.RS_RadarDerivative.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetReverseRepoREdata(inValue)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetBondMstFundViewRequest) As PelnoVik.RS_RadarDerivative.GetBondMstFundViewResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' GetBondMstFundView and GetBondMstStockView share one shape: a code, a history date and a
        ''' product type. One takes a fund code and the other a stock code, and each returns its own
        ''' DsProBndBo table type.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBondMstFundViewRequest = New PelnoVik.RS_RadarDerivative.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_RadarDerivative.GetBondMstStockViewRequest) As PelnoVik.RS_RadarDerivative.GetBondMstStockViewResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBondMstStockViewRequest = New PelnoVik.RS_RadarDerivative.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBondFundViewRequest) As PelnoVik.RS_RadarDerivative.GetFoBondFundViewResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Takes only a code and no date, unlike the two DsProBndBo views above, and returns a
        ''' dsProBndFo view table. GetFoBondStockView below is its stock-code counterpart.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBondFundViewRequest = New PelnoVik.RS_RadarDerivative.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBondFundView(inValue)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBondStockViewRequest) As PelnoVik.RS_RadarDerivative.GetFoBondStockViewResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBondStockViewRequest = New PelnoVik.RS_RadarDerivative.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoBndTransactionRequest) As PelnoVik.RS_RadarDerivative.UpdateFoBndTransactionResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateFoBndTransaction
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Takes the same FoBndPositionTrnDataTable type that the query methods return, so a table
        ''' fetched with GetBNDByFundCode, for example, can be edited and passed back here. The
        ''' table is serialized as it stands at the time of the call. Nothing is returned, and the
        ''' caller's table is not touched, so row states such as Added or Modified stay as they were
        ''' afterwards.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoBndTransactionRequest = New PelnoVik.RS_RadarDerivative.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateFoBndTransaction(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_RadarDerivative.UpdateInstructionDTRequest) As PelnoVik.RS_RadarDerivative.UpdateInstructionDTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateInstructionDT
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' Sends a DsProGenFo instruction table one way. Like the other table updates, it discards
        ''' the response and leaves the caller's table unchanged.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateInstructionDTRequest = New PelnoVik.RS_RadarDerivative.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateInstructionDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_RadarDerivative.UpdateBreachAppDTRequest) As PelnoVik.RS_RadarDerivative.UpdateBreachAppDTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateBreachAppDT
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' The table types for UpdateBreachAppDT and UpdateBreachAppDetDT come from DsProRskMo, and
        ''' their names start with an underscore. Each method sends one table and returns nothing.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateBreachAppDTRequest = New PelnoVik.RS_RadarDerivative.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateBreachAppDT(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_RadarDerivative.UpdateBreachAppDetDTRequest) As PelnoVik.RS_RadarDerivative.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.UpdateBreachAppDetDT
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateBreachAppDetDTRequest = New PelnoVik.RS_RadarDerivative.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).UpdateBreachAppDetDT(inValue)
        End Sub
        
        ''' <summary>
        ''' Direct call with no arguments and no result. It carries no filter, so the client cannot
        ''' narrow what the service acts on, and a failure shows up only as an exception.
        ''' </summary>
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_RadarDerivative.IWelneRioService.DeleteAllFoBndPositionTrn
            MyBase.Channel.DeleteAllFoBndPositionTrn
        End Sub
        
        ''' <summary>
        ''' Rounding happens in the service, not locally, so each call is a full network round trip;
        ''' rounding many amounts costs one request per value.
        ''' </summary>
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetRoundBond
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RS_RadarDerivative.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RS_RadarDerivative.BondFoDORDAVIOTranUpadateResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.BondFoDORDAVIOTranUpadate
            Return MyBase.Channel.BondFoDORDAVIOTranUpadate(request)
        End Function
        
        ''' <summary>
        ''' Both ByRef arguments round-trip: dtBond and doneNum are copied into the request and then
        ''' overwritten from the response, in that order. If the caller passes doneNum 0 and the
        ''' response carries 5, doneNum is 5 afterwards; a reply carrying 0 sets it back to 0. Both
        ''' assignments come after the call, so an exception leaves the caller's variables as they
        ''' were.
        ''' </summary>
        Public Sub BondFoDORDAVIOTranUpadate(ByRef dtBond As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RS_RadarDerivative.BondFoDORDAVIOTranUpadateRequest = New PelnoVik.RS_RadarDerivative.BondFoDORDAVIOTranUpadateRequest()
            inValue.dtBond = dtBond
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_RadarDerivative.BondFoDORDAVIOTranUpadateResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).BondFoDORDAVIOTranUpadate(inValue)
            dtBond = retVal.dtBond
            doneNum = retVal.doneNum
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IWelneRioService_GetMstClientSIFlag(ByVal request As PelnoVik.RS_RadarDerivative.GetMstClientSIFlagRequest) As PelnoVik.RS_RadarDerivative.GetMstClientSIFlagResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetMstClientSIFlag
            Return MyBase.Channel.GetMstClientSIFlag(request)
        End Function
        
        ''' <summary>
        ''' The single parameter FundCode drops the v_ prefix, and the request member uses the same
        ''' name. The DsProGenFo table from the response is returned as it arrives.
        ''' </summary>
        Public Function GetMstClientSIFlag(ByVal FundCode As String) As DsProGenFo.SELDALIX_MstClient_GetSIDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetMstClientSIFlagRequest = New PelnoVik.RS_RadarDerivative.GetMstClientSIFlagRequest()
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetMstClientSIFlagResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetMstClientSIFlag(inValue)
            Return retVal.GetMstClientSIFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarDerivative.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_RadarDerivative.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_RadarDerivative.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Filters by a class code string and a trade date and returns the shared
        ''' FoBndPositionTrnDataTable. Its rows have the same type as those from
        ''' GetFoBndTranbyTradeDate_Uploadedflag, which filters by date alone.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_RadarDerivative.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_RadarDerivative.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
    End Class
End Namespace
