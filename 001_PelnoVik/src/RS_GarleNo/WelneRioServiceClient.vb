Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_GarleNo.IWelneRioService)
        Implements PelnoVik.RS_GarleNo.IWelneRioService
        
        ''' <summary>
        ''' Every call in this class goes through ClientBase.Channel, which opens on first use. No
        ''' method here catches anything, so service faults, timeouts and communication errors all
        ''' reach the caller as exceptions. Once the channel is in the Faulted state, every later
        ''' call on the same instance throws, so a faulted client cannot be reused. This constructor
        ''' takes the endpoint from the application configuration.
        ''' </summary>
        Public Sub New()
            ' The base constructor with no arguments looks in configuration for a client endpoint
            ' for IWelneRioService. If there is none, or more than one, it throws
            ' InvalidOperationException here, before any operation runs. No connection is made
            ' yet, so a wrong address only shows up when the first operation uses the channel.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects a client endpoint element in the application configuration, and both
        ''' binding and address come from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the name attribute of a client endpoint element whose contract
            ' is this service. An unknown name makes the base constructor throw
            ' InvalidOperationException, so a typo fails when the client is built, not on the
            ' first call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named endpoint, while the binding still
        ''' comes from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base turns this string into an EndpointAddress. A value that is not a valid
            ' absolute URI therefore throws while the client is built. A scheme that does not suit
            ' the configured binding is only reported once the channel is first used.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address arrives already parsed as an
        ''' EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' An EndpointAddress can carry an identity and address headers that a plain string
            ' cannot. Those travel with the address, while binding and behaviors still come from
            ' the named endpoint.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are both supplied in code, so no endpoint configuration name is
        ''' involved.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Timeouts, message size limits and security settings come only from the Binding
            ' object passed in, so a binding created with its defaults runs with those defaults.
            ' Neither argument may be Nothing, or the base throws ArgumentNullException.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Plain operations like this one pass their arguments straight to the channel with no
        ''' request wrapper. Value, maturity and purchase dates are all Date, and coupon rate and
        ''' yield are both Double, so swapped arguments compile and only go wrong at run time. A
        ''' Date also carries its time of day, and that is sent as is.
        ''' </summary>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBondPrice
            ' The call waits for the reply. If the binding's send timeout runs out first, a
            ' TimeoutException reaches the caller. The frequency and basis integers go out without
            ' any range check in this class, so any limit on their values is left to the service.
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function
        
        ''' <summary>
        ''' Methods marked Advanced are hidden from IntelliSense but are still public. They take and
        ''' return the wrapper objects and pass them to the channel unchanged. Where the name
        ''' carries the RS_GarleNo_IWelneRioService_ prefix, only the interface or that long name
        ''' reaches it. The plain overload beside each one calls it through a cast to the interface,
        ''' so a change made here applies to both paths.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RS_GarleNo.GetBNDByFundCodeRequest) As PelnoVik.RS_GarleNo.GetBNDByFundCodeResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBNDByFundCode
            ' The request is passed on exactly as the caller built it. If v_strFundCode was never
            ' set on it, it goes out unset, because this form fills in no field itself.
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Each call builds a fresh request, so nothing from one call carries over to the next.
        ''' Only the table inside the response is returned to the caller, and the response wrapper
        ''' is dropped.
        ''' </summary>
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBNDByFundCodeRequest = New PelnoVik.RS_GarleNo.GetBNDByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' The interface cast routes the call through the explicit implementation above rather
            ' than straight to Channel.
            Dim retVal As PelnoVik.RS_GarleNo.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetBNDByFundCode(inValue)
            ' The result is returned without a check. A response with no table therefore hands
            ' Nothing to the caller, and an empty table comes back as an empty table.
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        ''' <summary>
        ''' This takes basis and yield but no frequency or coupon, unlike GetBondPrice, so the two
        ''' argument lists are not interchangeable.
        ''' </summary>
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetShortTermBndPrice
            ' Blocking and timeouts work as in GetBondPrice. The Double comes back exactly as the
            ' service sends it, with no rounding or adjustment in this class.
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        ''' <summary>
        ''' The first four arguments match GetBondPrice, but the sixth is a price rather than a
        ''' yield and there is no purchase date.
        ''' </summary>
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBondYield
            ' The seventh argument is a Boolean here, as in GetBondPrice. GetBondPrice takes an
            ' eighth argument, the purchase date, and this method does not, so a positional call
            ' copied from GetBondPrice will not compile until that last argument is removed.
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        ''' <summary>
        ''' The argument order mirrors GetShortTermBndPrice, with a price in the last position
        ''' instead of a yield.
        ''' </summary>
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetShortTermBndYield
            ' The price sits where GetShortTermBndPrice takes a yield, and both are Double.
            ' Calling the wrong method of the two therefore compiles and returns a number of the
            ' other kind without raising any error.
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        ''' <summary>
        ''' v_dE and v_da are ByRef and go straight to the channel, so values the operation hands
        ''' back land in the caller's variables. If an expression is passed instead of a variable,
        ''' VB hands over a temporary and those values are lost. The three trailing dates come after
        ''' the ByRef pair, so positional calls must keep that order.
        ''' </summary>
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBndAccrInterest
            ' One round trip gives the caller three results: the return value, and whatever the
            ' channel writes back into v_dE and v_da. Whatever the caller has placed in v_dE and
            ' v_da beforehand is also handed to the channel with the other arguments.
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        ''' <summary>
        ''' Through a variable typed as IWelneRioService, only this request form of
        ''' GetNAVbyValueDate is visible, because it is the member that implements the interface. In
        ''' this class each request form with the long prefixed name pairs with a plain form that
        ''' takes exactly one argument. Request forms that share the plain name pair with forms
        ''' taking none or several.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_GarleNo.GetNAVbyValueDateRequest) As PelnoVik.RS_GarleNo.GetNAVbyValueDateResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetNAVbyValueDate
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        ''' <summary>
        ''' The result type here comes from DsProGenBo, while GetBNDByFundCode returns a dsProBndFo
        ''' table. Results from the two methods cannot be stored in the same typed variable.
        ''' </summary>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetNAVbyValueDateRequest = New PelnoVik.RS_GarleNo.GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_GarleNo.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        ''' <summary>
        ''' This request form shares the name BondEVT with the Sub below, which takes 36 separate
        ''' arguments. Passing a BondEVTRequest selects this form, which also returns the response
        ''' object. A caller that needs what the service sends back must use this form, since the
        ''' Sub discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RS_GarleNo.BondEVTRequest) As PelnoVik.RS_GarleNo.BondEVTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.BondEVT
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        ''' <summary>
        ''' The BondEVTResponse is discarded and nothing is returned, so the only sign of failure is
        ''' an exception. The arguments are positional and many of them are Double or Date, so two
        ''' swapped values of the same type still compile.
        ''' </summary>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            ' Each parameter is copied into its request field one by one. A field added to the
            ' request but not assigned here is sent with its default value.
            Dim inValue As PelnoVik.RS_GarleNo.BondEVTRequest = New PelnoVik.RS_GarleNo.BondEVTRequest()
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
            ' The request property and the parameter are both named v_WSYield, without the d that
            ' the neighbouring Double fields carry. A rename on either side has to keep this
            ' assignment in step, or the file no longer compiles.
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' The interface call still waits for the service's reply even though its result is not
            ' stored. The Sub therefore returns only after the service has answered or the call
            ' has thrown.
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).BondEVT(inValue)
        End Sub
        
        ''' <summary>
        ''' Passing a LoadBondHoldingbyStockRequest selects this form and returns the whole
        ''' response. Five separate arguments select the overload below, which returns only the
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_GarleNo.LoadBondHoldingbyStockRequest) As PelnoVik.RS_GarleNo.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.LoadBondHoldingbyStock
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' This form returns an untyped System.Data.DataTable, not a typed table. Callers read
        ''' columns by name or index, and a wrong column name is only caught at run time.
        ''' </summary>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_GarleNo.LoadBondHoldingbyStockRequest = New PelnoVik.RS_GarleNo.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            ' v_iBackDate is the field this request has that LoadBondHoldingbyStocknFund does not.
            ' That method carries a fund code instead.
            inValue.v_iBackDate = v_iBackDate
            Dim retVal As PelnoVik.RS_GarleNo.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).LoadBondHoldingbyStock(inValue)
            Return retVal.LoadBondHoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and five separate arguments select the overload
        ''' below. Only this form gives access to the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_GarleNo.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_GarleNo.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.LoadBondHoldingbyStocknFund
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function
        
        ''' <summary>
        ''' Here the fund code is inserted as the second argument. v_dtAccDate, v_iRange and
        ''' v_sAction therefore each move one place later than in LoadBondHoldingbyStock, and this
        ''' form has no v_iBackDate at the end.
        ''' </summary>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_GarleNo.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_GarleNo.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RS_GarleNo.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
            Return retVal.LoadBondHoldingbyStocknFundResult
        End Function
        
        ''' <summary>
        ''' The long prefixed name keeps this request form apart from the Date form below. Code
        ''' holding the class type calls the short name with a Date, while code holding the
        ''' interface type can only send a GetFoBndTranbyTradeDate_UploadedflagRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_GarleNo.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_GarleNo.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function
        
        ''' <summary>
        ''' The trade date is sent with its time of day. The wrapper adds nothing beyond building
        ''' the request.
        ''' </summary>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_GarleNo.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
            Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
        End Function
        
        ''' <summary>
        ''' In this request form r_sErrMsg is a field of both the request and the response, and
        ''' nothing is copied into a caller variable. The caller reads the message from the returned
        ''' response object, unlike with the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateFoBndTrnbyDT
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
        
        ''' <summary>
        ''' Only r_sErrMsg comes back from this call. v_DTBnd is sent as a serialized copy, so
        ''' changes the service makes to it never reach the caller's table.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            ' The Sub passes 17 ByVal values and the caller's current r_sErrMsg into a new
            ' request, in the order the parameters are declared.
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTRequest()
            ' The table reference is stored in the request without a copy. The table is only
            ' serialized when the channel sends the message.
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
            ' The caller's current message is sent in the request as well as read back from the
            ' response.
            inValue.r_sErrMsg = r_sErrMsg
            ' If the channel call throws, the assignment after it never runs. The caller's
            ' r_sErrMsg then keeps the value it had before the call.
            Dim retVal As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' The caller's variable is overwritten with whatever the response holds, even when the
            ' caller passed in a value. If an expression is passed instead of a variable, the
            ' returned message is dropped.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' Passing an UpdateFoBndTrnbyDTWSRequest selects this form. The caller must then set on
        ''' the request each field that the Sub below would have copied, including r_sErrMsg,
        ''' because this form fills none of them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateFoBndTrnbyDTWS
            Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
        End Function
        
        ''' <summary>
        ''' This matches UpdateFoBndTrnbyDT up to the ByRef r_sErrMsg, except that ws_dYield is
        ''' inserted after v_dWSPrice. r_sErrMsg also sits in the middle of the list with ByVal
        ''' parameters after it, so a positional call has to place v_dtAccDate and the following
        ''' arguments after the message variable.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTWSRequest()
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
            ' ws_dYield goes in between v_dWSPrice and v_iCrossTrade, matching its place in the
            ' parameter list. Apart from that field, these assignments follow UpdateFoBndTrnbyDT
            ' as far as r_sErrMsg.
            inValue.ws_dYield = ws_dYield
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_sRemark = v_sRemark
            inValue.v_sDealerName = v_sDealerName
            inValue.r_sErrMsg = r_sErrMsg
            ' v_dtAccDate through v_dOtherfee are fields that UpdateFoBndTrnbyDT does not send at
            ' all. A change to the shared fields has to be made in both Subs, while these nine
            ' belong to this one only.
            inValue.v_dtAccDate = v_dtAccDate
            inValue.sGlobalFundCode = sGlobalFundCode
            inValue.v_dAllocateUnit = v_dAllocateUnit
            inValue.v_dMarketValue = v_dMarketValue
            inValue.v_dAccruedInt = v_dAccruedInt
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dProceed = v_dProceed
            inValue.v_dWSSettValue = v_dWSSettValue
            inValue.v_dOtherfee = v_dOtherfee
            Dim retVal As PelnoVik.RS_GarleNo.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
            ' As in UpdateFoBndTrnbyDT, the caller's message is replaced by the value in the
            ' response.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' The request form returns the response object, while the two-string Sub below discards
        ''' it. A caller that needs the reply must call this form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_GarleNo.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_GarleNo.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateFoBndTranUploadedFlag
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' v_sWhere and v_sFlag go into the request exactly as given. This class adds no
        ''' formatting, quoting or checking of its own.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_GarleNo.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' Like the other flag setters in this class, the request form returns the response, while
        ''' the two-argument Sub below discards it after the call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_GarleNo.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_GarleNo.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateBondTranOmgeoFlag
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are String, so passing the flag first and the transaction ID second
        ''' compiles and fills the wrong request fields.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_GarleNo.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
        End Sub
        
        ''' <summary>
        ''' A GetFoBndTranbyUploadedFlagRequest selects this form, and four separate strings select
        ''' the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' The four filters go in the order v_sFlag, v_sTrnCode, v_sStock, v_sFund, the same order
        ''' GetFoBndTranbyUploadedFlagwithHolding uses. A call can move between the two methods
        ''' unchanged, and only the returned table type differs.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and four strings select the plain overload below.
        ''' Only this form keeps the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' The result is a pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable, not a
        ''' FoBndPositionTrnDataTable. Code that switches over from GetFoBndTranbyUploadedFlag must
        ''' also change the type of the variable that receives the result.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        ''' <summary>
        ''' A GetDataDynamicallyRequest selects this form, and six strings select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataDynamically(ByVal request As PelnoVik.RS_GarleNo.GetDataDynamicallyRequest) As PelnoVik.RS_GarleNo.GetDataDynamicallyResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' v_sColumn, v_sTable, v_sField, v_sSign, v_sValue and v_sExtraCondition are all String
        ''' and are copied unchanged into the request. Their position is the only thing that keeps
        ''' them apart, so two swapped arguments compile and reach the service in the wrong fields.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetDataDynamicallyRequest = New PelnoVik.RS_GarleNo.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_GarleNo.GetDataDynamicallyResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetDataDynamically(inValue)
            ' The return type is the same typed pBondTransactionsDynamicDataTable whatever strings
            ' were sent.
            Return retVal.GetDataDynamicallyResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and four separate arguments select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_GarleNo.InitializeBondPurchaseDTRequest) As PelnoVik.RS_GarleNo.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' This form returns an untyped DataTable, like LoadBondHoldingbyStock. The fund code comes
        ''' first here, while LoadBondHoldingbyStocknFund puts the stock code first, so the two
        ''' String arguments trade places between these methods.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_GarleNo.InitializeBondPurchaseDTRequest = New PelnoVik.RS_GarleNo.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).InitializeBondPurchaseDT(inValue)
            Return retVal.InitializeBondPurchaseDTResult
        End Function
        
        ''' <summary>
        ''' In this request form r_DT is a field of both the request and the response. The caller
        ''' has to read the updated table from the returned response, because no caller variable is
        ''' replaced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_GarleNo.AssignVetoandLimitTableRequest) As PelnoVik.RS_GarleNo.AssignVetoandLimitTableResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT goes out in the request, and the caller's variable is then replaced by the table
        ''' that comes back. Any other reference the caller holds to the table passed in still
        ''' points at the old instance and does not see the service's changes.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean)
            ' r_DT is read into the request before the call. If the caller's variable holds
            ' Nothing, Nothing is what the request carries.
            Dim inValue As PelnoVik.RS_GarleNo.AssignVetoandLimitTableRequest = New PelnoVik.RS_GarleNo.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            Dim retVal As PelnoVik.RS_GarleNo.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).AssignVetoandLimitTable(inValue)
            ' If the response carries no table, this assignment leaves the caller's variable as
            ' Nothing.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' The request object selects this form, and eight separate arguments select the Sub below.
        ''' Only the Sub writes a table back into a caller variable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndDTwithLimit(ByVal request As PelnoVik.RS_GarleNo.BndDTwithLimitRequest) As PelnoVik.RS_GarleNo.BndDTwithLimitResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef and is replaced from the response, just like r_DT in
        ''' AssignVetoandLimitTable. ov_bLimit and ov_bCrossTrade are ByVal, so nothing comes back
        ''' through them.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            ' The parameters follow AssignVetoandLimitTable as far as v_sAction. The second String
            ' is v_sTrnMode here where that method has v_sTrn, and its single Boolean becomes two
            ' Booleans here, ov_bLimit then ov_bCrossTrade.
            Dim inValue As PelnoVik.RS_GarleNo.BndDTwithLimitRequest = New PelnoVik.RS_GarleNo.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Dim retVal As PelnoVik.RS_GarleNo.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).BndDTwithLimit(inValue)
            ' If the channel call throws, this line is never reached. v_DT then still points at
            ' the caller's original table.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' Code holding the interface type reaches this operation only through this request form.
        ''' Code holding the class type gets the one-String overload below under the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_GarleNo.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_GarleNo.GetFoBndTranByBreachIDResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' The breach ID is sent as is, and the table of matching transactions comes back as the
        ''' return value.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBndTranByBreachIDRequest = New PelnoVik.RS_GarleNo.GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        ''' <summary>
        ''' A request object selects this form, and two strings select the Sub below, which discards
        ''' the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_GarleNo.UploadBoBndbyTranIDRequest) As PelnoVik.RS_GarleNo.UploadBoBndbyTranIDResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        ''' <summary>
        ''' The order is v_sFoTrnID first, then v_sUploadFlag. Both are String, so reversing them
        ''' compiles, and the response the service sends back is dropped.
        ''' </summary>
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As PelnoVik.RS_GarleNo.UploadBoBndbyTranIDRequest = New PelnoVik.RS_GarleNo.UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        ''' <summary>
        ''' The request form and the no-argument form share a name. A call with no arguments can
        ''' only reach the plain form, while passing a request selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_GarleNo.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_GarleNo.GetBndConfirmationPrintDataResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' This takes no arguments and sends an empty request, so the service alone decides which
        ''' rows come back.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            ' Even with no arguments, a request object is created and sent, so each call still
            ' makes a full round trip through the channel.
            Dim inValue As PelnoVik.RS_GarleNo.GetBndConfirmationPrintDataRequest = New PelnoVik.RS_GarleNo.GetBndConfirmationPrintDataRequest()
            Dim retVal As PelnoVik.RS_GarleNo.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        ''' <summary>
        ''' An AddFoBndTransactionRequest selects this form, and the 27 separate arguments select
        ''' the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransaction(ByVal request As PelnoVik.RS_GarleNo.AddFoBndTransactionRequest) As PelnoVik.RS_GarleNo.AddFoBndTransactionResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' v_DTdataGrid is ByVal and is sent as a serialized copy. Rows the service records come
        ''' back only in the returned table, never in v_DTdataGrid. ov_bOrder and ov_sRepID are
        ''' ByVal, so nothing returns through them.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As dsProBndFo.FoBndPositionTrnDataTable
            ' Fields shared with UpdateFoBndTrnbyDT are in different places here. v_iTranMethod is
            ' third here but thirteenth there, and v_sSettCurr moves from third there to eighth
            ' here, so argument lists cannot be carried over by position.
            Dim inValue As PelnoVik.RS_GarleNo.AddFoBndTransactionRequest = New PelnoVik.RS_GarleNo.AddFoBndTransactionRequest()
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
            Dim retVal As PelnoVik.RS_GarleNo.AddFoBndTransactionResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).AddFoBndTransaction(inValue)
            ' The returned table is a new object built from the reply. It is separate from
            ' v_DTdataGrid, which this method never changes.
            Return retVal.AddFoBndTransactionResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and the 36 separate arguments select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RS_GarleNo.AddFoBndTransactionWSRequest) As PelnoVik.RS_GarleNo.AddFoBndTransactionWSResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.AddFoBndTransactionWS
            Return MyBase.Channel.AddFoBndTransactionWS(request)
        End Function
        
        ''' <summary>
        ''' The first 25 arguments match AddFoBndTransaction. The ws_dYield to v_dOtherfee group is
        ''' then inserted before ov_bOrder and ov_sRepID, so those two sit at different positions in
        ''' the two methods. Calls that go by position cannot be copied from one method to the
        ''' other.
        ''' </summary>
        Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As dsProBndFo.FoBndPositionTrnDataTable
            ' Thirty-six values go into the request, and the first 25 assignments are the same as
            ' in AddFoBndTransaction. A field added to both requests has to be set in both
            ' methods.
            Dim inValue As PelnoVik.RS_GarleNo.AddFoBndTransactionWSRequest = New PelnoVik.RS_GarleNo.AddFoBndTransactionWSRequest()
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
            ' sGlobalFundCode through v_dOtherfee follow the same order as in
            ' UpdateFoBndTrnbyDTWS, so both methods can take that group of values in one sequence.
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
            Dim retVal As PelnoVik.RS_GarleNo.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).AddFoBndTransactionWS(inValue)
            Return retVal.AddFoBndTransactionWSResult
        End Function
        
        ''' <summary>
        ''' A GetHoldingForBndImpairmentRequest selects this form, and a date plus two strings
        ''' select the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_GarleNo.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_GarleNo.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' The impairment date comes first, then v_sFund, then v_sStock.
        ''' GetHoldingbyHistDateStockFund takes the same three types and returns the same table
        ''' type, but puts the stock before the fund, so the two String arguments trade places
        ''' between these otherwise alike calls.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_GarleNo.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_GarleNo.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetHoldingForBndImpairment(inValue)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and four strings and a date select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_GarleNo.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_GarleNo.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' v_sFund, v_sStock, v_sProdType and v_sTrnCode are all String and come before the trade
        ''' date. Only their position keeps them apart.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_GarleNo.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Dim retVal As PelnoVik.RS_GarleNo.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        ''' <summary>
        ''' A GetTrnbyMstBuyIDAccDateRequest selects this form, and a string plus a date select the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_GarleNo.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_GarleNo.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' The result has the same DsProGenBo.LorvoVexPositionTrnDataTable type as the one
        ''' GetBNDCounponTrn returns, so the same code can handle results from both.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_GarleNo.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_GarleNo.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and a date plus a fund code select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_GarleNo.GetSettlement4ReversalRequest) As PelnoVik.RS_GarleNo.GetSettlement4ReversalResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' The date comes first and the fund code second. The result has the same
        ''' LorvoVexSettlementTrnDataTable type that GetSettbySettID returns.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetSettlement4ReversalRequest = New PelnoVik.RS_GarleNo.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_GarleNo.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        ''' <summary>
        ''' This form takes GetSettbySettIDRequest1 and returns GetSettbySettIDResponse1. Code that
        ''' builds the request itself must use those exact type names, and only the interface or
        ''' this long name reaches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_GarleNo.GetSettbySettIDRequest1) As PelnoVik.RS_GarleNo.GetSettbySettIDResponse1 Implements PelnoVik.RS_GarleNo.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetSettbySettIDRequest1 = New PelnoVik.RS_GarleNo.GetSettbySettIDRequest1()
            inValue.v_sSettleID = v_sSettleID
            Dim retVal As PelnoVik.RS_GarleNo.GetSettbySettIDResponse1 = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        ''' <summary>
        ''' A GetBNDCounponTrnRequest selects this form, and a stock code plus a date select the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_GarleNo.GetBNDCounponTrnRequest) As PelnoVik.RS_GarleNo.GetBNDCounponTrnResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' The stock code and v_dtLCD are the only values sent. The date goes out with its time of
        ''' day, since no Date in this class is trimmed before it is sent.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBNDCounponTrnRequest = New PelnoVik.RS_GarleNo.GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As PelnoVik.RS_GarleNo.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetBNDCounponTrn(inValue)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and a date with two strings selects the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_GarleNo.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_GarleNo.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        ''' <summary>
        ''' Here v_sStock comes before v_sFund, the reverse of GetHoldingForBndImpairment, though
        ''' both return the same table type.
        ''' </summary>
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RS_GarleNo.GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_GarleNo.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        ''' <summary>
        ''' Code holding the interface type can only send a GetTop1HoldingbyStockRequest. Code
        ''' holding the class type calls GetTop1HoldingbyStock with a stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_GarleNo.GetTop1HoldingbyStockRequest) As PelnoVik.RS_GarleNo.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' This returns dsProBndFo.LorvoVexPositionMstHstDataTable. GetHoldingForBndImpairment and
        ''' GetHoldingbyHistDateStockFund return the DsProGenBo table of the same name, which is a
        ''' different type, so the results cannot be assigned to one another.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetTop1HoldingbyStockRequest = New PelnoVik.RS_GarleNo.GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RS_GarleNo.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetTop1HoldingbyStock(inValue)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' A GetReverseRepoBndbyFundCodeRequest selects this form, and four separate arguments
        ''' select the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_GarleNo.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_GarleNo.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' v_case is an Integer passed on untouched, and this class does not limit its values.
        ''' v_PlacementDate and v_MaturityDate are both Date, so swapping them compiles.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RS_GarleNo.GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Dim retVal As PelnoVik.RS_GarleNo.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and three separate arguments select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_GarleNo.GetReverseRepoRDdataRequest) As PelnoVik.RS_GarleNo.GetReverseRepoRDdataResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' This takes the same three arguments in the same order as GetReverseRepoREdata. The two
        ''' differ only in the operation called and the DsProBndBo table type returned, so switching
        ''' a call between them needs only a different result variable.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetReverseRepoRDdataRequest = New PelnoVik.RS_GarleNo.GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_GarleNo.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        ''' <summary>
        ''' A GetReverseRepoREdataRequest selects this form, and a date with two strings selects the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_GarleNo.GetReverseRepoREdataRequest) As PelnoVik.RS_GarleNo.GetReverseRepoREdataResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetReverseRepoREdata
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetReverseRepoREdataRequest = New PelnoVik.RS_GarleNo.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RS_GarleNo.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetReverseRepoREdata(inValue)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        ''' <summary>
        ''' The request object selects this form, and three separate arguments select the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_GarleNo.GetBondMstFundViewRequest) As PelnoVik.RS_GarleNo.GetBondMstFundViewResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' This has the same shape as GetBondMstStockView, with a fund code where that method takes
        ''' a stock code. The history date and product type follow in the same order in both.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBondMstFundViewRequest = New PelnoVik.RS_GarleNo.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_GarleNo.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        ''' <summary>
        ''' A GetBondMstStockViewRequest selects this form, and three separate arguments select the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_GarleNo.GetBondMstStockViewRequest) As PelnoVik.RS_GarleNo.GetBondMstStockViewResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBondMstStockViewRequest = New PelnoVik.RS_GarleNo.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RS_GarleNo.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        ''' <summary>
        ''' Code holding the interface type reaches this operation only through this request form.
        ''' Code holding the class type calls GetFoBondFundView with a fund code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_GarleNo.GetFoBondFundViewRequest) As PelnoVik.RS_GarleNo.GetFoBondFundViewResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Only a fund code is sent, with no history date or product type, unlike
        ''' GetBondMstFundView.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBondFundViewRequest = New PelnoVik.RS_GarleNo.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBondFundView(inValue)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        ''' <summary>
        ''' Code holding the interface type reaches this operation only through this request form.
        ''' Code holding the class type uses the one-String overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_GarleNo.GetFoBondStockViewRequest) As PelnoVik.RS_GarleNo.GetFoBondStockViewResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBondStockViewRequest = New PelnoVik.RS_GarleNo.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        ''' <summary>
        ''' Code holding the interface type can only send an UpdateFoBndTransactionRequest. Code
        ''' holding the class type passes the typed table to the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_GarleNo.UpdateFoBndTransactionRequest) As PelnoVik.RS_GarleNo.UpdateFoBndTransactionResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateFoBndTransaction
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' The table is sent and nothing is returned. This code never calls AcceptChanges, so the
        ''' caller's rows keep their Added or Modified state after the call. Passing the same table
        ''' again would send the same rows with the same states.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
            ' If DTFoBNDTRn is Nothing, Nothing is placed in the request. This class does not stop
            ' or check the call.
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoBndTransactionRequest = New PelnoVik.RS_GarleNo.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateFoBndTransaction(inValue)
        End Sub
        
        ''' <summary>
        ''' Only this request form implements the interface member, so code holding the interface
        ''' type must wrap the table in an UpdateInstructionDTRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_GarleNo.UpdateInstructionDTRequest) As PelnoVik.RS_GarleNo.UpdateInstructionDTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateInstructionDT
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' As with UpdateFoBndTransaction, the caller's rows keep their row state after the call,
        ''' and no result comes back.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateInstructionDTRequest = New PelnoVik.RS_GarleNo.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateInstructionDT(inValue)
        End Sub
        
        ''' <summary>
        ''' Code holding the interface type sends an UpdateBreachAppDTRequest, while code holding
        ''' the class type can pass the table directly to the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_GarleNo.UpdateBreachAppDTRequest) As PelnoVik.RS_GarleNo.UpdateBreachAppDTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateBreachAppDT
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' As with UpdateFoBndTransaction, the caller's rows keep their row state after the call,
        ''' and no result comes back.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateBreachAppDTRequest = New PelnoVik.RS_GarleNo.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateBreachAppDT(inValue)
        End Sub
        
        ''' <summary>
        ''' Code holding the interface type sends an UpdateBreachAppDetDTRequest, while code holding
        ''' the class type passes the detail table to the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_GarleNo.UpdateBreachAppDetDTRequest) As PelnoVik.RS_GarleNo.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.UpdateBreachAppDetDT
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        ''' <summary>
        ''' As with UpdateFoBndTransaction, the caller's rows keep their row state after the call,
        ''' and no result comes back.
        ''' </summary>
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateBreachAppDetDTRequest = New PelnoVik.RS_GarleNo.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).UpdateBreachAppDetDT(inValue)
        End Sub
        
        ''' <summary>
        ''' No argument is sent, so the caller cannot narrow what this operation covers.
        ''' </summary>
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_GarleNo.IWelneRioService.DeleteAllFoBndPositionTrn
            ' The operation is called directly on the channel, with no request object. Any
            ' exception from the channel reaches the caller unchanged.
            MyBase.Channel.DeleteAllFoBndPositionTrn
        End Sub
        
        ''' <summary>
        ''' The amount passes straight to the service, and any rounding is done there rather than in
        ''' this class.
        ''' </summary>
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_GarleNo.IWelneRioService.GetRoundBond
            ' NaN, infinity and negative amounts are all passed to the service without any check
            ' in this class.
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        ''' <summary>
        ''' A GetFoBndPositionTrnTranApprovalRequest selects this form, and a string plus a date
        ''' select the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_GarleNo.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_GarleNo.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_GarleNo.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' v_sCAClass and the trade date are the only values sent. The result has the same
        ''' FoBndPositionTrnDataTable type that GetBNDByFundCode and GetFoBndTranByBreachID return.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_GarleNo.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_GarleNo.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
    End Class
End Namespace
