' Exposes the IWelneRioService operations to callers as a WCF client built on ClientBase, in two
' shapes. Operations whose arguments are plain values, such as GetBondPrice, GetRoundBond and
' DeleteAllFoBndPositionTrn, implement the interface directly and hand their arguments unchanged
' to MyBase.Channel. Every other operation uses request and response message objects. For these,
' one public method implements the interface member and forwards the message as is. A second
' overload with flat arguments fills a new request, calls back through the interface, and returns
' the result field or copies reply fields into its ByRef arguments. Control for each flat overload
' runs overload, then interface implementation, then channel, and the class keeps no fields of its
' own beyond what ClientBase holds.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    ''' <summary>
    ''' Client for IWelneRioService. Every public method is a synchronous call over MyBase.Channel,
    ''' which ClientBase opens on first use. Each call blocks until a reply arrives or the binding's
    ''' send timeout expires. Nothing here catches exceptions, so FaultException,
    ''' CommunicationException and TimeoutException reach the caller unchanged. After a
    ''' communication failure the channel is faulted and every later call on the same instance
    ''' throws, so a faulted client must be aborted and replaced, not reused. DataTables in requests
    ''' and replies are serialized with their schema, so large tables count fully against the
    ''' binding's message size quota. A reply over the quota fails as a CommunicationException
    ''' rather than returning partial rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RenvaNor.IWelneRioService)
        Implements PelnoVik.RenvaNor.IWelneRioService
        
        ''' <summary>
        ''' This takes the IWelneRioService endpoint from the application configuration. It works
        ''' only when exactly one endpoint for that contract is configured; none or several throw
        ''' InvalidOperationException during construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint whose configuration name equals endpointConfigurationName.
        ''' ClientBase loads that entry while the factory is built, so a name with no matching entry
        ''' fails here at construction rather than on the first operation call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration entry but replaces its address
        ''' with remoteAddress. ClientBase turns the string into an EndpointAddress, so it has to
        ''' parse as an absolute URI, or construction throws before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string form, but the caller passes a ready EndpointAddress, which can
        ''' also carry an endpoint identity or address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all. Timeouts, security and message
        ''' size quotas come only from the binding object passed in, so callers that send or receive
        ''' large DataTables must raise the quotas on this binding themselves before constructing
        ''' the client.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Direct operation: the eight arguments go out in the order given, and the Double reply
        ''' comes back with no rounding or checks here. Date is a value type, so a caller cannot
        ''' send a missing date. An unset Date variable goes over as DateTime.MinValue (1 January
        ''' 0001), and the service receives exactly that value.
        ''' </summary>
        Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetBondPrice
            Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        End Function
        
        ''' <summary>
        ''' This is the message-contract implementation of the interface operation. It carries a
        ''' prefixed name because the plain name GetBNDByFundCode belongs to the String overload
        ''' below. From outside this class it is reached only through an IWelneRioService
        ''' reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RenvaNor.GetBNDByFundCodeRequest) As PelnoVik.RenvaNor.GetBNDByFundCodeResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetBNDByFundCode
            ' Forwards the request exactly as the caller built it. Fields the caller never set
            ' keep whatever values the request type's constructor gave them, and nothing here
            ' fills or checks them before the message is sent.
            Return MyBase.Channel.GetBNDByFundCode(request)
        End Function
        
        ''' <summary>
        ''' The CType to IWelneRioService is required. On Me, the name GetBNDByFundCode means only
        ''' this String overload, and the implementing method sits under its prefixed name. The same
        ''' holds for every other wrapper whose implementation carries the
        ''' RenvaNor_IWelneRioService_ prefix.
        ''' </summary>
        Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            ' A fresh request object is made on every call, so no field value from an earlier call
            ' can carry into this one, and two threads calling this overload never share a
            ' request.
            Dim inValue As PelnoVik.RenvaNor.GetBNDByFundCodeRequest = New PelnoVik.RenvaNor.GetBNDByFundCodeRequest()
            ' The fund code is copied without trimming or validation, and a Nothing argument is
            ' placed in the request as Nothing.
            inValue.v_strFundCode = v_strFundCode
            ' Going through the interface rather than naming
            ' RenvaNor_IWelneRioService_GetBNDByFundCode keeps this line correct if that member is
            ' renamed, as long as it still implements the operation.
            Dim retVal As PelnoVik.RenvaNor.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetBNDByFundCode(inValue)
            ' Returns the typed table exactly as the reply carries it. If the reply field is
            ' Nothing, the caller gets Nothing rather than an empty table, so it should check
            ' before reading Rows.
            Return retVal.GetBNDByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Unlike GetBondPrice, this takes no frequency, coupon, holiday flag or purchase date.
        ''' Only the two dates, the basis and v_dYTM are sent, and the Double reply is returned
        ''' unchanged.
        ''' </summary>
        Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetShortTermBndPrice
            Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        End Function
        
        ''' <summary>
        ''' Follows GetBondPrice's argument order up to the Boolean, with v_dP where that method has
        ''' v_dY, and has no purchase-date argument. v_dCouponR and v_dP are both Double, so passing
        ''' them in the wrong order compiles and sends the wrong values without any error.
        ''' </summary>
        Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetBondYield
            Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        End Function
        
        ''' <summary>
        ''' Same four-argument shape as GetShortTermBndPrice, with v_dPrice in the place of v_dYTM.
        ''' The dates, basis and price go out unchanged, and the service's Double is handed straight
        ''' back.
        ''' </summary>
        Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetShortTermBndYield
            Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        End Function
        
        ''' <summary>
        ''' v_dE and v_da are ByRef in this method and in the interface it implements. The caller's
        ''' current values are sent, and after the reply the caller's variables hold what came back
        ''' for them, alongside the Double return. For example, a caller that passes v_dE = 0 reads
        ''' the service's value from v_dE once the call returns. Per VB rules, a property passed
        ''' here is written back through its setter, while an expression argument loses the returned
        ''' value.
        ''' </summary>
        Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetBndAccrInterest
            Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        End Function
        
        ''' <summary>
        ''' This implementation keeps the plain operation name. On Me, both it and the Date overload
        ''' below are visible under GetNAVbyValueDate, and VB chooses between them by argument type.
        ''' EditorBrowsable Advanced only keeps it out of default IntelliSense lists; it stays
        ''' callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RenvaNor.GetNAVbyValueDateRequest) As PelnoVik.RenvaNor.GetNAVbyValueDateResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetNAVbyValueDate
            Return MyBase.Channel.GetNAVbyValueDate(request)
        End Function
        
        ''' <summary>
        ''' The single Date is the only input sent. The reply's LorvoVexNavTwrrHstDataTable is
        ''' returned as is, or Nothing if the reply field is empty.
        ''' </summary>
        Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As PelnoVik.DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As PelnoVik.RenvaNor.GetNAVbyValueDateRequest = New PelnoVik.RenvaNor.GetNAVbyValueDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RenvaNor.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetNAVbyValueDate(inValue)
            Return retVal.GetNAVbyValueDateResult
        End Function
        
        ''' <summary>
        ''' Reached by the flat BondEVT overload below and also by any caller that builds a
        ''' BondEVTRequest itself. Both paths end in the same channel call with the same message
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondEVT(ByVal request As PelnoVik.RenvaNor.BondEVTRequest) As PelnoVik.RenvaNor.BondEVTResponse Implements PelnoVik.RenvaNor.IWelneRioService.BondEVT
            Return MyBase.Channel.BondEVT(request)
        End Function
        
        ''' <summary>
        ''' The thirty-six arguments map one for one onto request fields of the same names. Many
        ''' neighbours share a type, such as the run of Doubles from v_dFaceValue to v_dAccInt, so a
        ''' positional mix-up compiles silently. VB named arguments, for example v_dCost:=..., guard
        ''' against that when calling this.
        ''' </summary>
        Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            ' One request per call, filled field by field below. The order of these assignments
            ' has no effect, since each one sets a different field.
            Dim inValue As PelnoVik.RenvaNor.BondEVTRequest = New PelnoVik.RenvaNor.BondEVTRequest()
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
            ' The parameter and the field are both spelled v_WSYield, without the d that the
            ' neighbouring Double names carry. A caller using named arguments must use this exact
            ' spelling.
            inValue.v_WSYield = v_WSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInvtType = v_sInvtType
            ' The call waits for the reply, and the reply is then left unread. A normal return
            ' means the service answered without a fault, and no result value reaches the caller.
            Dim retVal As PelnoVik.RenvaNor.BondEVTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).BondEVT(inValue)
            
        End Sub
        
        ''' <summary>
        ''' Message-level entry for LoadBondHoldingbyStock. The request is sent unchanged and the
        ''' whole response object is returned, so its result field is still wrapped.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RenvaNor.LoadBondHoldingbyStockRequest) As PelnoVik.RenvaNor.LoadBondHoldingbyStockResponse Implements PelnoVik.RenvaNor.IWelneRioService.LoadBondHoldingbyStock
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable, so column names and types are whatever the service sends.
        ''' Code reading it has to look up columns by name and check them itself, unlike the typed
        ''' tables most other overloads here return. v_iRange, v_sAction and v_iBackDate go out as
        ''' given, with no range or value checks.
        ''' </summary>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RenvaNor.LoadBondHoldingbyStockRequest = New PelnoVik.RenvaNor.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            Dim retVal As PelnoVik.RenvaNor.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).LoadBondHoldingbyStock(inValue)
            Return retVal.LoadBondHoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RenvaNor.IWelneRioService.LoadBondHoldingbyStocknFund
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function
        
        ''' <summary>
        ''' Takes LoadBondHoldingbyStock's arguments plus a fund code in second place, and drops
        ''' v_iBackDate. Because v_sStockCode and v_sFundCode are adjacent Strings, swapping them
        ''' compiles. The untyped DataTable reply is returned unchanged.
        ''' </summary>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RenvaNor.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
            Return retVal.LoadBondHoldingbyStocknFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function
        
        ''' <summary>
        ''' Only the trade date is sent. The reply uses the same FoBndPositionTrnDataTable type as
        ''' GetBNDByFundCode, GetFoBndTranByBreachID, GetFoBndTranbyUploadedFlag,
        ''' GetFoBndPositionTrnTranApproval and AddFoBndTransaction, so results of all these calls
        ''' share one row type.
        ''' </summary>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RenvaNor.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
            Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
        End Function
        
        ''' <summary>
        ''' Message-level entry for UpdateFoBndTrnbyDT. A caller using it directly reads r_sErrMsg
        ''' from the returned response object instead of a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTRequest) As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateFoBndTrnbyDT
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's DataTable and sixteen scalar settings, then returns the service's
        ''' message through the ByRef r_sErrMsg. v_DTBnd itself is ByVal, so this method never
        ''' replaces the caller's table reference.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data. _
                DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, _
                ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, _
                ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, _
                ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTRequest = New PelnoVik.RenvaNor.UpdateFoBndTrnbyDTRequest()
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
            ' The caller's current r_sErrMsg is sent too. Whatever the variable holds before the
            ' call, for example text left from an earlier call, travels to the service with this
            ' request.
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
            ' After a normal reply the caller's variable is always overwritten with the reply
            ' field, even when that field is Nothing. If the call throws, this line is never
            ' reached, and the variable keeps its value from before the call.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' Message-level entry for UpdateFoBndTrnbyDTWS, taking the WS request type and returning
        ''' its response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateFoBndTrnbyDTWS
            Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
        End Function
        
        ''' <summary>
        ''' Matches UpdateFoBndTrnbyDT's arguments in order up to v_dWSPrice. It then inserts
        ''' ws_dYield before v_iCrossTrade, and after r_sErrMsg adds v_dtAccDate, sGlobalFundCode
        ''' and seven Double amounts. r_sErrMsg sits in the middle of the list, not at the end, so
        ''' positional callers moving from the plain version must recount every argument.
        ''' </summary>
        Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data. _
                DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, _
                ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, _
                ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, _
                ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, _
                ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSRequest()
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
            ' As in UpdateFoBndTrnbyDT, the caller's pre-call message is sent in, and after the
            ' reply it is replaced by the reply's r_sErrMsg.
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
            Dim retVal As PelnoVik.RenvaNor.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' Message-level entry for UpdateFoBndTranUploadedFlag. The request goes out as built, and
        ''' the response object is returned whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateFoBndTranUploadedFlag
            Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' v_sWhere and v_sFlag go to the service exactly as passed. This method does no quoting,
        ''' escaping or checks, so any text the caller builds for v_sWhere reaches the service
        ''' verbatim.
        ''' </summary>
        Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagRequest()
            inValue.v_sWhere = v_sWhere
            inValue.v_sFlag = v_sFlag
            ' As with BondEVT, the reply is awaited but carries nothing back. Completing without
            ' an exception is the only outcome this method reports.
            Dim retVal As PelnoVik.RenvaNor.UpdateFoBndTranUploadedFlagResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
            
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateBondTranOmgeoFlag
            Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
        End Function
        
        ''' <summary>
        ''' Both parameters lack the v_ prefix used elsewhere, and the request fields carry the same
        ''' names. The two strings are sent unchanged, and the reply is awaited but not read.
        ''' </summary>
        Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagRequest()
            inValue.BondTranId = BondTranId
            inValue.omgeoFlag = omgeoFlag
            Dim retVal As PelnoVik.RenvaNor.UpdateBondTranOmgeoFlagResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
            
        End Sub
        
        ''' <summary>
        ''' Message-level entry for GetFoBndTranbyUploadedFlag, taking the request type and
        ''' returning the response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBndTranbyUploadedFlag
            Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
        End Function
        
        ''' <summary>
        ''' The four String filters go out as given, in the order flag, transaction code, stock,
        ''' fund. No defaulting is done here, so a Nothing argument is sent as Nothing. The order is
        ''' easy to swap, since all four are String.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
            Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four filters in the same order as GetFoBndTranbyUploadedFlag, but returns
        ''' pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable. Switching a caller from one
        ''' method to the other changes the row type it must handle.
        ''' </summary>
        Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingRequest()
            inValue.v_sFlag = v_sFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RenvaNor.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
            Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
        End Function
        
        ''' <summary>
        ''' Message-level entry for GetDataDynamically. A caller using it directly fills all six
        ''' string fields of the request itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataDynamically(ByVal request As PelnoVik.RenvaNor.GetDataDynamicallyRequest) As PelnoVik.RenvaNor.GetDataDynamicallyResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetDataDynamically
            Return MyBase.Channel.GetDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' The column, table, field, sign, value and extra-condition strings are placed in the
        ''' request verbatim. This method does not combine, check or escape them, and the typed
        ''' pBondTransactionsDynamicDataTable reply is returned as is.
        ''' </summary>
        Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As PelnoVik.dsProBndFo.pBondTransactionsDynamicDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataDynamicallyRequest = New PelnoVik.RenvaNor.GetDataDynamicallyRequest()
            inValue.v_sColumn = v_sColumn
            inValue.v_sTable = v_sTable
            inValue.v_sField = v_sField
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RenvaNor.GetDataDynamicallyResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetDataDynamically(inValue)
            Return retVal.GetDataDynamicallyResult
        End Function
        
        ''' <summary>
        ''' Message-level entry for InitializeBondPurchaseDT, forwarding the request object and
        ''' returning the response object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RenvaNor.InitializeBondPurchaseDTRequest) As PelnoVik.RenvaNor.InitializeBondPurchaseDTResponse Implements PelnoVik.RenvaNor.IWelneRioService.InitializeBondPurchaseDT
            Return MyBase.Channel.InitializeBondPurchaseDT(request)
        End Function
        
        ''' <summary>
        ''' Fund, stock, range and trade date are the only inputs. The reply is an untyped
        ''' DataTable, so its columns are fixed by the service, not by this client.
        ''' </summary>
        Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RenvaNor.InitializeBondPurchaseDTRequest = New PelnoVik.RenvaNor.InitializeBondPurchaseDTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RenvaNor.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).InitializeBondPurchaseDT(inValue)
            Return retVal.InitializeBondPurchaseDTResult
        End Function
        
        ''' <summary>
        ''' Message-level entry for AssignVetoandLimitTable. Here the table comes back as a field of
        ''' the response, not through a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RenvaNor.AssignVetoandLimitTableRequest) As PelnoVik.RenvaNor.AssignVetoandLimitTableResponse Implements PelnoVik.RenvaNor.IWelneRioService.AssignVetoandLimitTable
            Return MyBase.Channel.AssignVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT round-trips. The caller's table is sent in the request, and after the reply the
        ''' caller's variable is pointed at retVal.r_DT. Other variables still referring to the
        ''' table passed in are not changed by that assignment, so code holding the old reference
        ''' must reread it from r_DT. If the reply field is Nothing, the caller's variable becomes
        ''' Nothing.
        ''' </summary>
        Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
            Dim inValue As PelnoVik.RenvaNor.AssignVetoandLimitTableRequest = New PelnoVik.RenvaNor.AssignVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.v_bCrossTrade = v_bCrossTrade
            ' ExchgRateFlag is the only parameter here without the v_ prefix. It and v_bCrossTrade
            ' are adjacent Booleans, so passing them in the wrong order compiles.
            inValue.ExchgRateFlag = ExchgRateFlag
            Dim retVal As PelnoVik.RenvaNor.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).AssignVetoandLimitTable(inValue)
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndDTwithLimit(ByVal request As PelnoVik.RenvaNor.BndDTwithLimitRequest) As PelnoVik.RenvaNor.BndDTwithLimitResponse Implements PelnoVik.RenvaNor.IWelneRioService.BndDTwithLimit
            Return MyBase.Channel.BndDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' Despite its v_ prefix, v_DT is ByRef and is replaced with the reply's table at the end,
        ''' just as r_DT is in AssignVetoandLimitTable. ov_bLimit and ov_bCrossTrade are ByVal, so
        ''' nothing the service returns for them reaches the caller.
        ''' </summary>
        Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As  _
                Boolean, ByVal ov_bCrossTrade As Boolean)
            Dim inValue As PelnoVik.RenvaNor.BndDTwithLimitRequest = New PelnoVik.RenvaNor.BndDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sAction = v_sAction
            inValue.ov_bLimit = ov_bLimit
            inValue.ov_bCrossTrade = ov_bCrossTrade
            Dim retVal As PelnoVik.RenvaNor.BndDTwithLimitResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).BndDTwithLimit(inValue)
            v_DT = retVal.v_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RenvaNor.GetFoBndTranByBreachIDRequest) As PelnoVik.RenvaNor.GetFoBndTranByBreachIDResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBndTranByBreachID
            Return MyBase.Channel.GetFoBndTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' The breach ID string is the only input. The reply is a FoBndPositionTrnDataTable, the
        ''' same row type that UpdateFoBndTransaction accepts.
        ''' </summary>
        Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBndTranByBreachIDRequest = New PelnoVik.RenvaNor.GetFoBndTranByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RenvaNor.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBndTranByBreachID(inValue)
            Return retVal.GetFoBndTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RenvaNor.UploadBoBndbyTranIDRequest) As PelnoVik.RenvaNor.UploadBoBndbyTranIDResponse Implements PelnoVik.RenvaNor.IWelneRioService.UploadBoBndbyTranID
            Return MyBase.Channel.UploadBoBndbyTranID(request)
        End Function
        
        ''' <summary>
        ''' v_sFoTrnID and v_sUploadFlag are sent unchanged. The reply is awaited and then left
        ''' unread, so only an exception signals that something went wrong.
        ''' </summary>
        Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            Dim inValue As PelnoVik.RenvaNor.UploadBoBndbyTranIDRequest = New PelnoVik.RenvaNor.UploadBoBndbyTranIDRequest()
            inValue.v_sFoTrnID = v_sFoTrnID
            inValue.v_sUploadFlag = v_sUploadFlag
            Dim retVal As PelnoVik.RenvaNor.UploadBoBndbyTranIDResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UploadBoBndbyTranID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RenvaNor.GetBndConfirmationPrintDataRequest) As PelnoVik.RenvaNor.GetBndConfirmationPrintDataResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetBndConfirmationPrintData
            Return MyBase.Channel.GetBndConfirmationPrintData(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments: the request is sent with none of its fields set here. Successive
        ''' calls differ only in when they are made, and the typed table from the reply is returned
        ''' unchanged.
        ''' </summary>
        Public Function GetBndConfirmationPrintData() As PelnoVik.dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
            Dim inValue As PelnoVik.RenvaNor.GetBndConfirmationPrintDataRequest = New PelnoVik.RenvaNor.GetBndConfirmationPrintDataRequest()
            Dim retVal As PelnoVik.RenvaNor.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetBndConfirmationPrintData(inValue)
            Return retVal.GetBndConfirmationPrintDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransaction(ByVal request As PelnoVik.RenvaNor.AddFoBndTransactionRequest) As PelnoVik.RenvaNor.AddFoBndTransactionResponse Implements PelnoVik.RenvaNor.IWelneRioService.AddFoBndTransaction
            Return MyBase.Channel.AddFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' The twenty-seven arguments, starting with the grid DataTable, go into request fields of
        ''' the same names, and the reply's FoBndPositionTrnDataTable is returned. Every argument is
        ''' ByVal, including the ov_ ones, so no value flows back through them. Several runs of
        ''' same-typed neighbours, such as v_dtLCD and v_dtNCD, make named arguments the clearer way
        ''' to call this.
        ''' </summary>
        Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, _
                ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, _
                ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, _
                ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, _
                ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.AddFoBndTransactionRequest = New PelnoVik.RenvaNor.AddFoBndTransactionRequest()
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
            Dim retVal As PelnoVik.RenvaNor.AddFoBndTransactionResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).AddFoBndTransaction(inValue)
            Return retVal.AddFoBndTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RenvaNor.AddFoBndTransactionWSRequest) As PelnoVik.RenvaNor.AddFoBndTransactionWSResponse Implements PelnoVik.RenvaNor.IWelneRioService.AddFoBndTransactionWS
            Return MyBase.Channel.AddFoBndTransactionWS(request)
        End Function
        
        ''' <summary>
        ''' Takes AddFoBndTransaction's first twenty-five arguments in the same order. It then adds
        ''' ws_dYield, sGlobalFundCode and the same seven Double amounts that UpdateFoBndTrnbyDTWS
        ''' takes, followed by ov_bOrder, ov_sRepID and a new ov_bSkip, thirty-seven arguments in
        ''' all. The result type is the same FoBndPositionTrnDataTable.
        ''' </summary>
        Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, _
                ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, _
                ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, _
                ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, _
                ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.AddFoBndTransactionWSRequest = New PelnoVik.RenvaNor.AddFoBndTransactionWSRequest()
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
            ' ov_bSkip is the only argument this method has that AddFoBndTransaction lacks, apart
            ' from the WS amounts. Like the rest, it is sent as given.
            inValue.ov_bSkip = ov_bSkip
            Dim retVal As PelnoVik.RenvaNor.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).AddFoBndTransactionWS(inValue)
            Return retVal.AddFoBndTransactionWSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RenvaNor.GetHoldingForBndImpairmentRequest) As PelnoVik.RenvaNor.GetHoldingForBndImpairmentResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetHoldingForBndImpairment
            Return MyBase.Channel.GetHoldingForBndImpairment(request)
        End Function
        
        ''' <summary>
        ''' Argument order is date, fund, stock. GetHoldingbyHistDateStockFund returns the same
        ''' DsProGenBo type but takes date, stock, fund. Both codes are String, so moving a call
        ''' from one method to the other without swapping them compiles and sends the codes in each
        ''' other's places.
        ''' </summary>
        Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As PelnoVik.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RenvaNor.GetHoldingForBndImpairmentRequest = New PelnoVik.RenvaNor.GetHoldingForBndImpairmentRequest()
            inValue.v_dtImpairDate = v_dtImpairDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RenvaNor.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetHoldingForBndImpairment(inValue)
            Return retVal.GetHoldingForBndImpairmentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetTrnbyFundStockTradeDTProdType
            Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
        End Function
        
        ''' <summary>
        ''' Fund, stock, product type and transaction code are four adjacent Strings ahead of the
        ''' trade date. Their order is fixed only by position, so named arguments avoid silent
        ''' swaps.
        ''' </summary>
        Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As PelnoVik.DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Dim inValue As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sProdType = v_sProdType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradedate = v_dtTradedate
            Dim retVal As PelnoVik.RenvaNor.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
            Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetTrnbyMstBuyIDAccDate
            Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
        End Function
        
        ''' <summary>
        ''' Takes v_sMstBuyID and an accounting date, and returns
        ''' DsProGenBo.LorvoVexPositionTrnDataTable, the same type GetBNDCounponTrn returns.
        ''' </summary>
        Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As PelnoVik.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateRequest()
            inValue.v_sMstBuyID = v_sMstBuyID
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RenvaNor.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
            Return retVal.GetTrnbyMstBuyIDAccDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RenvaNor.GetSettlement4ReversalRequest) As PelnoVik.RenvaNor.GetSettlement4ReversalResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetSettlement4Reversal
            Return MyBase.Channel.GetSettlement4Reversal(request)
        End Function
        
        ''' <summary>
        ''' Takes the accounting date first and the fund code second. The reply is a
        ''' LorvoVexSettlementTrnDataTable, the same type GetSettbySettID returns.
        ''' </summary>
        Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetSettlement4ReversalRequest = New PelnoVik.RenvaNor.GetSettlement4ReversalRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RenvaNor.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetSettlement4Reversal(inValue)
            Return retVal.GetSettlement4ReversalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RenvaNor.GetSettbySettIDRequest) As PelnoVik.RenvaNor.GetSettbySettIDResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' A second implementation of the same operation name, taking GetSettbySettIDRequest1 and
        ''' returning GetSettbySettIDResponse1. It keeps the plain name and is reached only by
        ''' callers that build a Request1 themselves, since no flat overload here builds one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettbySettID(ByVal request As PelnoVik.RenvaNor.GetSettbySettIDRequest1) As PelnoVik.RenvaNor.GetSettbySettIDResponse1 Implements PelnoVik.RenvaNor.IWelneRioService.GetSettbySettID
            Return MyBase.Channel.GetSettbySettID(request)
        End Function
        
        ''' <summary>
        ''' The cast lands on RenvaNor_IWelneRioService_GetSettbySettID, the
        ''' GetSettbySettIDRequest form, never the Request1 form.
        ''' </summary>
        Public Function GetSettbySettID(ByVal v_sSettleID As String) As PelnoVik.DsProGenBo.LorvoVexSettlementTrnDataTable
            ' Builds the GetSettbySettIDRequest type. If Request1 were built here instead, the
            ' interface call would resolve to the Request1 implementation, and the declared
            ' response type below would no longer match.
            Dim inValue As PelnoVik.RenvaNor.GetSettbySettIDRequest = New PelnoVik.RenvaNor.GetSettbySettIDRequest()
            inValue.v_sSettleID = v_sSettleID
            Dim retVal As PelnoVik.RenvaNor.GetSettbySettIDResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetSettbySettID(inValue)
            Return retVal.GetSettbySettIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RenvaNor.GetBNDCounponTrnRequest) As PelnoVik.RenvaNor.GetBNDCounponTrnResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetBNDCounponTrn
            Return MyBase.Channel.GetBNDCounponTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the stock code and v_dtLCD, and returns the same
        ''' DsProGenBo.LorvoVexPositionTrnDataTable type as GetTrnbyMstBuyIDAccDate.
        ''' </summary>
        Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As PelnoVik.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetBNDCounponTrnRequest = New PelnoVik.RenvaNor.GetBNDCounponTrnRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As PelnoVik.RenvaNor.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetBNDCounponTrn(inValue)
            Return retVal.GetBNDCounponTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetHoldingbyHistDateStockFund
            Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
        End Function
        
        ''' <summary>
        ''' The order here is date, stock, fund, the reverse of GetHoldingForBndImpairment's two
        ''' codes, while the returned DsProGenBo type is identical. The typed result is returned
        ''' unchanged, or Nothing if the reply field is empty.
        ''' </summary>
        Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As PelnoVik.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RenvaNor.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
            Return retVal.GetHoldingbyHistDateStockFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RenvaNor.GetTop1HoldingbyStockRequest) As PelnoVik.RenvaNor.GetTop1HoldingbyStockResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetTop1HoldingbyStock
            Return MyBase.Channel.GetTop1HoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' This returns dsProBndFo.LorvoVexPositionMstHstDataTable. GetHoldingbyHistDateStockFund
        ''' and GetHoldingForBndImpairment return the DsProGenBo table of the same name. They are
        ''' distinct types, so a result of one cannot be assigned or cast to the other.
        ''' </summary>
        Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As PelnoVik.dsProBndFo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RenvaNor.GetTop1HoldingbyStockRequest = New PelnoVik.RenvaNor.GetTop1HoldingbyStockRequest()
            inValue.v_sStock = v_sStock
            Dim retVal As PelnoVik.RenvaNor.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetTop1HoldingbyStock(inValue)
            Return retVal.GetTop1HoldingbyStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetReverseRepoBndbyFundCode
            Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' Here the fund code comes first, then the placement and maturity dates, then v_case.
        ''' v_case is an Integer passed through unchanged, and this method gives no meaning to its
        ''' values. The two dates are adjacent, so swapping them compiles.
        ''' </summary>
        Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As PelnoVik.DsProBndBo.ReverseRepoBondDataDataTable
            Dim inValue As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_case = v_case
            Dim retVal As PelnoVik.RenvaNor.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
            Return retVal.GetReverseRepoBndbyFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RenvaNor.GetReverseRepoRDdataRequest) As PelnoVik.RenvaNor.GetReverseRepoRDdataResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetReverseRepoRDdata
            Return MyBase.Channel.GetReverseRepoRDdata(request)
        End Function
        
        ''' <summary>
        ''' Here the placement date comes first, ahead of the fund and transaction codes, which is
        ''' the reverse of GetReverseRepoBndbyFundCode's lead arguments. GetReverseRepoREdata takes
        ''' the same three inputs but returns a different typed table.
        ''' </summary>
        Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As PelnoVik.DsProBndBo.ReverseRepoRDListingDataDataTable
            Dim inValue As PelnoVik.RenvaNor.GetReverseRepoRDdataRequest = New PelnoVik.RenvaNor.GetReverseRepoRDdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RenvaNor.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetReverseRepoRDdata(inValue)
            Return retVal.GetReverseRepoRDdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RenvaNor.GetReverseRepoREdataRequest) As PelnoVik.RenvaNor.GetReverseRepoREdataResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetReverseRepoREdata
            Return MyBase.Channel.GetReverseRepoREdata(request)
        End Function
        
        ''' <summary>
        ''' Same three arguments in the same order as GetReverseRepoRDdata. Only the returned type
        ''' differs, ReverseRepoREListingDataDataTable, so choosing the wrong method changes the row
        ''' type the caller receives.
        ''' </summary>
        Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As PelnoVik.DsProBndBo.ReverseRepoREListingDataDataTable
            Dim inValue As PelnoVik.RenvaNor.GetReverseRepoREdataRequest = New PelnoVik.RenvaNor.GetReverseRepoREdataRequest()
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qTrnCode = v_qTrnCode
            Dim retVal As PelnoVik.RenvaNor.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetReverseRepoREdata(inValue)
            Return retVal.GetReverseRepoREdataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstFundView(ByVal request As PelnoVik.RenvaNor.GetBondMstFundViewRequest) As PelnoVik.RenvaNor.GetBondMstFundViewResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetBondMstFundView
            Return MyBase.Channel.GetBondMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Fund code, history date and product type are sent, and the typed
        ''' sp_GetBndMstFundViewDataTable is returned. GetBondMstStockView has the same shape, with
        ''' a stock code in first place.
        ''' </summary>
        Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As PelnoVik.DsProBndBo.sp_GetBndMstFundViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetBondMstFundViewRequest = New PelnoVik.RenvaNor.GetBondMstFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RenvaNor.GetBondMstFundViewResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetBondMstFundView(inValue)
            Return retVal.GetBondMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondMstStockView(ByVal request As PelnoVik.RenvaNor.GetBondMstStockViewRequest) As PelnoVik.RenvaNor.GetBondMstStockViewResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetBondMstStockView
            Return MyBase.Channel.GetBondMstStockView(request)
        End Function
        
        ''' <summary>
        ''' Mirrors GetBondMstFundView, with v_qStockCode in place of the fund code. The reply is
        ''' the typed sp_GetBndMstStockViewDataTable, returned unchanged.
        ''' </summary>
        Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As PelnoVik.DsProBndBo.sp_GetBndMstStockViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetBondMstStockViewRequest = New PelnoVik.RenvaNor.GetBondMstStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_HistoryDate = v_HistoryDate
            inValue.v_qProductType = v_qProductType
            Dim retVal As PelnoVik.RenvaNor.GetBondMstStockViewResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetBondMstStockView(inValue)
            Return retVal.GetBondMstStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RenvaNor.GetFoBondFundViewRequest) As PelnoVik.RenvaNor.GetFoBondFundViewResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBondFundView
            Return MyBase.Channel.GetFoBondFundView(request)
        End Function
        
        ''' <summary>
        ''' Sends only the fund code. Unlike GetBondMstFundView it takes no history date or product
        ''' type, and its result is a dsProBndFo type rather than a DsProBndBo one.
        ''' </summary>
        Public Function GetFoBondFundView(ByVal v_qFundCode As String) As PelnoVik.dsProBndFo.FoBndFundViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBondFundViewRequest = New PelnoVik.RenvaNor.GetFoBondFundViewRequest()
            inValue.v_qFundCode = v_qFundCode
            Dim retVal As PelnoVik.RenvaNor.GetFoBondFundViewResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBondFundView(inValue)
            Return retVal.GetFoBondFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RenvaNor.GetFoBondStockViewRequest) As PelnoVik.RenvaNor.GetFoBondStockViewResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBondStockView
            Return MyBase.Channel.GetFoBondStockView(request)
        End Function
        
        ''' <summary>
        ''' Sends only the stock code, as GetFoBondFundView sends only the fund code, and returns
        ''' FoBndStockViewDataTable unchanged.
        ''' </summary>
        Public Function GetFoBondStockView(ByVal v_qStockCode As String) As PelnoVik.dsProBndFo.FoBndStockViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBondStockViewRequest = New PelnoVik.RenvaNor.GetFoBondStockViewRequest()
            inValue.v_qStockCode = v_qStockCode
            Dim retVal As PelnoVik.RenvaNor.GetFoBondStockViewResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBondStockView(inValue)
            Return retVal.GetFoBondStockViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RenvaNor.UpdateFoBndTransactionRequest) As PelnoVik.RenvaNor.UpdateFoBndTransactionResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateFoBndTransaction
            Return MyBase.Channel.UpdateFoBndTransaction(request)
        End Function
        
        ''' <summary>
        ''' Takes the same typed FoBndPositionTrnDataTable that the query overloads return, so a
        ''' table read by one of them can be passed here without conversion. The reply is awaited
        ''' and not read.
        ''' </summary>
        Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoBndTransactionRequest = New PelnoVik.RenvaNor.UpdateFoBndTransactionRequest()
            inValue.DTFoBNDTRn = DTFoBNDTRn
            Dim retVal As PelnoVik.RenvaNor.UpdateFoBndTransactionResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateFoBndTransaction(inValue)
            
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RenvaNor.UpdateInstructionDTRequest) As PelnoVik.RenvaNor.UpdateInstructionDTResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateInstructionDT
            Return MyBase.Channel.UpdateInstructionDT(request)
        End Function
        
        ''' <summary>
        ''' Sends a DsProGenFo instruction table as the only request field. The call returns
        ''' nothing, so success shows only as the absence of an exception.
        ''' </summary>
        Public Sub UpdateInstructionDT(ByVal DTInst As PelnoVik.DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateInstructionDTRequest = New PelnoVik.RenvaNor.UpdateInstructionDTRequest()
            inValue.DTInst = DTInst
            Dim retVal As PelnoVik.RenvaNor.UpdateInstructionDTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateInstructionDT(inValue)
            
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RenvaNor.UpdateBreachAppDTRequest) As PelnoVik.RenvaNor.UpdateBreachAppDTResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateBreachAppDT
            Return MyBase.Channel.UpdateBreachAppDT(request)
        End Function
        
        ''' <summary>
        ''' The table type comes from DsProRskMo, and its name begins with an underscore. It is sent
        ''' as the only request field, and the reply is not read.
        ''' </summary>
        Public Sub UpdateBreachAppDT(ByVal DTApp As PelnoVik.DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateBreachAppDTRequest = New PelnoVik.RenvaNor.UpdateBreachAppDTRequest()
            inValue.DTApp = DTApp
            Dim retVal As PelnoVik.RenvaNor.UpdateBreachAppDTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateBreachAppDT(inValue)
            
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RenvaNor.UpdateBreachAppDetDTRequest) As PelnoVik.RenvaNor.UpdateBreachAppDetDTResponse Implements PelnoVik.RenvaNor.IWelneRioService.UpdateBreachAppDetDT
            Return MyBase.Channel.UpdateBreachAppDetDT(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as UpdateBreachAppDT, with the detail table type from the same dataset, and
        ''' no result is passed back.
        ''' </summary>
        Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As PelnoVik.DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateBreachAppDetDTRequest = New PelnoVik.RenvaNor.UpdateBreachAppDetDTRequest()
            inValue.DTAppDet = DTAppDet
            Dim retVal As PelnoVik.RenvaNor.UpdateBreachAppDetDTResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).UpdateBreachAppDetDT(inValue)
            
        End Sub
        
        ''' <summary>
        ''' Sends no argument at all, so the scope of what is removed is decided entirely by the
        ''' service. Callers have no parameter here to narrow it.
        ''' </summary>
        Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RenvaNor.IWelneRioService.DeleteAllFoBndPositionTrn
            MyBase.Channel.DeleteAllFoBndPositionTrn
        End Sub
        
        ''' <summary>
        ''' This client applies no arithmetic of its own. v_dAmount goes out, and the service's
        ''' Double comes back unchanged.
        ''' </summary>
        Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RenvaNor.IWelneRioService.GetRoundBond
            Return MyBase.Channel.GetRoundBond(v_dAmount)
        End Function
        
        ''' <summary>
        ''' Message-level entry for BondFoDORDAVIOTranUpadate. Both dtBond and doneNum are fields of
        ''' the request and of the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateResponse Implements PelnoVik.RenvaNor.IWelneRioService.BondFoDORDAVIOTranUpadate
            Return MyBase.Channel.BondFoDORDAVIOTranUpadate(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are ByRef and round-trip. For example, a caller passing doneNum = 0 whose
        ''' reply carries 4 holds 4 after the call, and its dtBond variable then points at the
        ''' reply's table. If the call throws, neither variable is reassigned.
        ''' </summary>
        Public Sub BondFoDORDAVIOTranUpadate(ByRef dtBond As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateRequest = New PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateRequest()
            inValue.dtBond = dtBond
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RenvaNor.BondFoDORDAVIOTranUpadateResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).BondFoDORDAVIOTranUpadate(inValue)
            dtBond = retVal.dtBond
            doneNum = retVal.doneNum
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IWelneRioService_GetMstClientSIFlag(ByVal request As PelnoVik.RenvaNor.GetMstClientSIFlagRequest) As PelnoVik.RenvaNor.GetMstClientSIFlagResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetMstClientSIFlag
            Return MyBase.Channel.GetMstClientSIFlag(request)
        End Function
        
        ''' <summary>
        ''' FundCode has no v_ prefix. Despite the Flag in the method name, the result is a typed
        ''' DsProGenFo table rather than a Boolean, so callers read the flag from its rows, and must
        ''' check for an empty table or Nothing first.
        ''' </summary>
        Public Function GetMstClientSIFlag(ByVal FundCode As String) As PelnoVik.DsProGenFo.SELDALIX_MstClient_GetSIDataTable
            Dim inValue As PelnoVik.RenvaNor.GetMstClientSIFlagRequest = New PelnoVik.RenvaNor.GetMstClientSIFlagRequest()
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RenvaNor.GetMstClientSIFlagResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetMstClientSIFlag(inValue)
            Return retVal.GetMstClientSIFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RenvaNor.IWelneRioService.GetFoBndPositionTrnTranApproval
            Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sCAClass and the trade date, and returns the same FoBndPositionTrnDataTable type
        ''' as the other position-transaction queries here, or Nothing if the reply field is empty.
        ''' </summary>
        Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As PelnoVik.dsProBndFo.FoBndPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RenvaNor.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RenvaNor.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
            Return retVal.GetFoBndPositionTrnTranApprovalResult
        End Function
    End Class
End Namespace
